''' <summary>
''' Opens the Pima assessor parcel page for a parcel and tax year in myWebBrowser. The parcel map is
''' reached by loading that page first and following its view link. Both routines require at least
''' nine characters.
''' </summary>
Module web_Pima
    Private Const cAssessorURL As String = "http://www.asr.co.pima.az.us/links/frm_Parcel.aspx?parcel=[parcel]&taxyear=[year]"

    Sub OpenPimaAssessor(parcelNum As String, taxYear As String)
        If Len(parcelNum) < 9 Then Exit Sub
        Dim myAsrUrl = cAssessorURL.Replace("[parcel]", parcelNum).Replace("[year]", taxYear)
        myWebBrowser.Show()
        myWebBrowser.Text = "Pima Assessor Parcel: " & parcelNum
        myWebBrowser.GotoBlankPage()
        myWebBrowser.NavigateMe(myAsrUrl)

    End Sub

    ''' <summary>
    ''' Waits after OpenPimaAssessor, renames the window, then navigates to the href of the element
    ''' with id ctl00_ContentPlaceHolder1_linkView; any exception is dropped without an alert.
    ''' </summary>
    Sub OpenPimaAssessorMap(parcelNum As String, taxYear As String)
        If Len(parcelNum) < 9 Then Exit Sub
        OpenPimaAssessor(parcelNum, taxYear)
        myWebBrowser.WaitForMe()
        myWebBrowser.Text = "Pima Assessor Parcel Map: " & parcelNum
        Dim sel As HtmlElement
        Dim doc As HtmlDocument
        Try
            doc = myWebBrowser.WebBrowser1.Document
            sel = doc.GetElementById("ctl00_ContentPlaceHolder1_linkView")
            If sel IsNot Nothing Then
                Dim target = sel.GetAttribute("href")
                myWebBrowser.NavigateMe(target)
            Else
                CustomDialogBox.InitMyBox("Alert", "There is no map available for this parcel.")
                CustomDialogBox.ShowDialog()
            End If

        Catch ex As Exception

        Finally
            doc = Nothing
            sel = Nothing
        End Try

    End Sub
End Module
