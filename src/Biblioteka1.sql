CREATE TABLE Libri (
    ID INTEGER PRIMARY KEY,
    "Titulli i librit" TEXT,
    Autori TEXT,
    Cmimi NUMERIC,
    Sasia INTEGER
);

CREATE TABLE Perdorues (
    ID INTEGER PRIMARY KEY,
    Emri TEXT,
    Mbiemri TEXT,
    Klasa TEXT,
    "ID e Librit" INTEGER
);
