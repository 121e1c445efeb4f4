Namespace My.Resources

    ''' <summary>
    ''' The images of Resources.resx, typed, as the designer's resource module gives them.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("csBrowserPlus_VBNet05.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property folder_open_16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder_open_16"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property save_161() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("save_161"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property print_16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("print_16"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Shut_Down_ico_4() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Shut_Down_ico_4"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cut_16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cut_16"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property copy_16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("copy_16"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete_24() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete_24"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property paste_16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("paste_16"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module

End Namespace
