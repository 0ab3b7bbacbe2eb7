Namespace My.Resources

    ''' <summary>
    ''' The project's own resources, read from WindowsApplication1.Resources.resources.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>
        ''' The logo shown at the bottom left of the main window (a blank placeholder).
        ''' </summary>
        Friend ReadOnly Property dalnenor_logo_trans_2_() As Global.System.Drawing.Bitmap
            Get
                Dim bytes = CType(ResourceManager.GetObject("dalnenor_logo_trans_2_"), Byte())
                Return New Global.System.Drawing.Bitmap(New Global.System.IO.MemoryStream(bytes))
            End Get
        End Property
    End Module
End Namespace
