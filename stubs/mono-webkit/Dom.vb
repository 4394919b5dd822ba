' Stand-in for the browser engine's page model: a page read into its title, address, HTML
' and a flat list of elements with their attributes. Nothing is laid out or drawn.
Imports System.Text.RegularExpressions

Namespace Mono.WebKit

    Public Class Node
        Implements INode

        Protected ReadOnly ownerDocument As Document
        Private nodeValue As String

        Public Sub New(ByVal owner As Document)
            ownerDocument = owner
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
        Public Event OnBlur As NodeEventHandler Implements INode.OnBlur
        Public Event OnFocus As NodeEventHandler Implements INode.OnFocus

        Public Function AppendChild(ByVal child As INode) As INode Implements INode.AppendChild
            Throw New NotSupportedException()
        End Function

        ''' <summary>
        ''' This stub ignores the handlers attached here and never raises any of the events above,
        ''' so a handler on a node never runs, where a browser's DOM calls it when the event
        ''' happens.
        ''' </summary>
        Public Sub AttachEventHandler(ByVal eventName As String, ByVal handler As [Delegate]) Implements INode.AttachEventHandler
        End Sub

        Public Sub AttachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements INode.AttachEventHandler
        End Sub

        Public Sub DetachEventHandler(ByVal eventName As String, ByVal handler As [Delegate]) Implements INode.DetachEventHandler
        End Sub

        Public Sub DetachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements INode.DetachEventHandler
        End Sub

        Public Overrides Function Equals(ByVal obj As Object) As Boolean Implements INode.Equals
            Return ReferenceEquals(Me, obj)
        End Function

        Public Overrides Function GetHashCode() As Integer Implements INode.GetHashCode
            Return MyBase.GetHashCode()
        End Function

        Public Sub FireEvent(ByVal eventName As String) Implements INode.FireEvent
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

        Public ReadOnly Property AccessibleObject As IntPtr Implements INode.AccessibleObject
            Get
                Return IntPtr.Zero
            End Get
        End Property

        Public Overridable ReadOnly Property Attributes As IAttributeCollection Implements INode.Attributes
            Get
                Return New AttributeCollection()
            End Get
        End Property

        ''' <summary>
        ''' This stub keeps no tree: ChildNodes is a new empty list on each read, and FirstChild,
        ''' LastChild, Next, Parent and Previous all give Nothing, where a browser's DOM links each
        ''' node to its parent, children and siblings.
        ''' </summary>
        Public ReadOnly Property ChildNodes As INodeList Implements INode.ChildNodes
            Get
                Return New ElementCollection()
            End Get
        End Property

        Public ReadOnly Property FirstChild As INode Implements INode.FirstChild
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property LastChild As INode Implements INode.LastChild
            Get
                Return Nothing
            End Get
        End Property

        Public Overridable ReadOnly Property LocalName As String Implements INode.LocalName
            Get
                Return ""
            End Get
        End Property

        Public ReadOnly Property [Next] As INode Implements INode.Next
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Owner As IDocument Implements INode.Owner
            Get
                Return ownerDocument
            End Get
        End Property

        Public ReadOnly Property Parent As INode Implements INode.Parent
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Previous As INode Implements INode.Previous
            Get
                Return Nothing
            End Get
        End Property

        Public Overridable ReadOnly Property Type As NodeType Implements INode.Type
            Get
                Return NodeType.Element
            End Get
        End Property

        Public Property Value As String Implements INode.Value
            Get
                Return nodeValue
            End Get
            Set(ByVal value As String)
                nodeValue = value
            End Set
        End Property

    End Class

    Public Class Attribute
        Inherits Node
        Implements IAttribute

        Private ReadOnly attributeName As String

        Public Sub New(ByVal owner As Document, ByVal name As String, ByVal value As String)
            MyBase.New(owner)
            attributeName = name
            Me.Value = value
        End Sub

        Public ReadOnly Property Name As String Implements IAttribute.Name
            Get
                Return attributeName
            End Get
        End Property

        Public Overrides ReadOnly Property Type As NodeType
            Get
                Return NodeType.Attribute
            End Get
        End Property

        Public Overrides Function GetHashCode() As Integer Implements IAttribute.GetHashCode
            Return MyBase.GetHashCode()
        End Function

    End Class

    Public Class DocumentType
        Inherits Node
        Implements IDocumentType

        Private ReadOnly typeName As String

        Public Sub New(ByVal owner As Document, ByVal name As String)
            MyBase.New(owner)
            typeName = name
        End Sub

        Public ReadOnly Property Name As String Implements IDocumentType.Name
            Get
                Return typeName
            End Get
        End Property

        Public ReadOnly Property Entities As INamedNodeMap Implements IDocumentType.Entities
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Notations As INamedNodeMap Implements IDocumentType.Notations
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property InternalSubset As String Implements IDocumentType.InternalSubset
            Get
                Return ""
            End Get
        End Property

        Public ReadOnly Property PublicId As String Implements IDocumentType.PublicId
            Get
                Return ""
            End Get
        End Property

        Public ReadOnly Property SystemId As String Implements IDocumentType.SystemId
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property Type As NodeType
            Get
                Return NodeType.DocumentType
            End Get
        End Property

    End Class

    Public Class NodeList
        Inherits ArrayList
        Implements INodeList

        Public Property Node(ByVal index As Integer) As INode Implements INodeList.Item
            Get
                Return CType(MyBase.Item(index), INode)
            End Get
            Set(ByVal value As INode)
                MyBase.Item(index) = value
            End Set
        End Property

        Public Overrides Function GetHashCode() As Integer Implements INodeList.GetHashCode
            Return MyBase.GetHashCode()
        End Function

    End Class

    Public Class ElementCollection
        Inherits NodeList
        Implements IElementCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal items As IEnumerable(Of Element))
            For Each item As Element In items
                Add(item)
            Next
        End Sub

        Public Property Element(ByVal index As Integer) As IElement Implements IElementCollection.Item
            Get
                Return CType(MyBase.Item(index), IElement)
            End Get
            Set(ByVal value As IElement)
                MyBase.Item(index) = value
            End Set
        End Property

        Public Overrides Function GetHashCode() As Integer Implements IElementCollection.GetHashCode
            Return MyBase.GetHashCode()
        End Function

    End Class

    Public Class AttributeCollection
        Inherits NodeList
        Implements IAttributeCollection

        Public Function Exists(ByVal name As String) As Boolean Implements IAttributeCollection.Exists
            Return Attribute(name) IsNot Nothing
        End Function

        Public ReadOnly Property Attribute(ByVal name As String) As IAttribute Implements IAttributeCollection.Item
            Get
                For Each a As IAttribute In Me
                    If String.Equals(a.Name, name, StringComparison.OrdinalIgnoreCase) Then Return a
                Next
                Return Nothing
            End Get
        End Property

        Public Overrides Function GetHashCode() As Integer Implements IAttributeCollection.GetHashCode
            Return MyBase.GetHashCode()
        End Function

    End Class

    Public Class Element
        Inherits Node
        Implements IElement

        Private ReadOnly name As String
        Private ReadOnly attributeList As New AttributeCollection()
        Private html As String

        Public Sub New(ByVal owner As Document, ByVal tagName As String, ByVal outerHtml As String)
            MyBase.New(owner)
            name = tagName.ToUpperInvariant()
            html = outerHtml
        End Sub

        Public Overrides ReadOnly Property Attributes As IAttributeCollection
            Get
                Return attributeList
            End Get
        End Property

        Public Overrides ReadOnly Property LocalName As String
            Get
                Return name.ToLowerInvariant()
            End Get
        End Property

        Public ReadOnly Property TagName As String Implements IElement.TagName
            Get
                Return name
            End Get
        End Property

        Public Function GetAttribute(ByVal attributeName As String) As String Implements IElement.GetAttribute
            Dim a As IAttribute = attributeList.Attribute(attributeName)
            Return If(a Is Nothing, "", a.Value)
        End Function

        Public Function HasAttribute(ByVal attributeName As String) As Boolean Implements IElement.HasAttribute
            Return attributeList.Exists(attributeName)
        End Function

        Public Sub SetAttribute(ByVal attributeName As String, ByVal value As String) Implements IElement.SetAttribute
            Dim a As IAttribute = attributeList.Attribute(attributeName)
            If a Is Nothing Then attributeList.Add(New Attribute(ownerDocument, attributeName, value)) Else a.Value = value
        End Sub

        ''' <summary>The element's style attribute, kept as it is set.</summary>
        Public Property Style As String Implements IElement.Style
            Get
                Return GetAttribute("style")
            End Get
            Set(ByVal value As String)
                SetAttribute("style", value)
            End Set
        End Property

        ''' <summary>
        ''' Searches every element of the page, not only the elements inside this one as a browser's
        ''' DOM does.
        ''' </summary>
        Public Function GetElementsByTagName(ByVal tagName As String) As IElementCollection Implements IElement.GetElementsByTagName
            Return ownerDocument.GetElementsByTagName(tagName)
        End Function

        ''' <summary>
        ''' All likewise gives every element of the page, whichever element it is read from.
        ''' </summary>
        Public ReadOnly Property All As IElementCollection Implements IElement.All
            Get
                Return New ElementCollection(ownerDocument.Elements)
            End Get
        End Property

        Public ReadOnly Property Children As IElementCollection Implements IElement.Children
            Get
                Return New ElementCollection()
            End Get
        End Property

        Public Property InnerHTML As String Implements IElement.InnerHTML
            Get
                ' Only the root holds its page's full text, and every other element holds just its
                ' own start tag. For a <p class=x> element, the first pattern strips "<p class=x>"
                ' and no text is left, where a browser gives the element's content.
                Return Regex.Replace(html, "^<[^>]*>|</[^>]*>$", "")
            End Get
            Set(ByVal value As String)
                ' Setting InnerHTML, InnerText or OuterText throws in this stub, though a
                ' browser's DOM accepts new content.
                Throw New NotSupportedException()
            End Set
        End Property

        Public Property InnerText As String Implements IElement.InnerText
            Get
                ' Tags are removed but entities such as &amp; stay as written, where a browser
                ' gives the decoded text.
                Return Regex.Replace(InnerHTML, "<[^>]*>", "")
            End Get
            Set(ByVal value As String)
                Throw New NotSupportedException()
            End Set
        End Property

        Public Property OuterHTML As String Implements IElement.OuterHTML
            Get
                Return html
            End Get
            Set(ByVal value As String)
                html = value
            End Set
        End Property

        Public Property OuterText As String Implements IElement.OuterText
            Get
                Return InnerText
            End Get
            Set(ByVal value As String)
                Throw New NotSupportedException()
            End Set
        End Property

        Public Function AppendChild(ByVal child As IElement) As IElement Implements IElement.AppendChild
            Throw New NotSupportedException()
        End Function

        ''' <summary>
        ''' Blur, Focus and ScrollIntoView do nothing in this stub.
        ''' </summary>
        Public Sub Blur() Implements IElement.Blur
        End Sub

        Public Sub Focus() Implements IElement.Focus
        End Sub

        Public Sub ScrollIntoView(ByVal alignWithTop As Boolean) Implements IElement.ScrollIntoView
        End Sub

        Public Overrides Function GetHashCode() As Integer Implements IElement.GetHashCode
            Return MyBase.GetHashCode()
        End Function

        Public ReadOnly Property ContentStream As IO.Stream Implements IElement.ContentStream
            Get
                Return New IO.MemoryStream(Text.Encoding.UTF8.GetBytes(html))
            End Get
        End Property

        Public Property Disabled As Boolean Implements IElement.Disabled
        Public Property ScrollLeft As Integer Implements IElement.ScrollLeft
        Public Property ScrollTop As Integer Implements IElement.ScrollTop
        Public Property TabIndex As Integer Implements IElement.TabIndex
        ''' <summary>
        ''' Nothing is laid out, so these sizes and positions stay 0 and OffsetParent stays Nothing.
        ''' </summary>
        Public ReadOnly Property ClientHeight As Integer Implements IElement.ClientHeight
        Public ReadOnly Property ClientWidth As Integer Implements IElement.ClientWidth
        Public ReadOnly Property OffsetHeight As Integer Implements IElement.OffsetHeight
        Public ReadOnly Property OffsetLeft As Integer Implements IElement.OffsetLeft
        Public ReadOnly Property OffsetParent As IElement Implements IElement.OffsetParent
        Public ReadOnly Property OffsetTop As Integer Implements IElement.OffsetTop
        Public ReadOnly Property OffsetWidth As Integer Implements IElement.OffsetWidth
        Public ReadOnly Property ScrollHeight As Integer Implements IElement.ScrollHeight
        Public ReadOnly Property ScrollWidth As Integer Implements IElement.ScrollWidth

    End Class

    Public Class Document
        Inherits Node
        Implements IDocument

        Private ReadOnly address As String
        Private documentTitle As String
        Private ReadOnly documentType As DocumentType
        Private ReadOnly root As Element
        Private ReadOnly bodyElement As Element
        Friend ReadOnly Elements As New List(Of Element)

        Public Event LoadStopped As EventHandler Implements IDocument.LoadStopped

        ''' <summary>Reads the page: its title, doctype, and every start tag as an element with its attributes.</summary>
        Public Sub New(ByVal url As String, ByVal html As String)
            MyBase.New(Nothing)
            address = url
            documentTitle = Net.WebUtility.HtmlDecode(Regex.Match(html, "<title[^>]*>(.*?)</title>", RegexOptions.IgnoreCase Or RegexOptions.Singleline).Groups(1).Value.Trim())
            Dim doctype As Match = Regex.Match(html, "<!DOCTYPE\s+(\w+)", RegexOptions.IgnoreCase)
            If doctype.Success Then documentType = New DocumentType(Me, doctype.Groups(1).Value)
            ' Every start tag anywhere in the text becomes an element, including any inside
            ' comments or script text, which a browser's parser does not make into elements.
            For Each tag As Match In Regex.Matches(html, "<([a-zA-Z][\w-]*)((?:[^>""']|""[^""]*""|'[^']*')*)>")
                Dim element As New Element(Me, tag.Groups(1).Value, tag.Value)
                For Each a As Match In Regex.Matches(tag.Groups(2).Value, "([^\s=/]+)(?:\s*=\s*(?:""([^""]*)""|'([^']*)'|([^\s>]+)))?")
                    Dim value As String = Net.WebUtility.HtmlDecode(a.Groups(2).Value & a.Groups(3).Value & a.Groups(4).Value)
                    ' Links and sources read as full addresses, as a browser's DOM gives them
                    Dim full As Uri = Nothing
                    If {"href", "src"}.Contains(a.Groups(1).Value.ToLowerInvariant()) AndAlso Uri.TryCreate(New Uri(url), value, full) Then value = full.AbsoluteUri
                    element.SetAttribute(a.Groups(1).Value, value)
                Next
                Elements.Add(element)
            Next
            root = Elements.Find(Function(el) el.TagName = "HTML")
            If root Is Nothing Then root = New Element(Me, "html", html)
            ' The root's OuterHTML is set to the whole page text, doctype included, unlike a
            ' browser, whose html element's outer HTML begins at its own start tag.
            root.OuterHTML = html
            bodyElement = Elements.Find(Function(el) el.TagName = "BODY")
            If bodyElement Is Nothing Then bodyElement = New Element(Me, "body", "")
        End Sub

        Public Overrides ReadOnly Property Type As NodeType
            Get
                Return NodeType.Document
            End Get
        End Property

        Public Function GetElementsByTagName(ByVal tagName As String) As IElementCollection Implements IDocument.GetElementsByTagName
            Return New ElementCollection(Elements.FindAll(Function(el) el.TagName = tagName.ToUpperInvariant()))
        End Function

        Public Function GetElementById(ByVal id As String) As IElement Implements IDocument.GetElementById
            Return Elements.Find(Function(el) el.GetAttribute("id") = id)
        End Function

        ' Nothing is laid out, so no element stands under a point.
        Public Function GetElement(ByVal x As Integer, ByVal y As Integer) As IElement Implements IDocument.GetElement
            Return Nothing
        End Function

        Public Function CreateAttribute(ByVal name As String) As IAttribute Implements IDocument.CreateAttribute
            Return New Attribute(Me, name, "")
        End Function

        Public Function CreateElement(ByVal tagName As String) As IElement Implements IDocument.CreateElement
            Return New Element(Me, tagName, "<" & tagName & ">")
        End Function

        Public Overrides Function GetHashCode() As Integer Implements IDocument.GetHashCode
            Return MyBase.GetHashCode()
        End Function

        Public Function InvokeScript(ByVal script As String) As String Implements IDocument.InvokeScript
            ' Unlike a browser's document, this stub runs no script and cannot be written to, so
            ' InvokeScript and Write throw.
            Throw New NotSupportedException("Scripts are not supported.")
        End Function

        Public Sub Write(ByVal text As String) Implements IDocument.Write
            Throw New NotSupportedException()
        End Sub

        Public ReadOnly Property Active As IElement Implements IDocument.Active
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Anchors As IElementCollection Implements IDocument.Anchors
            Get
                Return GetElementsByTagName("a")
            End Get
        End Property

        Public ReadOnly Property Applets As IElementCollection Implements IDocument.Applets
            Get
                Return GetElementsByTagName("applet")
            End Get
        End Property

        Public ReadOnly Property Body As IElement Implements IDocument.Body
            Get
                Return bodyElement
            End Get
        End Property

        Public ReadOnly Property DocType As IDocumentType Implements IDocument.DocType
            Get
                Return documentType
            End Get
        End Property

        Public ReadOnly Property DocumentElement As IElement Implements IDocument.DocumentElement
            Get
                Return root
            End Get
        End Property

        Public ReadOnly Property Domain As String Implements IDocument.Domain
            Get
                Dim u As Uri = Nothing
                Return If(Uri.TryCreate(address, UriKind.Absolute, u), u.Host, "")
            End Get
        End Property

        Public ReadOnly Property Forms As IElementCollection Implements IDocument.Forms
            Get
                Return GetElementsByTagName("form")
            End Get
        End Property

        Public ReadOnly Property Images As IElementCollection Implements IDocument.Images
            Get
                Return GetElementsByTagName("img")
            End Get
        End Property

        Public ReadOnly Property Links As IElementCollection Implements IDocument.Links
            Get
                Return GetElementsByTagName("a")
            End Get
        End Property

        Public Property Title As String Implements IDocument.Title
            Get
                Return documentTitle
            End Get
            Set(ByVal value As String)
                documentTitle = value
            End Set
        End Property

        Public ReadOnly Property Url As String Implements IDocument.Url
            Get
                Return address
            End Get
        End Property

        Public ReadOnly Property Implementation As IDOMImplementation Implements IDocument.Implementation
            Get
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' No style sheets or window are modelled, so both give Nothing.
        ''' </summary>
        Public ReadOnly Property Stylesheets As IStylesheetList Implements IDocument.Stylesheets
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Window As IWindow Implements IDocument.Window
            Get
                Return Nothing
            End Get
        End Property

        Public Property ActiveLinkColor As String = "" Implements IDocument.ActiveLinkColor
        Public Property BackColor As String = "" Implements IDocument.BackColor
        Public Property Background As String = "" Implements IDocument.Background
        ''' <summary>
        ''' Charset is fixed at utf-8 and Cookie starts empty, whatever the page or its response
        ''' declares.
        ''' </summary>
        Public Property Charset As String = "utf-8" Implements IDocument.Charset
        Public Property Cookie As String = "" Implements IDocument.Cookie
        Public Property ForeColor As String = "" Implements IDocument.ForeColor
        Public Property LinkColor As String = "" Implements IDocument.LinkColor
        Public Property VisitedLinkColor As String = "" Implements IDocument.VisitedLinkColor

    End Class

End Namespace
