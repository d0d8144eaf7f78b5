''' <summary>
''' Wraps a WebBrowser control in a small browser form whose address combo box doubles as a
''' newest-first history list. Typing or picking an address runs btnGo_Click, which hands the text
''' to NavigateMe. NavigateMe records the URL in the list and starts an asynchronous navigation.
''' Callers that need the loaded page call WaitForMe afterwards, which pumps messages until the
''' control is idle, complete and has a document; the Get helpers then read the URL, document and
''' elements. The public gFlagLoadingWebPage flag is shared state that stops list changes made by
''' the code itself from starting another navigation.
''' </summary>
Public Class myWebBrowser
    Public gFlagLoadingWebPage As Boolean


    Private Sub myWebBrowser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With fldAddresses
            .Items.Clear()
            btnPrevious.Enabled = False
            btnForward.Enabled = False

            ' The loading indicator is shown only while WaitForMe runs.
            btnLoading.Visible = False
            ' Suppressing script errors keeps script error dialogs from appearing while pages
            ' load.
            Me.WebBrowser1.ScriptErrorsSuppressed = True
        End With
    End Sub


    Private Sub myWebBrowser_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Keeps the indicator pinned to the bottom edge of the browser control as the form changes
        ' size.
        btnLoading.Top = WebBrowser1.Bottom - btnLoading.Height

    End Sub

    Private Sub fldAddresses_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fldAddresses.SelectedIndexChanged
        ' While NavigateMe holds the flag, the text change that AddURL2History makes fires this
        ' event without navigating again.
        If Not gFlagLoadingWebPage Then
            If fldAddresses.Text <> "" Then
                btnGo_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        Dim i As Integer
        ' Older entries sit at higher indexes because new URLs are inserted at 0. With three items
        ' and index 0, i becomes 1, which passes the check, and selecting it navigates through
        ' SelectedIndexChanged.
        i = fldAddresses.SelectedIndex + 1
        If i <= fldAddresses.Items.Count - 1 Then
            gFlagLoadingWebPage = False
            fldAddresses.SelectedIndex = i
        End If
    End Sub
    Private Sub btnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click
        Dim i As Integer
        ' Moves toward index 0, the newest entry; at index 0, i is -1 and nothing happens.
        i = fldAddresses.SelectedIndex - 1
        If i > -1 Then
            gFlagLoadingWebPage = False
            fldAddresses.SelectedIndex = i
        End If
    End Sub
    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        Dim myAddress As String
        myAddress = fldAddresses.Text
        If myAddress <> "" Then
            NavigateMe(myAddress)
        Else
            ' An empty address only beeps.
            Beep()
        End If
    End Sub
    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        Me.WebBrowser1.Stop()
    End Sub
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' Stops any load in progress before sending the current address text through NavigateMe
        ' again.
        Me.WebBrowser1.Stop()
        If fldAddresses.Text <> "" Then
            btnGo_Click(sender, e)
        End If
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' The preference decides whether the user sees the print dialog or the page prints
        ' straight away with current settings.
        If My.Settings.prefShowPrintDialog = True Then
            WebBrowser1.ShowPrintDialog()
        Else
            WebBrowser1.Print()
        End If
    End Sub

    Public Sub GotoBlankPage()
        WebBrowser1.Navigate("about:blank")
        ' Blocks, while still pumping messages, until the blank page has loaded or the deadline
        ' passes.
        WaitForMe()
    End Sub
    Public Sub NavigateMe(someUrl As String)
        Try
            gFlagLoadingWebPage = True
            AddURL2History(someUrl)
            ' Navigate returns before the page loads, so the flag is cleared straight after;
            ' callers that need the loaded page must call WaitForMe.
            WebBrowser1.Navigate(someUrl)
            Activate()
            gFlagLoadingWebPage = False
        Catch ex As Exception
            gFlagLoadingWebPage = False
        End Try
    End Sub
#Region "Waits and Frozeness"


    Public Sub WaitForMe()
        gFlagLoadingWebPage = True
        Dim myURL As String = ""
        ' One 60-second deadline covers all three wait loops, not 60 seconds each.
        Dim somDateTimeout As Date = DateAdd(DateInterval.Second, 60, Now)
        btnLoading.Visible = True
        Try
            ' Each loop pumps messages with DoEvents so the control can keep loading on this
            ' thread.
            Do Until WebBrowser1.IsBusy = False
                My.Application.DoEvents()
                If Now > somDateTimeout Then Exit Do
            Loop
            Do Until WebBrowser1.ReadyState = WebBrowserReadyState.Complete
                ' Wait
                My.Application.DoEvents()
                myURL = GetMyURL()
                ' A PDF URL leaves this loop early and also skips the HtmlDocument wait below.
                If myURL.EndsWith(".pdf") OrElse Now > somDateTimeout Then Exit Do
            Loop
            If myURL.EndsWith(".pdf") = False Then
                Dim myHTMLDoc As HtmlDocument
                Do
                    myHTMLDoc = GetMyDoc()
                    My.Application.DoEvents()
                    If Now > somDateTimeout Then Exit Do
                Loop Until (myHTMLDoc) IsNot Nothing
                myHTMLDoc = Nothing
            End If
        Catch ex As Exception
        Finally
            gFlagLoadingWebPage = False
            btnLoading.Visible = False
        End Try

    End Sub
    Public Sub UnfreezeWebAndWait()
        Dim flagUnfrozen As Boolean
        Do
            My.Application.DoEvents()
            ' Unlike WaitForMe, this loop has no deadline and returns only once IsBusy is false.
            flagUnfrozen = Not WebBrowser1.IsBusy
        Loop Until flagUnfrozen = True
    End Sub
#End Region

    Private Sub AddURL2History(ByVal someURL As String)
        With fldAddresses
            ' A URL already in the list is not added again, so revisiting it keeps its old
            ' position and only the text changes.
            If Not .Items.Contains(someURL) Then
                .Items.Insert(0, someURL)
            End If
            .Text = someURL
            If .SelectedIndex > -1 Then
                ' Example: with items newest, middle and oldest at index 1, Previous is enabled
                ' since 1 < 2, and Forward is enabled since 1 > 0.
                btnPrevious.Enabled = (.Items.Count > 1 And .SelectedIndex < (.Items.Count - 1))
                btnForward.Enabled = (.SelectedIndex > 0)
            End If
        End With

    End Sub



#Region "Get"

    ''' <summary>
    ''' Returns loaded page's URL
    ''' </summary>
    Public Function GetMyURL() As String
        Dim myURL As String
        Try
            ' Url is Nothing before any navigation, so ToString throws and the caller gets "".
            myURL = WebBrowser1.Url.ToString
        Catch ex As Exception
            myURL = ""
        End Try
        Return myURL

    End Function

    Public Function GetMyDoc() As HtmlDocument
        Dim myDoc As HtmlDocument
        Try
            ' Any exception while reading Document yields Nothing, which WaitForMe treats as not
            ' ready yet.
            myDoc = WebBrowser1.Document
        Catch ex As Exception
            myDoc = Nothing
        End Try
        Return myDoc

    End Function

