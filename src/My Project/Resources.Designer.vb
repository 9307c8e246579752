Namespace My.Resources

    ''' <summary>The images of Resources.resx: the backgrounds of three of Home's tabs.</summary>
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Biblioteka2.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property photo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("photo"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property photo_1524995997946_a1c2e315a42f() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("photo_1524995997946_a1c2e315a42f"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property young_college_students() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("young_college_students"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module

End Namespace
