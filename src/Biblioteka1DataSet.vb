''' <summary>The library's data: the books (Libri) and the borrowers (Perdorues), each keyed by its ID.</summary>
Partial Public Class Biblioteka1DataSet
    Inherits DataSet

    Public Sub New()
        Tables.Add(NewTable("Libri", "Titulli i librit", GetType(String), "Autori", GetType(String),
                            "Cmimi", GetType(Decimal), "Sasia", GetType(Integer)))
        Tables.Add(NewTable("Perdorues", "Emri", GetType(String), "Mbiemri", GetType(String),
                            "Klasa", GetType(String), "ID e Librit", GetType(Integer)))
    End Sub

    Public ReadOnly Property Libri As DataTable
        Get
            Return Tables("Libri")
        End Get
    End Property

    Public ReadOnly Property Perdorues As DataTable
        Get
            Return Tables("Perdorues")
        End Get
    End Property

    ' A table keyed by an Integer ID, followed by its other columns as name and type pairs.
    Private Shared Function NewTable(name As String, ParamArray columns As Object()) As DataTable
        Dim table As New DataTable(name)
        Dim id = table.Columns.Add("ID", GetType(Integer))
        table.PrimaryKey = {id}
        For i = 0 To columns.Length - 1 Step 2
            table.Columns.Add(CStr(columns(i)), CType(columns(i + 1), Type))
        Next
        Return table
    End Function
End Class
