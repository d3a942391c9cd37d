' The toolbar images of Resources.resx, in the form that Visual Studio's resource generator writes.

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("InstaHTML.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _new() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_new"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property open() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("open"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property save() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("save"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property save_as() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("save_as"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property print() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("print"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property print_preview() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("print_preview"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property undo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("undo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cut() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cut"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property copy() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("copy"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property paste() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("paste"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property select_all() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("select_all"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property clear() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("clear"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property font() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("font"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property color() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("color"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
