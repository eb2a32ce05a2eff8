' The page a load leaves, for the stand-in engine of WebBrowser.vb: one object serves as the
' document, its root element and its document type, so it holds only what is read of those.
Imports System.Text.RegularExpressions

Namespace Mono.WebKit

    Public Class Page
        Implements IDocument, IElement, IDocumentType

        Public Sub New(ByVal url As String, ByVal html As String, ByVal contentType As String)
            Me.Url = url
            OuterHTML = html
            Name = contentType
        End Sub

        Public ReadOnly Property Url As String Implements IDocument.Url

        ''' <summary>The page's HTML; setting it replaces the page (WebBrowser.DocumentText).</summary>
        Public Property OuterHTML As String Implements IElement.OuterHTML

        ''' <summary>The text of the page's title element.</summary>
        Public Property Title As String Implements IDocument.Title
            Get
                ' Takes the first title tag found anywhere in the HTML, even inside a comment or a
                ' script, and trims only its ends, where a DOM document's title comes from the
                ' parsed title element with its inner whitespace collapsed; the setter below
                ' ignores its value, where a DOM title can be set.
                Dim found = Regex.Match(OuterHTML, "<title[^>]*>(.*?)</title>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                Return If(found.Success, Net.WebUtility.HtmlDecode(found.Groups(1).Value).Trim(), "")
            End Get
            Set(ByVal value As String)
            End Set
        End Property

        ''' <summary>The content type of the response.</summary>
        Public ReadOnly Property Name As String Implements IDocumentType.Name

        ''' <summary>
        ''' Returns the page itself, so DocType.Name gives the response's content type, such as
        ''' text/html, where a DOM document type's name is the doctype's own name, such as html.
        ''' </summary>
        Public ReadOnly Property DocType As IDocumentType Implements IDocument.DocType
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property DocumentElement As IElement Implements IDocument.DocumentElement
            Get
                Return Me
            End Get
        End Property

        Public Overrides Function GetHashCode() As Integer Implements INode.GetHashCode, IDocument.GetHashCode, IElement.GetHashCode
            Return MyBase.GetHashCode()
        End Function

        Public Overrides Function Equals(ByVal obj As Object) As Boolean Implements INode.Equals
            Return MyBase.Equals(obj)
        End Function

        ''' <summary>
        ''' From here to the end, each DOM call does nothing and returns Nothing, False or zero, and
        ''' each property without a body keeps its default. No event is ever raised, whatever the
        ''' HTML holds, where a real engine's document answers from its parsed tree.
        ''' </summary>
        Public Function AppendChild(ByVal child As INode) As INode Implements INode.AppendChild
        End Function
        Public Sub AttachEventHandler(ByVal eventName As String, ByVal handler As [Delegate]) Implements INode.AttachEventHandler : End Sub
        Public Sub AttachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements INode.AttachEventHandler : End Sub
        Public Sub DetachEventHandler(ByVal eventName As String, ByVal handler As [Delegate]) Implements INode.DetachEventHandler : End Sub
        Public Sub DetachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements INode.DetachEventHandler : End Sub
        Public Sub FireEvent(ByVal eventName As String) Implements INode.FireEvent : End Sub
        Public Function InsertBefore(ByVal newChild As INode, ByVal refChild As INode) As INode Implements INode.InsertBefore
        End Function
        Public Function RemoveChild(ByVal child As INode) As INode Implements INode.RemoveChild
        End Function
        Public Function ReplaceChild(ByVal newChild As INode, ByVal oldChild As INode) As INode Implements INode.ReplaceChild
        End Function
        Public ReadOnly Property AccessibleObject As IntPtr Implements INode.AccessibleObject
        Public ReadOnly Property [Attributes] As IAttributeCollection Implements INode.Attributes
        Public ReadOnly Property ChildNodes As INodeList Implements INode.ChildNodes
        Public ReadOnly Property FirstChild As INode Implements INode.FirstChild
        Public ReadOnly Property LastChild As INode Implements INode.LastChild
        Public ReadOnly Property LocalName As String Implements INode.LocalName
        Public ReadOnly Property [Next] As INode Implements INode.Next
        Public ReadOnly Property Owner As IDocument Implements INode.Owner
        Public ReadOnly Property [Parent] As INode Implements INode.Parent
        Public ReadOnly Property Previous As INode Implements INode.Previous
        Public ReadOnly Property [Type] As NodeType Implements INode.Type
        Public Property [Value] As String Implements INode.Value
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
        Public Function CreateAttribute(ByVal name As String) As IAttribute Implements IDocument.CreateAttribute
        End Function
        Public Function CreateElement(ByVal tagName As String) As IElement Implements IDocument.CreateElement
        End Function
        Public Function GetElement(ByVal x As Integer, ByVal y As Integer) As IElement Implements IDocument.GetElement
        End Function
        Public Function GetElementById(ByVal id As String) As IElement Implements IDocument.GetElementById
        End Function
        Public Function GetElementsByTagName(ByVal id As String) As IElementCollection Implements IDocument.GetElementsByTagName, IElement.GetElementsByTagName
        End Function
        Public Function InvokeScript(ByVal script As String) As String Implements IDocument.InvokeScript
        End Function
        Public Sub Write(ByVal text As String) Implements IDocument.Write : End Sub
        Public ReadOnly Property Active As IElement Implements IDocument.Active
        Public Property ActiveLinkColor As String Implements IDocument.ActiveLinkColor
        Public ReadOnly Property Anchors As IElementCollection Implements IDocument.Anchors
        Public ReadOnly Property Applets As IElementCollection Implements IDocument.Applets
        Public Property BackColor As String Implements IDocument.BackColor
        Public Property Background As String Implements IDocument.Background
        Public ReadOnly Property Body As IElement Implements IDocument.Body
        Public Property Charset As String Implements IDocument.Charset
        Public Property Cookie As String Implements IDocument.Cookie
        Public ReadOnly Property Domain As String Implements IDocument.Domain
        Public Property ForeColor As String Implements IDocument.ForeColor
        Public ReadOnly Property Forms As IElementCollection Implements IDocument.Forms
        Public ReadOnly Property Images As IElementCollection Implements IDocument.Images
        Public ReadOnly Property Implementation As IDOMImplementation Implements IDocument.Implementation
        Public Property LinkColor As String Implements IDocument.LinkColor
        Public ReadOnly Property Links As IElementCollection Implements IDocument.Links
        Public ReadOnly Property Stylesheets As IStylesheetList Implements IDocument.Stylesheets
        Public Property VisitedLinkColor As String Implements IDocument.VisitedLinkColor
        Public ReadOnly Property Window As IWindow Implements IDocument.Window
        Public Event LoadStopped As EventHandler Implements IDocument.LoadStopped
        Public Function AppendChild(ByVal child As IElement) As IElement Implements IElement.AppendChild
        End Function
        Public Sub Blur() Implements IElement.Blur : End Sub
        Public Sub [Focus]() Implements IElement.Focus : End Sub
        Public Function GetAttribute(ByVal name As String) As String Implements IElement.GetAttribute
        End Function
        Public Function HasAttribute(ByVal name As String) As Boolean Implements IElement.HasAttribute
        End Function
        Public Sub ScrollIntoView(ByVal alignWithTop As Boolean) Implements IElement.ScrollIntoView : End Sub
        Public Sub SetAttribute(ByVal name As String, ByVal value As String) Implements IElement.SetAttribute : End Sub
        Public ReadOnly Property All As IElementCollection Implements IElement.All
        Public ReadOnly Property Children As IElementCollection Implements IElement.Children
        Public ReadOnly Property ClientHeight As Integer Implements IElement.ClientHeight
        Public ReadOnly Property ClientWidth As Integer Implements IElement.ClientWidth
        Public ReadOnly Property ContentStream As IO.Stream Implements IElement.ContentStream
        Public Property [Disabled] As Boolean Implements IElement.Disabled
        ''' <summary>
        ''' InnerHTML and InnerText are separate stores here, not read from or written into
        ''' OuterHTML as a DOM element's are.
        ''' </summary>
        Public Property InnerHTML As String Implements IElement.InnerHTML
        Public Property InnerText As String Implements IElement.InnerText
        Public ReadOnly Property OffsetHeight As Integer Implements IElement.OffsetHeight
        Public ReadOnly Property OffsetLeft As Integer Implements IElement.OffsetLeft
        Public ReadOnly Property OffsetParent As IElement Implements IElement.OffsetParent
        Public ReadOnly Property OffsetTop As Integer Implements IElement.OffsetTop
        Public ReadOnly Property OffsetWidth As Integer Implements IElement.OffsetWidth
        Public Property OuterText As String Implements IElement.OuterText
        Public ReadOnly Property ScrollHeight As Integer Implements IElement.ScrollHeight
        Public Property ScrollLeft As Integer Implements IElement.ScrollLeft
        Public Property ScrollTop As Integer Implements IElement.ScrollTop
        Public ReadOnly Property ScrollWidth As Integer Implements IElement.ScrollWidth
        Public Property [Style] As String Implements IElement.Style
        Public Property TabIndex As Integer Implements IElement.TabIndex
        Public ReadOnly Property TagName As String Implements IElement.TagName
        Public ReadOnly Property Entities As INamedNodeMap Implements IDocumentType.Entities
        Public ReadOnly Property InternalSubset As String Implements IDocumentType.InternalSubset
        Public ReadOnly Property Notations As INamedNodeMap Implements IDocumentType.Notations
        Public ReadOnly Property PublicId As String Implements IDocumentType.PublicId
        Public ReadOnly Property SystemId As String Implements IDocumentType.SystemId
    End Class

End Namespace
