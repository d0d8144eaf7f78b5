''' <summary>
''' Shows progress for a long job and lets the user cancel it. Callers store the caption, texts and
''' maximum with InitMyBox, show the form with MyLoad, update it through SetMeter while working,
''' then call CallMeterFinished. Cancel sets flagCancelled, which the caller's loop can check, and
''' OK is enabled only once CallMeterFinished runs.
''' </summary>
Public Class MeterDialogBox
    Public myMaxMeter As Integer
    Dim myCaption As String
    Dim myNumFiles As String
    Dim myText As String

    Sub MyLoad(Optional ByVal bringToTop As Boolean = False)

        Me.Show()
        Me.TopMost = True

        Me.Text = myCaption
        lblMessage.Text = myText
        lblNumFiles.Text = myNumFiles

        OK_Button.Enabled = False
        Cancel_Button.Enabled = True
        ' Cleared on each load so a cancel from an earlier run does not stop the new one.
        flagCancelled = False

        ProgressBar1.Value = 0
        ProgressBar1.Maximum = myMaxMeter
        ProgressBar1.Visible = True

        Me.Refresh()
        BringWindowToTop(Me.Handle)
    End Sub

    Sub InitMyBox(ByVal caption As String, ByVal NumFiles As String, ByVal text As String, ByVal maxMeter As Integer)

        myCaption = caption
        myText = text
        myNumFiles = NumFiles
        myMaxMeter = maxMeter

    End Sub

    Sub CallMeterFinished(ByVal msgFinished As String)
        OK_Button.Enabled = True
        Cancel_Button.Enabled = False

        ProgressBar1.Visible = False
        lblMessage.Text = msgFinished
    End Sub

    Sub SetMeter(Optional ByVal MeterValue As Integer = 0, Optional ByVal MeterMessage As String = "", Optional ByVal fileNumMessage As String = "")

        ' Clamps overshoot, so value 12 with maximum 10 shows 10; zero or less leaves the bar
        ' unchanged, allowing message-only updates.
        If MeterValue > ProgressBar1.Maximum Then
            MeterValue = ProgressBar1.Maximum
        End If
        If MeterValue > 0 Then
            ProgressBar1.Value = MeterValue
            ProgressBar1.Refresh()
        End If

        ' An empty string means keep the current label text.
        If MeterMessage <> "" Then
            lblMessage.Text = MeterMessage
            lblMessage.Refresh()
        End If

        If fileNumMessage <> "" Then
            lblNumFiles.Text = fileNumMessage
            lblNumFiles.Refresh()
        End If

        Me.Refresh()
        ' Lets the form repaint and handle a Cancel click while the caller's loop holds the UI
        ' thread.
        My.Application.DoEvents()
    End Sub

    Sub SetMeterMax(ByVal MaxMeter As Integer)
        ProgressBar1.Maximum = MaxMeter
        ' Kept in step so a later MyLoad uses the new maximum.
        myMaxMeter = MaxMeter
        ProgressBar1.Refresh()
        Me.Refresh()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        flagCancelled = True
        Me.Close()
    End Sub
End Class
