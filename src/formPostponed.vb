' A dialog that shows a sale date and time in two pickers and returns the user's choices through
' its public fields when closed with OK.
Imports System.Data.SqlClient

Public Class formPostponed
    Public gSaleDate As DateTime
    Public gSaleTime As DateTime

    ''' <summary>
    ''' Callers set gSaleDate and gSaleTime before calling this.
    ''' </summary>
    Sub MyLoad()
        dtPostponed.Value = gSaleDate
        dtSaleTime.Value = gSaleTime
    End Sub

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' The fields are updated only on OK, so after Cancel they keep the caller's values.
        gSaleDate = dtPostponed.Value
        gSaleTime = dtSaleTime.Value

        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
