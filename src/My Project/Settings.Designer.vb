Namespace My

    ''' <summary>
    ''' The user's settings: whether a new window fills its favorites box at start, and the saved
    ''' favorites. Saved below the user's home folder when the program exits.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Private Shared addedHandler As Boolean

        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                If Not addedHandler Then
                    addedHandler = True
                    AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                End If
                Return defaultInstance
            End Get
        End Property

        ''' <summary>
        ''' Mono writes a collection setting only once it has been assigned, while frmMain adds to
        ''' and removes from Favorites_Menu in place; the list is assigned to itself before saving.
        ''' </summary>
        Public Overrides Sub Save()
            Me("Favorites_Menu") = Me("Favorites_Menu")
            MyBase.Save()
        End Sub

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Favorites_AutoLoad() As Boolean
            Get
                Return CType(Me("Favorites_AutoLoad"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Favorites_AutoLoad") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?>" & _
            "<ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" />")> _
        Public Property Favorites_Menu() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Favorites_Menu"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(ByVal value As Global.System.Collections.Specialized.StringCollection)
                Me("Favorites_Menu") = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Gives My.Settings, as the designer's settings module does.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.csBrowserPlus_VBNet05.My.MySettings
            Get
                Return Global.csBrowserPlus_VBNet05.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace
