Namespace My.Resources

    'A strongly-typed resource module for the images in Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("MultiNote.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property file() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("file"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property acroread() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("acroread"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fileopen() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fileopen"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vsd_icon() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("vsd_icon"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property filesave() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("filesave"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fileexport() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fileexport"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property undo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("undo"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property editcut() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("editcut"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property editcopy() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("editcopy"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property editpaste() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("editpaste"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cal() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cal"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property windowlist() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("windowlist"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property neonpen() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("neonpen"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property documentinfo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("documentinfo"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _exit() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("exit"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
