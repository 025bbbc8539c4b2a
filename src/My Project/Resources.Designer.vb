Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' The images the forms' designers read, from Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Lanvevio.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Private Function Image(name As String) As Global.System.Drawing.Bitmap
            Return CType(ResourceManager.GetObject(name), Global.System.Drawing.Bitmap)
        End Function

        Friend ReadOnly Property close() As Global.System.Drawing.Bitmap
            Get
                Return Image("close")
            End Get
        End Property

        Friend ReadOnly Property delete() As Global.System.Drawing.Bitmap
            Get
                Return Image("delete")
            End Get
        End Property

        Friend ReadOnly Property favorite() As Global.System.Drawing.Bitmap
            Get
                Return Image("favorite")
            End Get
        End Property

        Friend ReadOnly Property teams() As Global.System.Drawing.Bitmap
            Get
                Return Image("teams")
            End Get
        End Property

        Friend ReadOnly Property zoom() As Global.System.Drawing.Bitmap
            Get
                Return Image("zoom")
            End Get
        End Property

        Friend ReadOnly Property logotipo() As Global.System.Drawing.Bitmap
            Get
                Return Image("logotipo")
            End Get
        End Property

        Friend ReadOnly Property info__1_() As Global.System.Drawing.Bitmap
            Get
                Return Image("info__1_")
            End Get
        End Property

        Friend ReadOnly Property blog() As Global.System.Drawing.Bitmap
            Get
                Return Image("blog")
            End Get
        End Property

        Friend ReadOnly Property insta() As Global.System.Drawing.Bitmap
            Get
                Return Image("insta")
            End Get
        End Property

        Friend ReadOnly Property twitter() As Global.System.Drawing.Bitmap
            Get
                Return Image("twitter")
            End Get
        End Property

        Friend ReadOnly Property facebook() As Global.System.Drawing.Bitmap
            Get
                Return Image("facebook")
            End Get
        End Property

        Friend ReadOnly Property Premium_version_sample_pic_btn() As Global.System.Drawing.Bitmap
            Get
                Return Image("Premium_version_sample_pic_btn")
            End Get
        End Property

        Friend ReadOnly Property Premium_version_sample_pic2_btn() As Global.System.Drawing.Bitmap
            Get
                Return Image("Premium_version_sample_pic2_btn")
            End Get
        End Property

        Friend ReadOnly Property lanvevio() As Global.System.Drawing.Bitmap
            Get
                Return Image("lanvevio")
            End Get
        End Property
    End Module
End Namespace
