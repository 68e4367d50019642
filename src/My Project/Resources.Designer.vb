Namespace My.Resources

    ''' <summary>
    ''' The images in My Project/Resources.resx, read by name through the project's ResourceManager.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Freeway_Project.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property car() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("car"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
