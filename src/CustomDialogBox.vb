Public Class CustomDialogBox

    ''' <summary>
    ''' Call this before ShowDialog. The buttons read text1, text2, text3 from left to right and
    ''' answer Cancel, No and Yes; an empty text hides its button. extraHeight adds that many pixels
    ''' to the height of the message (e.g. 180 for a long one). defaultButton is the button (1 to 3)
    ''' that has the focus and that Enter presses, 0 for none. dontAsk shows the "don't ask again"
    ''' box, read back as DontAskChecked.
    ''' </summary>
    Sub InitMyBox(ByVal title As String, ByVal message As String, Optional ByVal text1 As String = "", Optional ByVal text2 As String = "", Optional ByVal text3 As String = "OK", Optional ByVal extraHeight As Integer = 0, Optional ByVal defaultButton As Integer = 0, Optional ByVal dontAsk As Boolean = False)
        SetUpBox(title, message, text1, text2, text3, extraHeight, defaultButton)
        Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Button2.DialogResult = System.Windows.Forms.DialogResult.No
        Button3.DialogResult = System.Windows.Forms.DialogResult.Yes
        txtAnswer.Visible = False
        chkDontAsk.Checked = False
        chkDontAsk.Visible = dontAsk
    End Sub

    ''' <summary>
    ''' Asks for a text, started with answer and read back as actualAnswer. Here the first button
    ''' answers Yes and the others Cancel; text1 to text3 and defaultButton are as in InitMyBox.
    ''' </summary>
    Sub InitMyQuestionBox(ByVal title As String, ByVal message As String, ByVal answer As String, ByVal text1 As String, ByVal text2 As String, ByVal text3 As String, ByVal defaultButton As Integer)
        SetUpBox(title, message, text1, text2, text3, 0, defaultButton)
        Button1.DialogResult = System.Windows.Forms.DialogResult.Yes
        Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Button3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        chkDontAsk.Checked = False
        chkDontAsk.Visible = False
        txtAnswer.Text = answer
        txtAnswer.Visible = True
        Me.ActiveControl = txtAnswer
    End Sub

    Private Sub SetUpBox(ByVal title As String, ByVal message As String, ByVal text1 As String, ByVal text2 As String, ByVal text3 As String, ByVal extraHeight As Integer, ByVal defaultButton As Integer)
        Dim myButtons() As Button = {Button1, Button2, Button3}
        Dim myTexts() As String = {text1, text2, text3}
        Dim i As Integer

        Me.Text = title
        lblMessage.Text = message
        Me.ClientSize = New Size(360, 150 + extraHeight)

        For i = 0 To 2
            myButtons(i).Text = myTexts(i)
            myButtons(i).Visible = (myTexts(i) <> "")
        Next

        Me.AcceptButton = Nothing
        If defaultButton > 0 Then
            Me.AcceptButton = myButtons(defaultButton - 1)
            Me.ActiveControl = myButtons(defaultButton - 1)
        End If
    End Sub

    ReadOnly Property DontAskChecked() As Boolean
        Get
            Return chkDontAsk.Checked
        End Get
    End Property

    ReadOnly Property actualAnswer() As String
        Get
            Return txtAnswer.Text
        End Get
    End Property
End Class