#End Region

#Region "GetControls"

    ''' <summary>
    ''' Returns an element based on the tag, attribute, and exact or partial match of value
    ''' </summary>
    Public Function GetControlByTag(ByVal sTag As String, ByVal sAttribute As String, ByVal sMatch As String, Optional ByVal bFlagExact As Boolean = False) As HtmlElement

        ' Lower-casing both sides makes the match case-insensitive. The first element in document
        ' order that matches is returned, or Nothing if none does.
        sMatch = sMatch.ToLower
        For Each elem As HtmlElement In Me.GetMyDoc.GetElementsByTagName(sTag)
            If bFlagExact AndAlso elem.GetAttribute(sAttribute).ToLower = sMatch Then
                Return elem
            ElseIf Not bFlagExact AndAlso elem.GetAttribute(sAttribute).ToLower.Contains(sMatch) Then
                Return elem
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns a link based on the given attribute
    ''' </summary>
    Public Function GetLinkByAttribute(ByVal sAttribute As String, ByVal sMatch As String) As HtmlElement

        sMatch = sMatch.ToLower
        For Each elem As HtmlElement In Me.GetMyDoc.Links
            ' Only exact, case-insensitive matches against the document's links are accepted.
            If elem.GetAttribute(sAttribute).ToLower = sMatch Then
                Return elem
            End If
        Next
        Return Nothing
    End Function

#End Region

End Class
