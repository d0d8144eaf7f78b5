''' <summary>
''' Dialog for picking an action date: it starts at today, OK stores the chosen date in the global
''' gActionDate, and Cancel closes without touching it.
''' </summary>
Public Class formSetAction

    Private Sub formSetAction_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtActionDate.Value = Date.Today
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        gActionDate = dtActionDate.Value
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
