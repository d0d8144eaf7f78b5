' Stand-in for System.Windows.Forms.WebBrowser, HtmlDocument, HtmlElement and HtmlElementCollection.
' Mono's WebBrowser has no engine on this machine and never loads a page, so this plain stand-in
' (declared under the framework's namespace, so it takes the place of the framework's types for this
' program) loads a local file or an http(s) address, shows the page's text in a read-only box and
' completes the load. An address it cannot reach gives a page saying so. It runs no scripts.
Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions
Imports System.Threading

Namespace Global.System.Windows.Forms

    Public Class WebBrowser
        Inherits Control

        Private ReadOnly txtPage As New TextBox()
        Private myDocument As HtmlDocument
        Private myUrl As Uri
        Private myReadyState As WebBrowserReadyState = WebBrowserReadyState.Uninitialized
        Private myIsBusy As Boolean
        ' Each Navigate or Stop starts a new number; a load that finishes under an older number is dropped.
        Private myLoadNumber As Integer
        Private myPrintText As String

        Public Sub New()
            txtPage.Multiline = True
            txtPage.ReadOnly = True
            txtPage.ScrollBars = ScrollBars.Both
            txtPage.Dock = DockStyle.Fill
            Controls.Add(txtPage)
        End Sub

        ''' <summary>
        ''' Stored but read nowhere. No script runs here, so there are no script errors to suppress.
        ''' </summary>
        Public Property ScriptErrorsSuppressed As Boolean

        Public ReadOnly Property IsBusy As Boolean
            Get
                Return myIsBusy
            End Get
        End Property

        Public ReadOnly Property ReadyState As WebBrowserReadyState
            Get
                Return myReadyState
            End Get
        End Property

        Public ReadOnly Property Url As Uri
            Get
                Return myUrl
            End Get
        End Property

        Public ReadOnly Property Document As HtmlDocument
            Get
                Return myDocument
            End Get
        End Property

        ''' <summary>
        ''' Starts loading the address and returns at once, as a browser does. The page is read on a
        ''' worker thread and completes on this thread's message loop (at once when there is none).
        ''' </summary>
        Public Sub Navigate(ByVal urlString As String)
            If String.IsNullOrEmpty(urlString) Then urlString = "about:blank"
            myLoadNumber += 1
            Dim loadNumber As Integer = myLoadNumber
            Dim pageUrl As Uri = Nothing
            Uri.TryCreate(urlString, UriKind.Absolute, pageUrl)
            myUrl = pageUrl
            myIsBusy = True
            myReadyState = WebBrowserReadyState.Loading
            Dim context As SynchronizationContext = SynchronizationContext.Current
            If context Is Nothing Then
                LoadPage(urlString, pageUrl, loadNumber, Nothing)
            Else
                ThreadPool.QueueUserWorkItem(Sub(state) LoadPage(urlString, pageUrl, loadNumber, context))
            End If
        End Sub

        ''' <summary>
        ''' Drops the load under way; the page says the navigation was canceled.
        ''' </summary>
        Public Sub [Stop]()
            If myIsBusy Then
                myLoadNumber += 1
                ShowPage(myLoadNumber, myUrl, MessagePage("Navigation to the webpage was canceled", If(myUrl Is Nothing, "", myUrl.ToString), ""))
            End If
        End Sub

        ''' <summary>
        ''' Prints the plain text now in the text box, in the control's font, through a
        ''' PrintDocument sent to the default printer. The framework's WebBrowser.Print prints the
        ''' rendered page through the browser instead.
        ''' </summary>
        Public Sub Print()
            PrintPage(False)
        End Sub

        ''' <summary>
        ''' Shows the Windows Forms PrintDialog and prints the same plain text only when it returns
        ''' OK. The framework's ShowPrintDialog opens the browser's own print dialog instead.
        ''' </summary>
        Public Sub ShowPrintDialog()
            PrintPage(True)
        End Sub

        Private Sub LoadPage(ByVal urlString As String, ByVal pageUrl As Uri, ByVal loadNumber As Integer, ByVal context As SynchronizationContext)
            Dim html As String
            Try
                If urlString.StartsWith("about:", StringComparison.OrdinalIgnoreCase) Then
                    html = ""
                ElseIf pageUrl IsNot Nothing AndAlso (pageUrl.Scheme = Uri.UriSchemeHttp OrElse pageUrl.Scheme = Uri.UriSchemeHttps) Then
                    Dim response As WebResponse
                    Try
                        response = WebRequest.Create(pageUrl).GetResponse()
                    Catch ex As WebException When ex.Response IsNot Nothing
                        ' The server answered with an error status: its own page is shown.
                        response = ex.Response
                    End Try
                    Using reader As New StreamReader(response.GetResponseStream())
                        pageUrl = response.ResponseUri
                        html = reader.ReadToEnd()
                    End Using
                    response.Close()
                ElseIf pageUrl IsNot Nothing AndAlso pageUrl.IsFile Then
                    html = File.ReadAllText(pageUrl.LocalPath)
                Else
                    html = File.ReadAllText(urlString)
                End If
            Catch ex As Exception
                html = MessagePage("This page can't be displayed", urlString, ex.Message)
            End Try
            If context Is Nothing Then
                ShowPage(loadNumber, pageUrl, html)
            Else
                context.Post(Sub(state) ShowPage(loadNumber, pageUrl, html), Nothing)
            End If
        End Sub

        Private Sub ShowPage(ByVal loadNumber As Integer, ByVal pageUrl As Uri, ByVal html As String)
            If loadNumber <> myLoadNumber OrElse IsDisposed Then Exit Sub
            myUrl = pageUrl
            myDocument = New HtmlDocument(Me, pageUrl, html)
            txtPage.Text = myDocument.Body.InnerText.Replace(vbLf, vbCrLf)
            myIsBusy = False
            ' Completing a load only sets this state and the text. Unlike the framework's
            ' WebBrowser, no DocumentCompleted or Navigated event is raised, so callers must poll
            ' ReadyState or IsBusy to learn that a page is loaded.
            myReadyState = WebBrowserReadyState.Complete
        End Sub

        Private Shared Function MessagePage(ByVal title As String, ByVal address As String, ByVal reason As String) As String
            Return "<html><head><title>" & WebUtility.HtmlEncode(title) & "</title></head><body><h1>" & WebUtility.HtmlEncode(title) &
                "</h1><p>" & WebUtility.HtmlEncode(address) & "</p><p>" & WebUtility.HtmlEncode(reason) & "</p></body></html>"
        End Function

        Private Sub PrintPage(ByVal withDialog As Boolean)
            Using doc As New Drawing.Printing.PrintDocument()
                Try
                    If withDialog Then
                        Using dlg As New Global.System.Windows.Forms.PrintDialog()
                            dlg.Document = doc
                            If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
                        End Using
                    End If
                    myPrintText = txtPage.Text
                    AddHandler doc.PrintPage, AddressOf PrintOnePage
                    doc.Print()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Print")
                End Try
            End Using
        End Sub

        Private Sub PrintOnePage(ByVal sender As Object, ByVal e As Drawing.Printing.PrintPageEventArgs)
            Dim charsFitted, linesFilled As Integer
            e.Graphics.MeasureString(myPrintText, Font, e.MarginBounds.Size, StringFormat.GenericTypographic, charsFitted, linesFilled)
            e.Graphics.DrawString(myPrintText.Substring(0, charsFitted), Font, Brushes.Black, e.MarginBounds, StringFormat.GenericTypographic)
            myPrintText = myPrintText.Substring(charsFitted)
            e.HasMorePages = myPrintText <> ""
        End Sub
    End Class

    ''' <summary>
    ''' The page as a tree of elements, parsed leniently from the page's HTML.
    ''' </summary>
    Public Class HtmlDocument
        Friend ReadOnly Browser As WebBrowser
        Friend ReadOnly Url As Uri
        Friend ReadOnly Source As String
        Private ReadOnly myRoot As HtmlElement
        Private ReadOnly myElements As New List(Of HtmlElement)

        Private Shared ReadOnly TagPattern As New Regex("\G(?:<!--[\s\S]*?(?:-->|$)|<[!?][^>]*>|</([A-Za-z][^\s/>]*)[^>]*>|<([A-Za-z][^\s/>]*)((?:[^>""']|""[^""]*""|'[^']*')*?)(/?)>)")
        Private Shared ReadOnly AttributePattern As New Regex("([^\s=/>""']+)(?:\s*=\s*(?:""([^""]*)""|'([^']*)'|([^\s>]+)))?")
        Private Shared ReadOnly VoidTags As String() = {"area", "base", "br", "col", "embed", "hr", "img", "input", "link", "meta", "param", "source", "track", "wbr"}
        Private Shared ReadOnly RawTags As String() = {"script", "style", "textarea", "title", "xmp"}
        Private Shared ReadOnly ClosesP As String() = {"p", "div", "table", "ul", "ol", "dl", "h1", "h2", "h3", "h4", "h5", "h6", "form", "pre", "blockquote", "hr"}

        Friend Sub New(ByVal browser As WebBrowser, ByVal url As Uri, ByVal html As String)
            Me.Browser = browser
            Me.Url = url
            Source = html
            myRoot = New HtmlElement(Me, "#document", Nothing)
            Parse()
        End Sub

        Public ReadOnly Property All As HtmlElementCollection
            Get
                Return New HtmlElementCollection(myElements)
            End Get
        End Property

        ''' <summary>
        ''' The body element; a page without one gives the whole document.
        ''' </summary>
        Public ReadOnly Property Body As HtmlElement
            Get
                For Each el As HtmlElement In myElements
                    If el.TagName = "body" Then Return el
                Next
                Return myRoot
            End Get
        End Property

        Public ReadOnly Property Forms As HtmlElementCollection
            Get
                Return GetElementsByTagName("form")
            End Get
        End Property

        Public ReadOnly Property Links As HtmlElementCollection
            Get
                Return New HtmlElementCollection(myElements.Where(Function(el) (el.TagName = "a" OrElse el.TagName = "area") AndAlso el.Attributes.ContainsKey("href")))
            End Get
        End Property

        Public Function GetElementById(ByVal id As String) As HtmlElement
            Return myElements.FirstOrDefault(Function(el) String.Equals(el.RawAttribute("id"), id, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Function GetElementsByTagName(ByVal tagName As String) As HtmlElementCollection
            Return New HtmlElementCollection(myElements.Where(Function(el) String.Equals(el.TagName, tagName, StringComparison.OrdinalIgnoreCase)))
        End Function

        Private Sub Parse()
            Dim open As New List(Of HtmlElement) From {myRoot}
            Dim pos As Integer = 0
            Dim n As Integer = Source.Length
            Do While pos < n
                Dim lt As Integer = Source.IndexOf("<"c, pos)
                If lt < 0 Then lt = n
                If lt > pos Then open(open.Count - 1).Nodes.Add(WebUtility.HtmlDecode(Source.Substring(pos, lt - pos)))
                If lt >= n Then Exit Do
                Dim m As Match = TagPattern.Match(Source, lt)
                If Not m.Success Then
                    open(open.Count - 1).Nodes.Add("<")
                    pos = lt + 1
                    Continue Do
                End If
                pos = lt + m.Length
                If m.Groups(1).Success Then
                    ' End tag: closes the nearest open element of that name and any left open inside it.
                    Dim tag As String = m.Groups(1).Value.ToLowerInvariant()
                    For i As Integer = open.Count - 1 To 1 Step -1
                        If open(i).TagName = tag Then
                            CloseOpen(open, i, lt)
                            Exit For
                        End If
                    Next
                ElseIf m.Groups(2).Success Then
                    Dim tag As String = m.Groups(2).Value.ToLowerInvariant()
                    CloseImplied(open, tag, lt)
                    Dim el As New HtmlElement(Me, tag, open(open.Count - 1))
                    For Each a As Match In AttributePattern.Matches(m.Groups(3).Value)
                        Dim name As String = a.Groups(1).Value.ToLowerInvariant()
                        If Not el.Attributes.ContainsKey(name) Then
                            el.Attributes(name) = WebUtility.HtmlDecode(a.Groups(2).Value & a.Groups(3).Value & a.Groups(4).Value)
                        End If
                    Next
                    open(open.Count - 1).Nodes.Add(el)
                    myElements.Add(el)
                    el.InnerStart = pos
                    el.InnerEnd = pos
                    If RawTags.Contains(tag) Then
                        Dim closing As Integer = Source.IndexOf("</" & tag, pos, StringComparison.OrdinalIgnoreCase)
                        If closing < 0 Then closing = n
                        el.InnerEnd = closing
                        If tag = "textarea" OrElse tag = "title" OrElse tag = "xmp" Then
                            el.Nodes.Add(WebUtility.HtmlDecode(Source.Substring(pos, closing - pos)))
                        End If
                        Dim gt As Integer = Source.IndexOf(">"c, closing)
                        pos = If(gt < 0, n, gt + 1)
                    ElseIf Not VoidTags.Contains(tag) AndAlso m.Groups(4).Value = "" Then
                        open.Add(el)
                    End If
                End If
            Loop
            CloseOpen(open, 1, n)
            myRoot.InnerStart = 0
            myRoot.InnerEnd = n
        End Sub

        Private Shared Sub CloseOpen(ByVal open As List(Of HtmlElement), ByVal index As Integer, ByVal innerEnd As Integer)
            For i As Integer = open.Count - 1 To index Step -1
                open(i).InnerEnd = innerEnd
                open.RemoveAt(i)
            Next
        End Sub

        ''' <summary>
        ''' Elements whose end tag pages usually leave out: a new cell, row, item or block closes them.
        ''' </summary>
        Private Shared Sub CloseImplied(ByVal open As List(Of HtmlElement), ByVal tag As String, ByVal innerEnd As Integer)
            Dim closes As String()
            Select Case tag
                Case "td", "th" : closes = {"td", "th"}
                Case "tr" : closes = {"td", "th", "tr"}
                Case "li" : closes = {"li"}
                Case "option" : closes = {"option"}
                Case "dt", "dd" : closes = {"dt", "dd"}
                Case Else : closes = If(ClosesP.Contains(tag), {"p"}, New String() {})
            End Select
            Do While open.Count > 1 AndAlso closes.Contains(open(open.Count - 1).TagName)
                CloseOpen(open, open.Count - 1, innerEnd)
            Loop
        End Sub
    End Class

    Public Class HtmlElement
        Friend ReadOnly Document As HtmlDocument
        Friend ReadOnly TagName As String
        Friend ReadOnly Parent As HtmlElement
        Friend ReadOnly Attributes As New Dictionary(Of String, String)
        ' Text (String) and child elements (HtmlElement) in page order.
        Friend ReadOnly Nodes As New List(Of Object)
        Friend InnerStart As Integer
        Friend InnerEnd As Integer

        Private Shared ReadOnly BlockTags As String() = {"p", "div", "tr", "li", "table", "ul", "ol", "dl", "dt", "dd", "h1", "h2", "h3", "h4", "h5", "h6", "form", "pre", "blockquote", "hr", "title"}

        Friend Sub New(ByVal document As HtmlDocument, ByVal tagName As String, ByVal parent As HtmlElement)
            Me.Document = document
            Me.TagName = tagName
            Me.Parent = parent
        End Sub

        Public ReadOnly Property All As HtmlElementCollection
            Get
                Dim found As New List(Of HtmlElement)
                AddDescendants(found)
                Return New HtmlElementCollection(found)
            End Get
        End Property

        Public ReadOnly Property InnerHtml As String
            Get
                Return Document.Source.Substring(InnerStart, InnerEnd - InnerStart)
            End Get
        End Property

        ''' <summary>
        ''' The text as shown: runs of white space made one space, blocks and line breaks on their own lines.
        ''' </summary>
        Public ReadOnly Property InnerText As String
            Get
                Dim sb As New Text.StringBuilder()
                AppendText(sb)
                Dim text As String = Regex.Replace(sb.ToString(), " *\n[ \n]*", vbLf)
                Return text.Trim(" "c, ControlChars.Lf)
            End Get
        End Property

        ''' <summary>
        ''' The attribute's value, "" when the element has none. As the framework's browser does, "href"
        ''' gives the full address, "checked" gives True or False and "innertext" gives the element's text.
        ''' </summary>
        Public Function GetAttribute(ByVal attributeName As String) As String
            Dim name As String = attributeName.ToLowerInvariant()
            Select Case name
                Case "innertext"
                    Return InnerText
                Case "checked"
                    Return If(Attributes.ContainsKey(name) AndAlso Attributes(name).ToLowerInvariant() <> "false", "True", "False")
                Case "href"
                    Dim target As Uri = Nothing
                    If Attributes.ContainsKey(name) AndAlso Document.Url IsNot Nothing AndAlso Uri.TryCreate(Document.Url, Attributes(name), target) Then
                        Return target.ToString()
                    End If
            End Select
            Return If(RawAttribute(name), "")
        End Function

        ''' <summary>
        ''' Changes only this element's attribute table. InnerHtml still reads the source text, so
        ''' an ancestor's InnerHtml and the shown text do not reflect the new value, unlike the
        ''' framework's live document.
        ''' </summary>
        Public Sub SetAttribute(ByVal attributeName As String, ByVal value As String)
            Attributes(attributeName.ToLowerInvariant()) = value
        End Sub

        ''' <summary>
        ''' "Click" on a link opens its address in the browser; no script runs.
        ''' </summary>
        Public Function InvokeMember(ByVal methodName As String, ByVal ParamArray parameter As Object()) As Object
            ' Any member other than "click" on a link does nothing, and every call returns
            ' Nothing. In the framework, InvokeMember calls the element's DOM method, so "click"
            ' on a submit button submits its form and a script's return value comes back.
            If methodName.ToLowerInvariant() = "click" AndAlso (TagName = "a" OrElse TagName = "area") AndAlso Attributes.ContainsKey("href") Then
                Document.Browser.Navigate(GetAttribute("href"))
            End If
            Return Nothing
        End Function

        Friend Function RawAttribute(ByVal name As String) As String
            Dim value As String = Nothing
            Attributes.TryGetValue(name, value)
            Return value
        End Function

        Private Sub AddDescendants(ByVal found As List(Of HtmlElement))
            For Each node As Object In Nodes
                Dim el As HtmlElement = TryCast(node, HtmlElement)
                If el IsNot Nothing Then
                    found.Add(el)
                    el.AddDescendants(found)
                End If
            Next
        End Sub

        Private Sub AppendText(ByVal sb As Text.StringBuilder)
            For Each node As Object In Nodes
                Dim el As HtmlElement = TryCast(node, HtmlElement)
                If el Is Nothing Then
                    sb.Append(Regex.Replace(CStr(node), "\s+", " "))
                ElseIf el.TagName = "br" Then
                    sb.Append(vbLf)
                ElseIf el.TagName = "td" OrElse el.TagName = "th" Then
                    el.AppendText(sb)
                    sb.Append(" ")
                ElseIf BlockTags.Contains(el.TagName) Then
                    sb.Append(vbLf)
                    el.AppendText(sb)
                    sb.Append(vbLf)
                Else
                    el.AppendText(sb)
                End If
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Offers only lookup by id or name and enumeration. The framework's collection also has Count
    ''' and an integer indexer.
    ''' </summary>
    Public Class HtmlElementCollection
        Implements IEnumerable

        Private ReadOnly myItems As List(Of HtmlElement)

        Friend Sub New(ByVal items As IEnumerable(Of HtmlElement))
            myItems = items.ToList()
        End Sub

        ''' <summary>
        ''' The first element with that id or name; Nothing when there is none.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal elementId As String) As HtmlElement
            Get
                Return myItems.FirstOrDefault(Function(el) String.Equals(el.RawAttribute("id"), elementId, StringComparison.OrdinalIgnoreCase) OrElse
                                                  String.Equals(el.RawAttribute("name"), elementId, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return myItems.GetEnumerator()
        End Function
    End Class

End Namespace
