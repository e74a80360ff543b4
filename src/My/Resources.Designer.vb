Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Restoration_Helper.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _1001_cancel() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_1001_cancel"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property add() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("add"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property background1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("background1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property background11() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("background11"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property email() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("email"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property find() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("find"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ok() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ok"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property process() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("process"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rh_41x41() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rh_41x41"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
