' Drives Internet Explorer through its COM automation interface: one shared instance is created on
' demand, navigated and released, while the other helpers act on any instance passed to them.
' WaitForDoc pumps the message loop until a navigation finishes, and gLoadingPageFlag is raised
' while it or NavigateMe runs. The rest finds elements in a loaded HtmlDocument, brings a browser
' window forward maximized, prints a file through the shell, or starts a separate IExplore.exe
' process.
Imports SHDocVw
Imports Microsoft.VisualBasic

Module myWeb

    Private Declare Function SetForegroundWindow Lib "user32" (ByVal handle As IntPtr) As Integer
    Private Declare Function ShowWindow Lib "user32" (ByVal hwnd As IntPtr, _
        ByVal nCmdShow As IntPtr) As Integer
    Const SW_SHOWNORMAL As Integer = 1
    Public Const SW_MAXIMIZE As Integer = 3


    Public myExplorer As InternetExplorer
    Public gLoadingPageFlag As Boolean

    Public Sub InitMe()
        ' GetMyHWND gives 0 when no instance exists or the existing one no longer answers, so only
        ' then is a new browser created, and a live one is otherwise reused; this must run before
        ' NavigateMe uses myExplorer.
        If GetMyHWND() = 0 Then myExplorer = New InternetExplorerClass()
    End Sub

    Public Sub NavigateMe(ByVal webURL As String, Optional ByVal notVisible As Boolean = False)
        gLoadingPageFlag = True
        myExplorer.Silent = True
        If Not notVisible Then myExplorer.Visible = True
        ' Navigate returns before the page loads, so the flag is already cleared when this
        ' returns; waiting for the page is left to WaitForDoc.
        myExplorer.Navigate(webURL)
        gLoadingPageFlag = False
    End Sub

    Public Sub CloseMe()
        myExplorer = Nothing
    End Sub

    Public Sub WaitForDoc(ByVal anExplorer As InternetExplorer)
        gLoadingPageFlag = True
        Try
            ' The stages run in order: Busy turns false, ReadyState reaches loaded or complete,
            ' then the DOM document reports "complete". Any exception, such as Document being
            ' unavailable, ends the wait silently, and Finally clears the flag either way.
            Do
                My.Application.DoEvents()
            Loop While anExplorer.Busy()
            Do
                My.Application.DoEvents()
            Loop Until anExplorer.ReadyState = tagREADYSTATE.READYSTATE_COMPLETE _
            Or anExplorer.ReadyState = tagREADYSTATE.READYSTATE_LOADED

            Do
                My.Application.DoEvents()
            Loop While anExplorer.Document.readyState <> "complete"
        Catch ex As Exception

        Finally
            gLoadingPageFlag = False
        End Try
    End Sub

    Public Sub AttemptToClosePage(ByRef webObj As InternetExplorer)
        Try
            webObj.Visible = False
            webObj.Quit()
        Catch ex As Exception

        Finally
            ' Because the parameter is ByRef, this clears the caller's own variable even when Quit
            ' throws.
            webObj = Nothing
        End Try
    End Sub

    Private Function GetMyHWND() As Long
        Try
            Return myExplorer.HWND
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Public Function bringIEToFront(ByRef ie As InternetExplorer) As Integer
        ' bring the window to the front and maximize it
        Dim retVal As Integer = SetForegroundWindow(ie.HWND)
        ShowWindow(ie.HWND, SW_MAXIMIZE)
        Return retVal
    End Function

    Public Sub PrintWebPage(ByVal myPath As String)
        Try
            If myPath <> "" Then
                Dim psi As New ProcessStartInfo()
                psi.Verb = "print"
                psi.WindowStyle = ProcessWindowStyle.Hidden
                psi.FileName = myPath
                psi.UseShellExecute = True
                Process.Start(psi)
                psi = Nothing
            End If
        Catch ex As Exception
            MsgBox("Unable to launch document for printing." & vbCrLf & ex.Message)
        End Try
    End Sub

    Public Function GetControlByTag(ByRef htmlDoc As HtmlDocument, ByVal sTag As String, _
    ByVal sAttribute As String, ByVal sMatch As String, Optional ByVal bFlagExact As Boolean = False) As HtmlElement
        ' Both the match text and each attribute value are lowercased, so case is ignored; the
        ' first element in document order wins, and in substring mode an empty sMatch matches the
        ' first element with that tag.
        sMatch = sMatch.ToLower
        Dim el As HtmlElement

        For Each el In htmlDoc.GetElementsByTagName(sTag)
            If bFlagExact Then
                ' Look for exact attribute value
                If el.GetAttribute(sAttribute).ToLower = sMatch Then Return el
            Else
                ' Look for matching attribute, case insensitive substring match
                If el.GetAttribute(sAttribute).ToLower.Contains(sMatch) Then Return el
            End If
        Next
        Return Nothing
    End Function

    Public Function GetLinkByAttribute(ByRef htmlDoc As HtmlDocument, ByVal sAttribute As String, ByVal sMatch As String) As HtmlElement
        ' iterate elements looking for anchor tags with attribute matching value.
        Dim el As HtmlElement
        sMatch = sMatch.ToLower

        For Each el In htmlDoc.Links
            If el.GetAttribute(sAttribute).ToLower = sMatch Then Return el
        Next

        Return Nothing
    End Function

    Public Sub LaunchIEWithURL(ByVal sURL As String)
        Try
            Using p As New Process
                p.StartInfo.FileName = "IExplore.exe"
                p.StartInfo.Arguments = sURL
                p.Start()
            End Using
        Catch ex As Exception
            MsgBox("Unable to launch IE! " & vbNewLine & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

End Module
