' STAND-IN for the engine's document: the page that the browser stand-in (WebBrowser.vb) fetched.
' It serves the page's text (DocumentText), address, title and cookies; the DOM is not built.
Namespace Mono.WebKit

    Public Class Page
        Implements IDocument, IElement

        Private ReadOnly browser As Engine

        Friend Sub New(ByVal browser As Engine, ByVal url As String, ByVal html As String)
            Me.browser = browser
            Me.Url = url
            Me.OuterHTML = html
            Dim title As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(html, "<title>(.*?)</title>", Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Singleline)
            Me.Title = If(title.Success, WebUtility.HtmlDecode(title.Groups(1).Value), "")
        End Sub

        Public ReadOnly Property Url As String Implements IDocument.Url
        Public Property Title As String Implements IDocument.Title
        Public Property OuterHTML As String Implements IElement.OuterHTML

        ''' <summary>
        ''' Gives back the page object itself, so its OuterHTML is the fetched text exactly as
        ''' received. A real engine gives the root html element of a parsed DOM, and that element's
        ''' markup is serialized from the tree.
        ''' </summary>
        Public ReadOnly Property DocumentElement As IElement Implements IDocument.DocumentElement
            Get
                Return Me
            End Get
        End Property

        ''' <summary>The cookies that the browser holds for this page's address, as one Cookie header.</summary>
        Public Property Cookie As String Implements IDocument.Cookie
            Get
                Return browser.Cookies.GetCookieHeader(New Uri(Url))
            End Get
            Set(ByVal value As String)
                browser.Cookies.SetCookies(New Uri(Url), value)
            End Set
        End Property

        Public Overrides Function Equals(ByVal obj As Object) As Boolean Implements INode.Equals
            Return MyBase.Equals(obj)
        End Function

        Public Overrides Function GetHashCode() As Integer Implements INode.GetHashCode, IDocument.GetHashCode, IElement.GetHashCode
            Return MyBase.GetHashCode()
        End Function

