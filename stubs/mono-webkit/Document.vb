' Stand-in web engine (stubs/), part 2: the loaded page as Mono's HtmlDocument and HtmlElement read it.
' It keeps the page's text and finds in it what the program asks for: the title, the document type,
' the body (the active element) with its text and HTML, the character set and the images. Members
' that nothing calls stay empty.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions

Namespace Mono.WebKit

    Friend Class Document
        Inherits Node
        Implements IDocument

        Private ReadOnly text As String
        Private ReadOnly imageList As New ElementList()
        Private ReadOnly bodyElement As Element
        Private ReadOnly typeOfDocument As DocumentType
        Friend ReadOnly Size As Integer

        Friend Sub New(ByVal url As String, ByVal text As String, ByVal charset As String)
            Me.Url = url
            Me.text = text
            Me.Charset = charset
            Size = text.Length
            Dim title As Match = Regex.Match(text, "<title[^>]*>(.*?)</title\s*>", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
            If title.Success Then Me.Title = WebUtility.HtmlDecode(title.Groups(1).Value).Trim()
            Dim body As Match = Regex.Match(text, "<body\b[^>]*>.*?(</body\s*>|$)", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
            ' A page with no body tag gets its whole text, head included, as its body here,
            ' whereas a real engine's parser always builds a body element that holds only the
            ' page's content.
            bodyElement = New Element(Me, "BODY", If(body.Success, body.Value, text))
            For Each img As Match In Regex.Matches(text, "<img\b[^>]*>", RegexOptions.IgnoreCase)
                imageList.Add(New Element(Me, "IMG", img.Value))
            Next
            Dim doctype As Match = Regex.Match(text, "<!DOCTYPE\s+(\w+)", RegexOptions.IgnoreCase)
            If doctype.Success Then typeOfDocument = New DocumentType(Me, doctype.Groups(1).Value)
        End Sub

        ''' <summary>
        ''' Reads a file: URL or fetches an http or https address. What can't be read or fetched
        ''' gives a page with no text and so no title.
        ''' </summary>
        Friend Shared Function Read(ByVal url As String) As Document
            Try
                Dim address As New Uri(url)
                If address.IsFile Then
                    Return Decode(url, File.ReadAllBytes(FindFile(address.LocalPath)), Nothing)
                ElseIf address.Scheme = "http" OrElse address.Scheme = "https" Then
                    Dim request As HttpWebRequest = CType(WebRequest.Create(address), HttpWebRequest)
                    request.Timeout = 20000
                    Using response As WebResponse = request.GetResponse(), data As New MemoryStream()
                        response.GetResponseStream().CopyTo(data)
                        Return Decode(response.ResponseUri.AbsoluteUri, data.ToArray(), response.ContentType)
                    End Using
                End If
            Catch ex As System.Exception
            End Try
            Return New Document(url, "", "utf-8")
        End Function

        ''' <summary>
        ''' Paths come from Windows code, where file names ignore letter case: a name that is not
        ''' found as written is looked up in its folder with case ignored.
        ''' </summary>
        Private Shared Function FindFile(ByVal path As String) As String
            Dim folder As String = System.IO.Path.GetDirectoryName(path)
            If File.Exists(path) OrElse Not Directory.Exists(folder) Then Return path
            For Each name As String In Directory.GetFiles(folder)
                If String.Equals(System.IO.Path.GetFileName(name), System.IO.Path.GetFileName(path), StringComparison.OrdinalIgnoreCase) Then Return name
            Next
            Return path
        End Function

        ''' <summary>
        ''' Decodes the page by its byte order mark, else by the charset that the server or the
        ''' page's own meta tag names, else as UTF-8.
        ''' </summary>
        Private Shared Function Decode(ByVal url As String, ByVal bytes As Byte(), ByVal contentType As String) As Document
            Dim named As Match = Regex.Match(If(contentType, "") & " " & Encoding.ASCII.GetString(bytes), "charset\s*=\s*[""']?([\w.:-]+)", RegexOptions.IgnoreCase)
            Dim chosen As Encoding = New UTF8Encoding(False)
            Try
                If named.Success Then chosen = Encoding.GetEncoding(named.Groups(1).Value)
            Catch ex As ArgumentException
            End Try
            Using reader As New StreamReader(New MemoryStream(bytes), chosen, True)
                Dim text As String = reader.ReadToEnd()
                Return New Document(url, text, reader.CurrentEncoding.WebName)
            End Using
        End Function

        ''' <summary>
        ''' The text of a piece of HTML without its markup, scripts and styles.
        ''' </summary>
        Friend Shared Function PlainText(ByVal html As String) As String
            Dim t As String = Regex.Replace(html, "<(script|style)\b.*?</\1\s*>", " ", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
            t = WebUtility.HtmlDecode(Regex.Replace(t, "<[^>]*>", " "))
            Return Regex.Replace(t, "\s+", " ").Trim()
        End Function

        Public ReadOnly Property Url As String Implements IDocument.Url
        Public Property Title As String Implements IDocument.Title
        Public Property Charset As String Implements IDocument.Charset

        ''' <summary>
        ''' Active always gives the body, whatever has the focus; in a real DOM the active element
        ''' is the focused one, and it falls back to the body only when nothing is focused.
        ''' </summary>
        Public ReadOnly Property Active As IElement Implements IDocument.Active
            Get
                Return bodyElement
            End Get
        End Property

        Public ReadOnly Property Body As IElement Implements IDocument.Body
            Get
                Return bodyElement
            End Get
        End Property

        Public ReadOnly Property Images As IElementCollection Implements IDocument.Images
            Get
                Return imageList
            End Get
        End Property

        Public ReadOnly Property DocType As IDocumentType Implements IDocument.DocType
            Get
                Return typeOfDocument
            End Get
        End Property

        Public Overrides ReadOnly Property Owner As IDocument
            Get
                Return Me
            End Get
        End Property

        ''' <summary>
        ''' CreateAttribute, CreateElement, GetElement, GetElementById and GetElementsByTagName all
        ''' give Nothing here, even when the page holds a matching element, while a real DOM creates
        ''' the node or finds the element at that point, with that id or with that tag.
        ''' </summary>
        Public Function CreateAttribute(ByVal name As String) As IAttribute Implements IDocument.CreateAttribute
            Return Nothing
        End Function
        Public Function CreateElement(ByVal tagName As String) As IElement Implements IDocument.CreateElement
            Return Nothing
        End Function
        Public Function GetElement(ByVal x As Integer, ByVal y As Integer) As IElement Implements IDocument.GetElement
            Return Nothing
        End Function
        Public Function GetElementById(ByVal id As String) As IElement Implements IDocument.GetElementById
            Return Nothing
        End Function
        Public Function GetElementsByTagName(ByVal id As String) As IElementCollection Implements IDocument.GetElementsByTagName
            Return Nothing
        End Function
        Private Function DocumentHashCode() As Integer Implements IDocument.GetHashCode
            Return GetHashCode()
        End Function
        ''' <summary>
        ''' InvokeScript runs nothing and gives Nothing, and Write drops its text, where a real
        ''' engine runs the script and writes the text into the page.
        ''' </summary>
        Public Function InvokeScript(ByVal script As String) As String Implements IDocument.InvokeScript
            Return Nothing
        End Function
        Public Sub Write(ByVal text As String) Implements IDocument.Write
        End Sub
        ''' <summary>
        ''' These properties are never filled from the page: Anchors, Forms, Links, Applets and
        ''' Stylesheets stay Nothing rather than listing the page's elements, and Domain,
        ''' DocumentElement and Window stay Nothing too.
        ''' </summary>
        Public Property ActiveLinkColor As String Implements IDocument.ActiveLinkColor
        Public ReadOnly Property Anchors As IElementCollection Implements IDocument.Anchors
        Public ReadOnly Property Applets As IElementCollection Implements IDocument.Applets
        Public Property BackColor As String Implements IDocument.BackColor
        Public Property Background As String Implements IDocument.Background
        Public Property Cookie As String Implements IDocument.Cookie
        Public ReadOnly Property DocumentElement As IElement Implements IDocument.DocumentElement
        Public ReadOnly Property Domain As String Implements IDocument.Domain
        Public Property ForeColor As String Implements IDocument.ForeColor
        Public ReadOnly Property Forms As IElementCollection Implements IDocument.Forms
        Public ReadOnly Property Implementation As IDOMImplementation Implements IDocument.Implementation
        Public Property LinkColor As String Implements IDocument.LinkColor
        Public ReadOnly Property Links As IElementCollection Implements IDocument.Links
        Public ReadOnly Property Stylesheets As IStylesheetList Implements IDocument.Stylesheets
        Public Property VisitedLinkColor As String Implements IDocument.VisitedLinkColor
        Public ReadOnly Property Window As IWindow Implements IDocument.Window
        Public Event LoadStopped As EventHandler Implements IDocument.LoadStopped
    End Class

    ''' <summary>
    ''' An element of the page, kept as its HTML.
    ''' </summary>
    Friend Class Element
        Inherits Node
        Implements IElement

        Private ReadOnly document As Document

        Friend Sub New(ByVal document As Document, ByVal tagName As String, ByVal html As String)
            Me.document = document
            Me.TagName = tagName
            OuterHTML = html
            InnerHTML = Regex.Replace(html, "^<[^>]*>|</[^>]*>$", "")
            InnerText = Mono.WebKit.Document.PlainText(html)
            OuterText = InnerText
        End Sub

        Public Overrides ReadOnly Property Owner As IDocument
            Get
                Return document
            End Get
        End Property

        Public ReadOnly Property TagName As String Implements IElement.TagName
        Public Property OuterHTML As String Implements IElement.OuterHTML
        Public Property InnerHTML As String Implements IElement.InnerHTML
        Public Property InnerText As String Implements IElement.InnerText
        Public Property OuterText As String Implements IElement.OuterText

        Public Overloads Function AppendChild(ByVal child As IElement) As IElement Implements IElement.AppendChild
            Return Nothing
        End Function
        Public Sub Blur() Implements IElement.Blur
        End Sub
        Public Sub Focus() Implements IElement.Focus
        End Sub
        ''' <summary>
        ''' GetAttribute gives Nothing and HasAttribute False even where OuterHTML holds the
        ''' attribute, as an IMG's src does, and SetAttribute changes nothing; a real DOM reads and
        ''' sets the element's attributes.
        ''' </summary>
        Public Function GetAttribute(ByVal name As String) As String Implements IElement.GetAttribute
            Return Nothing
        End Function
        Public Function GetElementsByTagName(ByVal id As String) As IElementCollection Implements IElement.GetElementsByTagName
            Return Nothing
        End Function
        Private Function ElementHashCode() As Integer Implements IElement.GetHashCode
            Return GetHashCode()
        End Function
        Public Function HasAttribute(ByVal name As String) As Boolean Implements IElement.HasAttribute
            Return False
        End Function
        Public Sub ScrollIntoView(ByVal alignWithTop As Boolean) Implements IElement.ScrollIntoView
        End Sub
        Public Sub SetAttribute(ByVal name As String, ByVal value As String) Implements IElement.SetAttribute
        End Sub
        ''' <summary>
        ''' Children and All stay Nothing, and the client, offset and scroll sizes stay 0, because
        ''' nothing is laid out here; a real engine gives collections and measured sizes.
        ''' </summary>
        Public ReadOnly Property All As IElementCollection Implements IElement.All
        Public ReadOnly Property Children As IElementCollection Implements IElement.Children
        Public ReadOnly Property ClientHeight As Integer Implements IElement.ClientHeight
        Public ReadOnly Property ClientWidth As Integer Implements IElement.ClientWidth
        Public ReadOnly Property ContentStream As Stream Implements IElement.ContentStream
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

    Friend Class DocumentType
        Inherits Node
        Implements IDocumentType

        Private ReadOnly document As Document

        Friend Sub New(ByVal document As Document, ByVal name As String)
            Me.document = document
            Me.Name = name
        End Sub

        Public Overrides ReadOnly Property Owner As IDocument
            Get
                Return document
            End Get
        End Property

        Public ReadOnly Property Name As String Implements IDocumentType.Name
        Public ReadOnly Property Entities As INamedNodeMap Implements IDocumentType.Entities
        Public ReadOnly Property InternalSubset As String Implements IDocumentType.InternalSubset
        Public ReadOnly Property Notations As INamedNodeMap Implements IDocumentType.Notations
        ''' <summary>
        ''' PublicId and SystemId stay Nothing, where a real DocumentType gives the ids written in
        ''' the doctype, or empty strings when there are none.
        ''' </summary>
        Public ReadOnly Property PublicId As String Implements IDocumentType.PublicId
        Public ReadOnly Property SystemId As String Implements IDocumentType.SystemId
    End Class

    Friend Class ElementList
        Inherits ArrayList
        Implements IElementCollection

        Private Property NodeItem(ByVal index As Integer) As INode Implements INodeList.Item
            Get
                Return CType(MyBase.Item(index), INode)
            End Get
            Set(ByVal value As INode)
                MyBase.Item(index) = value
            End Set
        End Property

        Private Property ElementItem(ByVal index As Integer) As IElement Implements IElementCollection.Item
            Get
                Return CType(MyBase.Item(index), IElement)
            End Get
            Set(ByVal value As IElement)
                MyBase.Item(index) = value
            End Set
        End Property

        Private Function ListHashCode() As Integer Implements INodeList.GetHashCode, IElementCollection.GetHashCode
            Return GetHashCode()
        End Function
    End Class

    ''' <summary>
    ''' The node members that every part of the page has; nothing in the program calls them.
    ''' </summary>
    Friend MustInherit Class Node
        Implements INode

        Public MustOverride ReadOnly Property Owner As IDocument Implements INode.Owner

        Public Function AppendChild(ByVal child As INode) As INode Implements INode.AppendChild
            Return Nothing
        End Function
        ''' <summary>
        ''' Handlers given to AttachEventHandler are dropped and FireEvent calls nothing, so Click
        ''' and the other node events are never raised here, unlike in a real DOM.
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
            Return MyBase.Equals(obj)
        End Function
        Public Sub FireEvent(ByVal eventName As String) Implements INode.FireEvent
        End Sub
        Public Overrides Function GetHashCode() As Integer Implements INode.GetHashCode
            Return MyBase.GetHashCode()
        End Function
        Public Function InsertBefore(ByVal newChild As INode, ByVal refChild As INode) As INode Implements INode.InsertBefore
            Return Nothing
        End Function
        Public Function RemoveChild(ByVal child As INode) As INode Implements INode.RemoveChild
            Return Nothing
        End Function
        Public Function ReplaceChild(ByVal newChild As INode, ByVal oldChild As INode) As INode Implements INode.ReplaceChild
            Return Nothing
        End Function
        Public ReadOnly Property AccessibleObject As IntPtr Implements INode.AccessibleObject
        Public ReadOnly Property Attributes As IAttributeCollection Implements INode.Attributes
        Public ReadOnly Property ChildNodes As INodeList Implements INode.ChildNodes
        Public ReadOnly Property FirstChild As INode Implements INode.FirstChild
        Public ReadOnly Property LastChild As INode Implements INode.LastChild
        Public ReadOnly Property LocalName As String Implements INode.LocalName
        Public ReadOnly Property [Next] As INode Implements INode.Next
        Public ReadOnly Property Parent As INode Implements INode.Parent
        Public ReadOnly Property Previous As INode Implements INode.Previous
        Public ReadOnly Property Type As NodeType Implements INode.Type
        Public Property Value As String Implements INode.Value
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
    End Class

End Namespace
