Namespace My.Resources
    ''' <summary>
    ''' 프로젝트 리소스(My Project\Resources.resx)
    ''' </summary>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("FENVELIX.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property document__print() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("document__print"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
