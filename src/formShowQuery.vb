''' <summary>
''' Shows a query string in a text box that the user can copy to the clipboard or rebuild on
''' request.
''' </summary>
Public Class formShowQuery

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


    Private Sub btnCopyToClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyToClipboard.Click
        ' The copy flag keeps the text on the clipboard after the application exits.
        Clipboard.SetDataObject(fldText.Text, True)
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRefresh.Click
        Dim qStr As String
        qStr = modCriteria.queryBuild()

        ' When formcriteria is not among the loaded forms, the freshly built string is discarded
        ' and the global gQryStrCriteria is shown instead.
        If InStr(MDIForm.formsLoaded, "formcriteria") = 0 Then
            qStr = gQryStrCriteria                              ' Use Min/Max, etc.
        End If

        SetText(qStr)
    End Sub

    Public Sub SetText(ByVal zText As String)
        fldText.Text = zText
    End Sub

End Class
