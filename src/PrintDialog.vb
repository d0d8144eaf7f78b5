''' <summary>
''' Hosts a browser to load a page and print it. The browser panel sits at y 99, below the 94-pixel
''' client area, so it is off-screen at the designed size.
''' </summary>
Public Class PrintDialog
    Dim gFlagLoadingWebPage As Boolean
    Dim gFlagWebVisible As Boolean
    Public gFlagWaitingUserConfirm As Boolean
    Public gFlagUserCancelled As Boolean
    Private gFlagWebPaused As Boolean
    Private size_form_closed As Size
    Private size_form_open As Size

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Only sets the flag; callers are expected to poll it.
        gFlagUserCancelled = True
    End Sub

    Public Sub PrintMsg(ByVal mmsg As String)
        Me.lblPrinting.Text = mmsg
        If Me.Visible Then Me.Refresh()
    End Sub

    Private Sub lblToggleWeb_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblToggleWeb.Click
        gFlagWebVisible = Not gFlagWebVisible
        ShowOrHideWeb()
    End Sub

    Private Sub ShowOrHideWeb()
        Me.Size = IIf(gFlagWebVisible, Me.size_form_open, Me.size_form_closed)

    End Sub

    ''' <summary>
    ''' Blocks the caller while pumping messages until the user minimizes this form. The minimize
    ''' box and Resize handler exist only for that pause.
    ''' </summary>
    Public Sub PauseWebPage()
        Me.BringToFront()
        Me.MinimizeBox = True
        gFlagWebPaused = True
        AddHandler Me.Resize, AddressOf PrintDialog_Resize
        Do While gFlagWebPaused
            My.Application.DoEvents()
        Loop
        RemoveHandler Me.Resize, AddressOf PrintDialog_Resize
        Me.MinimizeBox = False
        ' Restores the window after minimizing ended the pause.
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub PrintDialog_Resize(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.WindowState = FormWindowState.Minimized Then
            gFlagWebPaused = False
        End If
    End Sub

    Public Sub NavigateMe(ByVal sURL As String)
        Me.myWebBrowser.Navigate(sURL)
    End Sub
   

    ''' <summary>
    ''' The three stages share one 60-second deadline; the last polls until the document is
    ''' available. Exceptions are swallowed, and the loading flag is always cleared.
    ''' </summary>
    Public Sub WaitForMe()
        gFlagLoadingWebPage = True
        Dim dBrowserHTML As String = ""
        Dim dDeadLine As DateTime = Microsoft.VisualBasic.DateAdd(DateInterval.Second, 60, Now)

        Try
            ' This first part is a fall-through, incase WebBrowser events have locked ControlWebBrowser.Busy = False
            Do While Me.myWebBrowser.Busy
                My.Application.DoEvents()
                If Now() > dDeadLine Then Exit Do
            Loop
            ' this part waits until the web page reports that it is complete, or until the deadline
            Do Until Me.myWebBrowser.ReadyState = SHDocVw.tagREADYSTATE.READYSTATE_COMPLETE
                My.Application.DoEvents()
                If Now() > dDeadLine Then Exit Do
            Loop
            ' Third part pauses execution until the document can be read
            ' The document may or may not be readable.  Will continue attempting until it is, or until the deadline
            Dim pDoc
            Do
                pDoc = Me.GetMyDoc
                My.Application.DoEvents()
                If Now() > dDeadLine Then Exit Do
            Loop While pDoc Is Nothing
            pDoc = Nothing
        Catch ex As Exception
        Finally
            gFlagLoadingWebPage = False
        End Try
    End Sub

    ''' <summary>
    ''' Returns Nothing instead of throwing while the document is unavailable.
    ''' </summary>
    Public Function GetMyDoc()
        'this function retrieves the document obj from the browser obj, or Nothing if it isn't available yet
        Try
            GetMyDoc = Me.myWebBrowser.Document
        Catch ex As Exception
            GetMyDoc = Nothing
        End Try
    End Function


    Public Function PrintMe_AxWebBrowserMethod(ByVal firstTime As Boolean) As Boolean
        Dim SHOWPROMPTSTRUE As Boolean = True
        'this uses the webbrowser obj methods of printing.
        If My.Settings.prefShowPrintDialog = False Then firstTime = False
        Try
            Dim status As SHDocVw.OLECMDF = Me.myWebBrowser.QueryStatusWB(SHDocVw.OLECMDID.OLECMDID_PRINT)
            If Err.Number = 0 Then
                If status And SHDocVw.OLECMDF.OLECMDF_ENABLED Then
                    If Not firstTime Then
                        Me.myWebBrowser.ExecWB(SHDocVw.OLECMDID.OLECMDID_PRINT, SHDocVw.OLECMDEXECOPT.OLECMDEXECOPT_DONTPROMPTUSER, CShort(2), 0) 'straight print, no prompt.
                        PrintMe_AxWebBrowserMethod = True
                    ElseIf firstTime = SHOWPROMPTSTRUE Then
                        Me.myWebBrowser.ExecWB(SHDocVw.OLECMDID.OLECMDID_PRINT, SHDocVw.OLECMDEXECOPT.OLECMDEXECOPT_PROMPTUSER, CShort(2), 0)
                        PrintMe_AxWebBrowserMethod = True
                    End If
                    Exit Function
                Else
                    MsgBox("The Print command is currently disabled. Please enable it in your browser and try again.")
                    PrintMe_AxWebBrowserMethod = False
                    Exit Function
                End If
            End If
        Catch ex As Exception
            MsgBox("Unknown error! Print failed!" & vbCrLf & ex.Message)
        End Try
        Exit Function

    End Function

    

End Class
