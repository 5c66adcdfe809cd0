' Part of the stand-in browser engine (see Browser.vb): the page's DOM for WinForms, over an
' HtmlAgilityPack document, as IE gave it: only element nodes as siblings, parents and children,
' "className" for class, href and src read back absolute, OuterHTML in IE's form (upper-case tags,
' simple values unquoted), TBODY in every table and no whitespace text between cells.
Imports System.Text
Imports System.Text.RegularExpressions
Imports HtmlAgilityPack

''' <summary>
''' Presents an HtmlAgilityPack parse of the page as the browser's DOM. DomNode and DomElement wrap
''' one HtmlNode each, on demand, and hide non-element nodes from navigation. DomElementList turns
''' node sequences into collections of wrappers. DomDocument owns the single parsed tree and
''' reparses it on each Load or Write, folding table rows into TBODY and dropping blank text inside
''' tables. DomWindow only hands back that document. A wrapper holds just its HtmlNode and the
''' document, so wrappers taken before a reparse still point into the old tree.
''' </summary>
Public Class DomNode
    Implements INode

    Friend Node As HtmlNode
    Friend Doc As DomDocument

    Friend Shared Function Wrap(ByVal node As HtmlNode, ByVal doc As DomDocument) As DomElement
        If node Is Nothing OrElse node.NodeType <> HtmlNodeType.Element Then Return Nothing
        Return New DomElement With {.Node = node, .Doc = doc}
    End Function

    Private Shared Function Sibling(ByVal node As HtmlNode, ByVal forward As Boolean) As HtmlNode
        Do
            node = If(forward, node.NextSibling, node.PreviousSibling)
        Loop Until node Is Nothing OrElse node.NodeType = HtmlNodeType.Element
        Return node
    End Function

    Friend Function ElementChildren() As List(Of HtmlNode)
        Return Node.ChildNodes.Where(Function(n) n.NodeType = HtmlNodeType.Element).ToList()
    End Function

    Public ReadOnly Property [Next] As INode Implements INode.Next
        Get
            Return Wrap(Sibling(Node, True), Doc)
        End Get
    End Property
    Public ReadOnly Property Previous As INode Implements INode.Previous
        Get
            Return Wrap(Sibling(Node, False), Doc)
        End Get
    End Property
    Public ReadOnly Property Parent As INode Implements INode.Parent
        Get
            Return Wrap(Node.ParentNode, Doc)
        End Get
    End Property
    Public ReadOnly Property FirstChild As INode Implements INode.FirstChild
        Get
            Return Wrap(ElementChildren().FirstOrDefault(), Doc)
        End Get
    End Property
    Public ReadOnly Property LastChild As INode Implements INode.LastChild
        Get
            Return Wrap(ElementChildren().LastOrDefault(), Doc)
        End Get
    End Property
    Public ReadOnly Property ChildNodes As INodeList Implements INode.ChildNodes
        Get
            Return New DomElementList(ElementChildren(), Doc)
        End Get
    End Property
    Public ReadOnly Property Owner As IDocument Implements INode.Owner
        Get
            Return Doc
        End Get
    End Property
    Public ReadOnly Property LocalName As String Implements INode.LocalName
        Get
            Return Node.Name
        End Get
    End Property
    Public ReadOnly Property Type As NodeType Implements INode.Type
        Get
            Return NodeType.Element
        End Get
    End Property
    Public Property Value As String Implements INode.Value
    Public ReadOnly Property Attributes As IAttributeCollection Implements INode.Attributes
    Public ReadOnly Property AccessibleObject As IntPtr Implements INode.AccessibleObject

    Public Overrides Function Equals(ByVal obj As Object) As Boolean Implements INode.Equals
        Return TypeOf obj Is DomNode AndAlso CType(obj, DomNode).Node Is Node
    End Function
    Public Overrides Function GetHashCode() As Integer Implements INode.GetHashCode
        Return Node.GetHashCode()
    End Function

    ''' <summary>
    ''' AppendChild, InsertBefore, RemoveChild and ReplaceChild change nothing and only return one
    ''' of their arguments, where a real browser DOM moves or removes the node. The parsed tree
    ''' stays as it was.
    ''' </summary>
    Public Function AppendChild(ByVal child As INode) As INode Implements INode.AppendChild
        Return child
    End Function
    Public Function InsertBefore(ByVal newChild As INode, ByVal refChild As INode) As INode Implements INode.InsertBefore
        Return newChild
    End Function
    Public Function RemoveChild(ByVal child As INode) As INode Implements INode.RemoveChild
        Return child
    End Function
    Public Function ReplaceChild(ByVal newChild As INode, ByVal oldChild As INode) As INode Implements INode.ReplaceChild
        Return oldChild
    End Function
    ''' <summary>
    ''' Handlers are not stored and FireEvent does nothing, so none of the events below is ever
    ''' raised here. A real browser DOM runs attached handlers when their event fires.
    ''' </summary>
    Public Sub AttachEventHandler(ByVal eventName As String, ByVal handler As [Delegate]) Implements INode.AttachEventHandler
    End Sub
    Public Sub AttachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements INode.AttachEventHandler
    End Sub
    Public Sub DetachEventHandler(ByVal eventName As String, ByVal handler As [Delegate]) Implements INode.DetachEventHandler
    End Sub
    Public Sub DetachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements INode.DetachEventHandler
    End Sub
    Public Sub FireEvent(ByVal eventName As String) Implements INode.FireEvent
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

    ''' <summary>
    ''' The elements under this node with the tag name, in document order; "" for all.
    ''' </summary>
    Friend Function Descendants(ByVal tagName As String) As DomElementList
        Return New DomElementList(Node.Descendants().Where(Function(n) n.NodeType = HtmlNodeType.Element AndAlso (tagName = "" OrElse String.Equals(n.Name, tagName, StringComparison.OrdinalIgnoreCase))), Doc)
    End Function

    ''' <summary>
    ''' IE's outerHTML: upper-case tags, lower-case attribute names, values unquoted when simple.
    ''' </summary>
    Friend Shared Sub WriteHtml(ByVal node As HtmlNode, ByVal sb As StringBuilder)
        Select Case node.NodeType
            Case HtmlNodeType.Text, HtmlNodeType.Comment
                sb.Append(node.InnerHtml)
            Case HtmlNodeType.Element
                sb.Append("<").Append(node.Name.ToUpperInvariant())
                For Each a As HtmlAttribute In node.Attributes
                    sb.Append(" ").Append(a.Name.ToLowerInvariant()).Append("=")
                    sb.Append(If(Regex.IsMatch(a.Value, "^[\w.-]+$"), a.Value, """" & a.Value & """"))
                Next
                sb.Append(">")
                If HtmlNode.IsEmptyElement(node.Name) Then Return
                For Each child As HtmlNode In node.ChildNodes
                    WriteHtml(child, sb)
                Next
                sb.Append("</").Append(node.Name.ToUpperInvariant()).Append(">")
            Case Else
                For Each child As HtmlNode In node.ChildNodes
                    WriteHtml(child, sb)
                Next
        End Select
    End Sub

    ''' <summary>
    ''' The text as IE's innerText gives it: entities decoded, runs of white space as one space, a
    ''' line break for BR and after each block.
    ''' </summary>
    Friend Shared Function TextOf(ByVal node As HtmlNode) As String
        Dim sb As New StringBuilder
        WriteText(node, sb)
        Return String.Join(vbCrLf, sb.ToString().Split({vbLf}, StringSplitOptions.None).Select(Function(l) l.Trim()).Where(Function(l) l <> "")).Trim()
    End Function

    Private Shared Sub WriteText(ByVal node As HtmlNode, ByVal sb As StringBuilder)
        Select Case node.NodeType
            Case HtmlNodeType.Text
                sb.Append(Regex.Replace(HtmlEntity.DeEntitize(node.InnerHtml), "\s+", " "))
            Case HtmlNodeType.Element, HtmlNodeType.Document
                If node.Name = "br" Then sb.Append(vbLf)
                If node.Name = "script" OrElse node.Name = "style" OrElse node.Name = "title" Then Return
                For Each child As HtmlNode In node.ChildNodes
                    WriteText(child, sb)
                Next
                If Regex.IsMatch(node.Name, "^(p|div|tr|table|tbody|li|ul|h\d|form)$") Then sb.Append(vbLf)
        End Select
    End Sub
End Class

Public Class DomElement
    Inherits DomNode
    Implements IElement

    Public Overrides Function GetHashCode() As Integer Implements IElement.GetHashCode
        Return MyBase.GetHashCode()
    End Function

    Public Function GetAttribute(ByVal name As String) As String Implements IElement.GetAttribute
        If name.ToLowerInvariant() = "classname" Then name = "class"
        Dim value As String = HtmlEntity.DeEntitize(Node.GetAttributeValue(name, ""))
        Dim url As Uri = Nothing
        If (name.ToLowerInvariant() = "href" OrElse name.ToLowerInvariant() = "src") AndAlso value <> "" AndAlso Uri.TryCreate(New Uri(Doc.Url), value, url) Then Return url.AbsoluteUri
        Return value
    End Function
    Public Sub SetAttribute(ByVal name As String, ByVal value As String) Implements IElement.SetAttribute
        Node.SetAttributeValue(If(name.ToLowerInvariant() = "classname", "class", name), value)
    End Sub
    Public Function HasAttribute(ByVal name As String) As Boolean Implements IElement.HasAttribute
        Return Node.Attributes.Contains(If(name.ToLowerInvariant() = "classname", "class", name))
    End Function
    Public Function GetElementsByTagName(ByVal id As String) As IElementCollection Implements IElement.GetElementsByTagName
        Return Descendants(id)
    End Function
    Public ReadOnly Property All As IElementCollection Implements IElement.All
        Get
            Return Descendants("")
        End Get
    End Property
    Public ReadOnly Property Children As IElementCollection Implements IElement.Children
        Get
            Return New DomElementList(ElementChildren(), Doc)
        End Get
    End Property
    Public ReadOnly Property TagName As String Implements IElement.TagName
        Get
            Return Node.Name.ToUpperInvariant()
        End Get
    End Property
    ''' <summary>
    ''' The setter ignores its value, while a real browser replaces the element's content; the same
    ''' holds for the OuterText, InnerHTML and OuterHTML setters below.
    ''' </summary>
    Public Property InnerText As String Implements IElement.InnerText
        Get
            Return TextOf(Node)
        End Get
        Set(ByVal value As String)
        End Set
    End Property
    Public Property OuterText As String Implements IElement.OuterText
        Get
            Return InnerText
        End Get
        Set(ByVal value As String)
        End Set
    End Property
    Public Property InnerHTML As String Implements IElement.InnerHTML
        Get
            Dim sb As New StringBuilder
            For Each child As HtmlNode In Node.ChildNodes
                WriteHtml(child, sb)
            Next
            Return sb.ToString()
        End Get
        Set(ByVal value As String)
        End Set
    End Property
    Public Property OuterHTML As String Implements IElement.OuterHTML
        Get
            Dim sb As New StringBuilder
            WriteHtml(Node, sb)
            Return sb.ToString()
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' Like the INode overload, this appends nothing and only returns the child.
    ''' </summary>
    Public Function AppendChild(ByVal child As IElement) As IElement Implements IElement.AppendChild
        Return child
    End Function
    ''' <summary>
    ''' Blur, Focus and ScrollIntoView do nothing. The size, offset and scroll properties below stay
    ''' 0 or Nothing because no page is laid out, whereas a real browser reports them from layout.
    ''' </summary>
    Public Sub Blur() Implements IElement.Blur
    End Sub
    Public Sub Focus() Implements IElement.Focus
    End Sub
    Public Sub ScrollIntoView(ByVal alignWithTop As Boolean) Implements IElement.ScrollIntoView
    End Sub
    Public ReadOnly Property ClientHeight As Integer Implements IElement.ClientHeight
    Public ReadOnly Property ClientWidth As Integer Implements IElement.ClientWidth
    Public ReadOnly Property ContentStream As IO.Stream Implements IElement.ContentStream
    Public Property Disabled As Boolean Implements IElement.Disabled
    Public ReadOnly Property OffsetHeight As Integer Implements IElement.OffsetHeight
    Public ReadOnly Property OffsetLeft As Integer Implements IElement.OffsetLeft
    Public ReadOnly Property OffsetParent As IElement Implements IElement.OffsetParent
    Public ReadOnly Property OffsetTop As Integer Implements IElement.OffsetTop
    Public ReadOnly Property OffsetWidth As Integer Implements IElement.OffsetWidth
    Public ReadOnly Property ScrollHeight As Integer Implements IElement.ScrollHeight
    Public Property ScrollLeft As Integer Implements IElement.ScrollLeft
    Public Property ScrollTop As Integer Implements IElement.ScrollTop
    Public ReadOnly Property ScrollWidth As Integer Implements IElement.ScrollWidth
    Public Property Style As String Implements IElement.Style
    Public Property TabIndex As Integer Implements IElement.TabIndex
End Class

Public Class DomElementList
    Inherits ArrayList
    Implements IElementCollection

    Public Sub New(ByVal nodes As IEnumerable(Of HtmlNode), ByVal doc As DomDocument)
        For Each n As HtmlNode In nodes
            Add(DomNode.Wrap(n, doc))
        Next
    End Sub

    Public Property Element(ByVal index As Integer) As IElement Implements IElementCollection.Item
        Get
            Return CType(MyBase.Item(index), IElement)
        End Get
        Set(ByVal value As IElement)
        End Set
    End Property
    Public Property Node(ByVal index As Integer) As INode Implements INodeList.Item
        Get
            Return CType(MyBase.Item(index), INode)
        End Get
        Set(ByVal value As INode)
        End Set
    End Property
    Public Overrides Function GetHashCode() As Integer Implements IElementCollection.GetHashCode, INodeList.GetHashCode
        Return MyBase.GetHashCode()
    End Function
End Class

''' <summary>
''' The one document of a browser, kept for the browser's life: a load replaces its content, the first
''' Write after a load replaces the page and later ones add to it.
''' </summary>
Public Class DomDocument
    Inherits DomNode
    Implements IDocument

    Public Overrides Function GetHashCode() As Integer Implements IDocument.GetHashCode
        Return MyBase.GetHashCode()
    End Function

    Private m_Written As String
    Friend Window As IWindow

    Public Sub New()
        Doc = Me
        Load("about:blank", Nothing)
    End Sub

    Friend Sub Load(ByVal url As String, ByVal html As String)
        m_Url = url
        m_Written = ""
        Parse(If(html, "<HTML><HEAD></HEAD><BODY></BODY></HTML>"))
    End Sub

    Private Sub Parse(ByVal html As String)
        Dim hd As New HtmlDocument
        hd.LoadHtml(html)
        For Each table As HtmlNode In hd.DocumentNode.Descendants("table").ToList()
            If table.ChildNodes.Any(Function(n) n.Name = "tr") Then
                Dim tbody As HtmlNode = hd.CreateElement("tbody")
                For Each tr As HtmlNode In table.ChildNodes.Where(Function(n) n.Name = "tr").ToList()
                    tr.Remove()
                    tbody.AppendChild(tr)
                Next
                table.AppendChild(tbody)
            End If
        Next
        For Each space As HtmlNode In hd.DocumentNode.Descendants("#text").Where(Function(n) Regex.IsMatch(n.ParentNode.Name, "^(table|tbody|thead|tr)$") AndAlso n.InnerHtml.Trim() = "").ToList()
            space.Remove()
        Next
        Node = hd.DocumentNode
    End Sub

    Public Sub Write(ByVal text As String) Implements IDocument.Write
        m_Written &= text
        Parse(m_Written)
    End Sub

    Private m_Url As String
    Public ReadOnly Property Url As String Implements IDocument.Url
        Get
            Return m_Url
        End Get
    End Property

    Public ReadOnly Property DocumentElement As IElement Implements IDocument.DocumentElement
        Get
            Return Wrap(Node.ChildNodes.FirstOrDefault(Function(n) n.NodeType = HtmlNodeType.Element), Me)
        End Get
    End Property
    Public ReadOnly Property Body As IElement Implements IDocument.Body
        Get
            Return Wrap(Node.Descendants("body").FirstOrDefault(), Me)
        End Get
    End Property
    Public Property Title As String Implements IDocument.Title
        Get
            Dim t As HtmlNode = Node.Descendants("title").FirstOrDefault()
            Return If(t Is Nothing, "", Regex.Replace(HtmlEntity.DeEntitize(t.InnerText), "\s+", " ").Trim())
        End Get
        Set(ByVal value As String)
        End Set
    End Property
    Public Function GetElementsByTagName(ByVal id As String) As IElementCollection Implements IDocument.GetElementsByTagName
        Return Descendants(id)
    End Function
    Public Function GetElementById(ByVal id As String) As IElement Implements IDocument.GetElementById
        Return Wrap(Node.Descendants().FirstOrDefault(Function(n) n.Id = id), Me)
    End Function
    Public ReadOnly Property Links As IElementCollection Implements IDocument.Links
        Get
            Return New DomElementList(Node.Descendants("a").Where(Function(n) n.Attributes.Contains("href")), Me)
        End Get
    End Property
    Public ReadOnly Property Images As IElementCollection Implements IDocument.Images
        Get
            Return Descendants("img")
        End Get
    End Property
    Public ReadOnly Property Forms As IElementCollection Implements IDocument.Forms
        Get
            Return Descendants("form")
        End Get
    End Property
    Public ReadOnly Property Anchors As IElementCollection Implements IDocument.Anchors
        Get
            Return New DomElementList(Node.Descendants("a").Where(Function(n) n.Attributes.Contains("name")), Me)
        End Get
    End Property
    Public ReadOnly Property Applets As IElementCollection Implements IDocument.Applets
        Get
            Return Descendants("applet")
        End Get
    End Property
    Public ReadOnly Property Domain As String Implements IDocument.Domain
        Get
            Return New Uri(Url).Host
        End Get
    End Property
    Private ReadOnly Property IDocument_Window As IWindow Implements IDocument.Window
        Get
            Return Window
        End Get
    End Property

    ''' <summary>
    ''' No attribute object is made and this gives Nothing, where a real document returns a new
    ''' attribute.
    ''' </summary>
    Public Function CreateAttribute(ByVal name As String) As IAttribute Implements IDocument.CreateAttribute
        Return Nothing
    End Function
    Public Function CreateElement(ByVal tagName As String) As IElement Implements IDocument.CreateElement
        Return Wrap(HtmlNode.CreateNode("<" & tagName & "></" & tagName & ">"), Me)
    End Function
    ''' <summary>
    ''' Nothing is hit-tested, so this gives Nothing for any point, unlike a real browser, which
    ''' returns the element under it.
    ''' </summary>
    Public Function GetElement(ByVal x As Integer, ByVal y As Integer) As IElement Implements IDocument.GetElement
        Return Nothing
    End Function
    ''' <summary>
    ''' No script engine runs: the script is ignored and the result is always empty.
    ''' </summary>
    Public Function InvokeScript(ByVal script As String) As String Implements IDocument.InvokeScript
        Return ""
    End Function
    Public ReadOnly Property Active As IElement Implements IDocument.Active
    Public Property ActiveLinkColor As String = "" Implements IDocument.ActiveLinkColor
    Public Property BackColor As String = "" Implements IDocument.BackColor
    Public Property Background As String = "" Implements IDocument.Background
    Public Property Charset As String = "utf-8" Implements IDocument.Charset
    Public Property Cookie As String = "" Implements IDocument.Cookie
    Public ReadOnly Property DocType As IDocumentType Implements IDocument.DocType
    Public Property ForeColor As String = "" Implements IDocument.ForeColor
    Public ReadOnly Property Implementation As IDOMImplementation Implements IDocument.Implementation
    Public Property LinkColor As String = "" Implements IDocument.LinkColor
    Public ReadOnly Property Stylesheets As IStylesheetList Implements IDocument.Stylesheets
    Public Property VisitedLinkColor As String = "" Implements IDocument.VisitedLinkColor
    ''' <summary>
    ''' LoadStopped is never raised here.
    ''' </summary>
    Public Event LoadStopped As EventHandler Implements IDocument.LoadStopped
End Class

''' <summary>
''' The browser's window: its document is the browser's one document, so Document.Focused holds.
''' </summary>
Public Class DomWindow
    Implements IWindow

    Private ReadOnly m_Document As IDocument

    Public Sub New(ByVal document As IDocument)
        m_Document = document
    End Sub

    Public ReadOnly Property Document As IDocument Implements IWindow.Document
        Get
            Return m_Document
        End Get
    End Property
    Public ReadOnly Property Parent As IWindow Implements IWindow.Parent
        Get
            Return Me
        End Get
    End Property
    Public ReadOnly Property Top As IWindow Implements IWindow.Top
        Get
            Return Me
        End Get
    End Property
    Public Overrides Function Equals(ByVal obj As Object) As Boolean Implements IWindow.Equals
        Return obj Is Me
    End Function
    Public Overrides Function GetHashCode() As Integer Implements IWindow.GetHashCode
        Return MyBase.GetHashCode()
    End Function
    Public Sub AttachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements IWindow.AttachEventHandler
    End Sub
    Public Sub DetachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements IWindow.DetachEventHandler
    End Sub
    ''' <summary>
    ''' Focus, Open and ScrollTo do nothing; Open loads no page, unlike a real window. Frames and
    ''' History stay Nothing.
    ''' </summary>
    Public Sub Focus() Implements IWindow.Focus
    End Sub
    Public Sub Open(ByVal url As String) Implements IWindow.Open
    End Sub
    Public Sub ScrollTo(ByVal x As Integer, ByVal y As Integer) Implements IWindow.ScrollTo
    End Sub
    Public ReadOnly Property Frames As IWindowCollection Implements IWindow.Frames
    Public ReadOnly Property History As IHistory Implements IWindow.History
    Public Property Name As String = "" Implements IWindow.Name
    Public ReadOnly Property StatusText As String = "" Implements IWindow.StatusText
    Public Event [Error] As EventHandler Implements IWindow.Error
    Public Event Load As EventHandler Implements IWindow.Load
    Public Event OnBlur As EventHandler Implements IWindow.OnBlur
    Public Event OnFocus As EventHandler Implements IWindow.OnFocus
    Public Event Scroll As EventHandler Implements IWindow.Scroll
    Public Event Unload As EventHandler Implements IWindow.Unload
End Class
