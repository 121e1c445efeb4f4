' Part of the browser engine stand-in (see WebBrowser.vb): the document of a load. It knows the
' address it was loaded from and nothing of the page, so it has no title and no document type,
' and the rest of what a document is asked throws NotSupportedException.
Public Class Document
    Implements IDocument

    Private ReadOnly address As String

    Public Sub New(ByVal address As String)
        Me.address = address
    End Sub

    Public ReadOnly Property Url As String Implements IDocument.Url
        Get
            Return address
        End Get
    End Property

    Public Property Title As String Implements IDocument.Title
        Get
            ' Always empty here, since nothing is parsed; a real engine's document gives the title
            ' of the loaded page.
            Return String.Empty
        End Get
        Set(ByVal value As String)
            ' Throws here, where a real engine's document would take the new title.
            Throw New NotSupportedException()
        End Set
    End Property

    Public ReadOnly Property DocType As IDocumentType Implements IDocument.DocType
        Get
            ' Always Nothing here; a real engine's document gives the loaded page's document type.
            Return Nothing
        End Get
    End Property

    Public Overrides Function Equals(ByVal obj As Object) As Boolean Implements INode.Equals
        Return MyBase.Equals(obj)
    End Function

    Public Overrides Function GetHashCode() As Integer Implements IDocument.GetHashCode, INode.GetHashCode
        Return MyBase.GetHashCode()
    End Function

    Public ReadOnly Property Active As IElement Implements IDocument.Active
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public Property ActiveLinkColor As String Implements IDocument.ActiveLinkColor
        Get
            Throw New NotSupportedException()
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException()
        End Set
    End Property

    Public ReadOnly Property Anchors As IElementCollection Implements IDocument.Anchors
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public ReadOnly Property Applets As IElementCollection Implements IDocument.Applets
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public Property Background As String Implements IDocument.Background
        Get
            Throw New NotSupportedException()
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException()
        End Set
    End Property

    Public Property BackColor As String Implements IDocument.BackColor
        Get
            Throw New NotSupportedException()
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException()
        End Set
    End Property

    Public ReadOnly Property Body As IElement Implements IDocument.Body
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public Property Charset As String Implements IDocument.Charset
        Get
            Throw New NotSupportedException()
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException()
        End Set
    End Property

    Public Property Cookie As String Implements IDocument.Cookie
        Get
            Throw New NotSupportedException()
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException()
        End Set
    End Property

    Public ReadOnly Property DocumentElement As IElement Implements IDocument.DocumentElement
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public ReadOnly Property Domain As String Implements IDocument.Domain
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public Property ForeColor As String Implements IDocument.ForeColor
        Get
            Throw New NotSupportedException()
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException()
        End Set
    End Property

    Public ReadOnly Property Forms As IElementCollection Implements IDocument.Forms
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public ReadOnly Property Images As IElementCollection Implements IDocument.Images
        Get
            ' Throws here, where a real engine's document lists the page's images.
            Throw New NotSupportedException()
        End Get
    End Property

    Public ReadOnly Property Implementation As IDOMImplementation Implements IDocument.Implementation
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public Property LinkColor As String Implements IDocument.LinkColor
        Get
            Throw New NotSupportedException()
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException()
        End Set
    End Property

    Public ReadOnly Property Links As IElementCollection Implements IDocument.Links
        Get
            ' Throws here, where a real engine's document lists the page's links.
            Throw New NotSupportedException()
        End Get
    End Property

    Public ReadOnly Property Stylesheets As IStylesheetList Implements IDocument.Stylesheets
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public Property VisitedLinkColor As String Implements IDocument.VisitedLinkColor
        Get
            Throw New NotSupportedException()
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException()
        End Set
    End Property

    Public ReadOnly Property Window As IWindow Implements IDocument.Window
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public Function CreateAttribute(ByVal name As String) As IAttribute Implements IDocument.CreateAttribute
        Throw New NotSupportedException()
    End Function

    Public Function CreateElement(ByVal tagName As String) As IElement Implements IDocument.CreateElement
        Throw New NotSupportedException()
    End Function

    Public Function GetElementById(ByVal id As String) As IElement Implements IDocument.GetElementById
        Throw New NotSupportedException()
    End Function

    Public Function GetElement(ByVal x As Integer, ByVal y As Integer) As IElement Implements IDocument.GetElement
        Throw New NotSupportedException()
    End Function

    Public Function GetElementsByTagName(ByVal tagName As String) As IElementCollection Implements IDocument.GetElementsByTagName
        Throw New NotSupportedException()
    End Function

    Public Sub Write(ByVal text As String) Implements IDocument.Write
        Throw New NotSupportedException()
    End Sub

    Public Function InvokeScript(ByVal script As String) As String Implements IDocument.InvokeScript
        Throw New NotSupportedException()
    End Function

    Public Event LoadStopped As EventHandler Implements IDocument.LoadStopped

    Public ReadOnly Property Attributes As IAttributeCollection Implements INode.Attributes
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public ReadOnly Property ChildNodes As INodeList Implements INode.ChildNodes
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public ReadOnly Property FirstChild As INode Implements INode.FirstChild
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public ReadOnly Property LastChild As INode Implements INode.LastChild
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public ReadOnly Property LocalName As String Implements INode.LocalName
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public ReadOnly Property [Next] As INode Implements INode.Next
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public ReadOnly Property Owner As IDocument Implements INode.Owner
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public ReadOnly Property Parent As INode Implements INode.Parent
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public ReadOnly Property Previous As INode Implements INode.Previous
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public ReadOnly Property Type As NodeType Implements INode.Type
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public Property Value As String Implements INode.Value
        Get
            Throw New NotSupportedException()
        End Get
        Set(ByVal value As String)
            Throw New NotSupportedException()
        End Set
    End Property

    Public ReadOnly Property AccessibleObject As IntPtr Implements INode.AccessibleObject
        Get
            Throw New NotSupportedException()
        End Get
    End Property

    Public Function InsertBefore(ByVal newChild As INode, ByVal refChild As INode) As INode Implements INode.InsertBefore
        Throw New NotSupportedException()
    End Function

    Public Function ReplaceChild(ByVal newChild As INode, ByVal oldChild As INode) As INode Implements INode.ReplaceChild
        Throw New NotSupportedException()
    End Function

    Public Function RemoveChild(ByVal child As INode) As INode Implements INode.RemoveChild
        Throw New NotSupportedException()
    End Function

    Public Function AppendChild(ByVal child As INode) As INode Implements INode.AppendChild
        Throw New NotSupportedException()
    End Function

    Public Sub FireEvent(ByVal eventName As String) Implements INode.FireEvent
        Throw New NotSupportedException()
    End Sub

    Public Sub AttachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements INode.AttachEventHandler
        Throw New NotSupportedException()
    End Sub

    Public Sub DetachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements INode.DetachEventHandler
        Throw New NotSupportedException()
    End Sub

    Public Sub AttachEventHandler(ByVal eventName As String, ByVal handler As [Delegate]) Implements INode.AttachEventHandler
        Throw New NotSupportedException()
    End Sub

    Public Sub DetachEventHandler(ByVal eventName As String, ByVal handler As [Delegate]) Implements INode.DetachEventHandler
        Throw New NotSupportedException()
    End Sub

    Public Event Click As NodeEventHandler Implements INode.Click
    Public Event DoubleClick As NodeEventHandler Implements INode.DoubleClick
    Public Event KeyDown As NodeEventHandler Implements INode.KeyDown
    Public Event KeyPress As NodeEventHandler Implements INode.KeyPress
    Public Event KeyUp As NodeEventHandler Implements INode.KeyUp
    Public Event MouseDown As NodeEventHandler Implements INode.MouseDown
    Public Event MouseEnter As NodeEventHandler Implements INode.MouseEnter
    Public Event MouseLeave As NodeEventHandler Implements INode.MouseLeave
    Public Event MouseMove As NodeEventHandler Implements INode.MouseMove
    Public Event MouseOver As NodeEventHandler Implements INode.MouseOver
    Public Event MouseUp As NodeEventHandler Implements INode.MouseUp
    Public Event OnFocus As NodeEventHandler Implements INode.OnFocus
    Public Event OnBlur As NodeEventHandler Implements INode.OnBlur

End Class