#Region "Members that Mono's WebBrowser does not call for what the program does"

        ''' <summary>
        ''' These are plain auto-properties. They read Nothing, 0 or False unless something sets
        ''' them, and setting one changes nothing else. A real engine's document returns live values
        ''' parsed from the page, such as Body, Forms, Links and InnerHTML.
        ''' </summary>
        Public Property AccessibleObject As IntPtr Implements INode.AccessibleObject
        Public Property Attributes As IAttributeCollection Implements INode.Attributes
        Public Property ChildNodes As INodeList Implements INode.ChildNodes
        Public Property FirstChild As INode Implements INode.FirstChild
        Public Property LastChild As INode Implements INode.LastChild
        Public Property LocalName As String Implements INode.LocalName
        Public Property [Next] As INode Implements INode.Next
        Public Property Owner As IDocument Implements INode.Owner
        Public Property Parent As INode Implements INode.Parent
        Public Property Previous As INode Implements INode.Previous
        Public Property Type As NodeType Implements INode.Type
        Public Property Value As String Implements INode.Value
        Public Property Active As IElement Implements IDocument.Active
        Public Property ActiveLinkColor As String Implements IDocument.ActiveLinkColor
        Public Property Anchors As IElementCollection Implements IDocument.Anchors
        Public Property Applets As IElementCollection Implements IDocument.Applets
        Public Property BackColor As String Implements IDocument.BackColor
        Public Property Background As String Implements IDocument.Background
        Public Property Body As IElement Implements IDocument.Body
        Public Property Charset As String Implements IDocument.Charset
        Public Property DocType As IDocumentType Implements IDocument.DocType
        Public Property Domain As String Implements IDocument.Domain
        Public Property ForeColor As String Implements IDocument.ForeColor
        Public Property Forms As IElementCollection Implements IDocument.Forms
        Public Property Images As IElementCollection Implements IDocument.Images
        Public Property Implementation As IDOMImplementation Implements IDocument.Implementation
        Public Property LinkColor As String Implements IDocument.LinkColor
        Public Property Links As IElementCollection Implements IDocument.Links
        Public Property Stylesheets As IStylesheetList Implements IDocument.Stylesheets
        Public Property VisitedLinkColor As String Implements IDocument.VisitedLinkColor
        Public Property Window As IWindow Implements IDocument.Window
        Public Property All As IElementCollection Implements IElement.All
        Public Property Children As IElementCollection Implements IElement.Children
        Public Property ClientHeight As Integer Implements IElement.ClientHeight
        Public Property ClientWidth As Integer Implements IElement.ClientWidth
        Public Property ContentStream As IO.Stream Implements IElement.ContentStream
        Public Property Disabled As Boolean Implements IElement.Disabled
        Public Property InnerHTML As String Implements IElement.InnerHTML
        Public Property InnerText As String Implements IElement.InnerText
        Public Property OffsetHeight As Integer Implements IElement.OffsetHeight
        Public Property OffsetLeft As Integer Implements IElement.OffsetLeft
        Public Property OffsetParent As IElement Implements IElement.OffsetParent
        Public Property OffsetTop As Integer Implements IElement.OffsetTop
        Public Property OffsetWidth As Integer Implements IElement.OffsetWidth
        Public Property OuterText As String Implements IElement.OuterText
        Public Property ScrollHeight As Integer Implements IElement.ScrollHeight
        Public Property ScrollLeft As Integer Implements IElement.ScrollLeft
        Public Property ScrollTop As Integer Implements IElement.ScrollTop
        Public Property ScrollWidth As Integer Implements IElement.ScrollWidth
        Public Property Style As String Implements IElement.Style
        Public Property TabIndex As Integer Implements IElement.TabIndex
        Public Property TagName As String Implements IElement.TagName

        ''' <summary>
        ''' Each DOM method in this region throws NotSupportedException. A real engine's document
        ''' carries them out: GetElementById finds the element, InvokeScript runs the script, and
        ''' AppendChild inserts the node.
        ''' </summary>
        Public Function AppendChild(ByVal child As INode) As INode Implements INode.AppendChild
            Throw New NotSupportedException()
        End Function

        Public Sub AttachEventHandler(ByVal eventName As String, ByVal handler As [Delegate]) Implements INode.AttachEventHandler
            Throw New NotSupportedException()
        End Sub

        Public Sub AttachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements INode.AttachEventHandler
            Throw New NotSupportedException()
        End Sub

        Public Sub DetachEventHandler(ByVal eventName As String, ByVal handler As [Delegate]) Implements INode.DetachEventHandler
            Throw New NotSupportedException()
        End Sub

        Public Sub DetachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements INode.DetachEventHandler
            Throw New NotSupportedException()
        End Sub

        Public Sub FireEvent(ByVal eventName As String) Implements INode.FireEvent
            Throw New NotSupportedException()
        End Sub

        Public Function InsertBefore(ByVal newChild As INode, ByVal refChild As INode) As INode Implements INode.InsertBefore
            Throw New NotSupportedException()
        End Function

        Public Function RemoveChild(ByVal child As INode) As INode Implements INode.RemoveChild
            Throw New NotSupportedException()
        End Function

        Public Function ReplaceChild(ByVal newChild As INode, ByVal oldChild As INode) As INode Implements INode.ReplaceChild
            Throw New NotSupportedException()
        End Function

        Public Function CreateAttribute(ByVal name As String) As IAttribute Implements IDocument.CreateAttribute
            Throw New NotSupportedException()
        End Function

        Public Function CreateElement(ByVal tagName As String) As IElement Implements IDocument.CreateElement
            Throw New NotSupportedException()
        End Function

        Public Function GetElement(ByVal x As Integer, ByVal y As Integer) As IElement Implements IDocument.GetElement
            Throw New NotSupportedException()
        End Function

        Public Function GetElementById(ByVal id As String) As IElement Implements IDocument.GetElementById
            Throw New NotSupportedException()
        End Function

        Public Function GetElementsByTagName(ByVal id As String) As IElementCollection Implements IDocument.GetElementsByTagName, IElement.GetElementsByTagName
            Throw New NotSupportedException()
        End Function

        Public Function InvokeScript(ByVal script As String) As String Implements IDocument.InvokeScript
            Throw New NotSupportedException()
        End Function

        Public Sub Write(ByVal text As String) Implements IDocument.Write
            Throw New NotSupportedException()
        End Sub

        Public Function AppendChild(ByVal child As IElement) As IElement Implements IElement.AppendChild
            Throw New NotSupportedException()
        End Function

        Public Sub Blur() Implements IElement.Blur
            Throw New NotSupportedException()
        End Sub

        Public Sub Focus() Implements IElement.Focus
            Throw New NotSupportedException()
        End Sub

        Public Function GetAttribute(ByVal name As String) As String Implements IElement.GetAttribute
            Throw New NotSupportedException()
        End Function

        Public Function HasAttribute(ByVal name As String) As Boolean Implements IElement.HasAttribute
            Throw New NotSupportedException()
        End Function

        Public Sub ScrollIntoView(ByVal alignWithTop As Boolean) Implements IElement.ScrollIntoView
            Throw New NotSupportedException()
        End Sub

        Public Sub SetAttribute(ByVal name As String, ByVal value As String) Implements IElement.SetAttribute
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' These events are declared but never raised here, so handlers attached to Click, the key
        ''' and mouse events or LoadStopped never run. In a rendering engine, user input and page
        ''' loading raise them.
        ''' </summary>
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
        Public Event OnBlur As NodeEventHandler Implements INode.OnBlur
        Public Event OnFocus As NodeEventHandler Implements INode.OnFocus
        Public Event LoadStopped As EventHandler Implements IDocument.LoadStopped

#End Region

    End Class

End Namespace
