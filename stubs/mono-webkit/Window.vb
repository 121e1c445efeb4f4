' Part of the browser engine stand-in (see WebBrowser.vb): the browser's window. Open loads the
' address in the same browser; the rest of what a window is asked throws NotSupportedException.
Public Class Window
    Implements IWindow

    Private ReadOnly browser As WebBrowser

    Public Sub New(ByVal browser As WebBrowser)
        Me.browser = browser
    End Sub

    Public Sub Open(ByVal url As String) Implements IWindow.Open
        browser.Go(url)
    End Sub

    Public Overrides Function Equals(ByVal obj As Object) As Boolean Implements IWindow.Equals
        Return MyBase.Equals(obj)
    End Function

    Public Overrides Function GetHashCode() As Integer Implements IWindow.GetHashCode
        Return MyBase.GetHashCode()
    End Function

    Public ReadOnly Property Document As IDocument Implements IWindow.Document
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public ReadOnly Property Frames As IWindowCollection Implements IWindow.Frames
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public Property Name As String Implements IWindow.Name
        Get
            Throw New NotSupportedException()
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException()
        End Set
    End Property

    Public ReadOnly Property Parent As IWindow Implements IWindow.Parent
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public ReadOnly Property StatusText As String Implements IWindow.StatusText
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public ReadOnly Property Top As IWindow Implements IWindow.Top
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public ReadOnly Property History As IHistory Implements IWindow.History
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public Sub AttachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements IWindow.AttachEventHandler
        Throw New NotSupportedException()
    End Sub

    Public Sub DetachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements IWindow.DetachEventHandler
        Throw New NotSupportedException()
    End Sub

    Public Sub Focus() Implements IWindow.Focus
        Throw New NotSupportedException()
    End Sub

    Public Sub ScrollTo(ByVal x As Integer, ByVal y As Integer) Implements IWindow.ScrollTo
        Throw New NotSupportedException()
    End Sub

    Public Event Load As EventHandler Implements IWindow.Load
    Public Event Unload As EventHandler Implements IWindow.Unload
    Public Event OnFocus As EventHandler Implements IWindow.OnFocus
    Public Event OnBlur As EventHandler Implements IWindow.OnBlur
    Public Event [Error] As EventHandler Implements IWindow.Error
    Public Event Scroll As EventHandler Implements IWindow.Scroll

End Class
