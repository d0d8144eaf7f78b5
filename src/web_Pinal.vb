''' <summary>
''' Opens Pinal recorder documents and assessor parcel pages in myWebBrowser, building each URL by
''' cutting the input into fixed-width pieces. The recorder path loads the document search page and
''' goes to the PDF only when that page shows the download button image. The assessor path uses a
''' direct book/map/parcel/split URL for nine or more characters. For exactly eight characters it
''' uses a split-0 search and clicks through on a single result. The map routine reuses the assessor
''' path, then follows the "View Parcel Map" link.
''' </summary>
Module web_Pinal
    'new URL 6/22/2014
    Private Const cRecorderURL As String = "http://pinalcountyaz.gov/Recorder/Pages/DocumentSearch.aspx?fy=[year]&fn=[fileNum]"
    Private Const cAssessorURL As String = "http://pinalcountyaz.gov/ASSESSOR/Pages/ParcelSearch.aspx?b=[Book]&m=[Map]&p=[Parcel]&s=[Split]"
    Private Const AssessStartURL As String = "http://pinalcountyaz.gov/ASSESSOR/Pages/ParcelSearch.aspx"
    Private Const cAssessorIndirectURL As String = "http://pinalcountyaz.gov/ASSESSOR/Pages/ParcelSearch.aspx?b=[Book]&m=[Map]&p=[Parcel]&s=0"
    ''' <summary>
    ''' %feeYear% occurs twice and String.Replace fills every occurrence, so the folder and the file
    ''' name get the same year.
    ''' </summary>
    Private Const cRecorderDocURL = "http://pinalcountyaz.gov/Files/recorderdocs/%feeYear%/%feeYear%-%shortFee%.pdf"

    Public Sub OpenPinalRecorder(recNum As String)
        If Len(recNum) < 5 Then Exit Sub
        ' The first four characters are the year and the rest is the file number, so "12345678"
        ' gives fileYr "1234" and fileNum "5678".
        Dim fileYr As String = Mid(recNum, 1, 4)
        Dim fileNum As String = Mid(recNum, 5)
        Dim myRecordURL As String = cRecorderURL.Replace("[year]", fileYr).Replace("[fileNum]", fileNum)
        Try
            With myWebBrowser
                .Show()
                .Text = "Pinal Recorder Document: " & recNum
                .GotoBlankPage()
                .NavigateMe(myRecordURL)
                .WaitForMe()
                Dim pageText As String = .GetMyDoc().Body.InnerHtml
                ' The download-button-large.gif image in the result HTML is the only sign checked
                ' that a document exists.
                If InStr(pageText, "download-button-large.gif") > 0 Then
                    .NavigateMe(BuildRecorderDocURL(fileYr, fileNum))
                Else
                    CustomDialogBox.InitMyBox("Alert", "There is no document available for this file number.")
                    CustomDialogBox.ShowDialog()
                End If
            End With
        Catch ex As Exception
            CustomDialogBox.InitMyBox("Alert", "There is no document available for this file number.")
            CustomDialogBox.ShowDialog()
        End Try
    End Sub

    Sub OpenPinalAssessor(parcelNum As String)
        If parcelNum.Length < 8 Then Exit Sub
        myWebBrowser.Show()
        myWebBrowser.Text = "Pinal Assessor Parcel: " & parcelNum
        myWebBrowser.GotoBlankPage()
        ' Exactly eight characters carry no split character, so the indirect URL with s=0 is used
        ' instead.
        If parcelNum.Length < 9 Then
            OpenPinalAssessorIndirectly(parcelNum)
        Else
            myWebBrowser.NavigateMe(BuildAssessorURL(parcelNum))
        End If
    End Sub

    Sub OpenPinalAssessorIndirectly(parcelNum As String)
        myWebBrowser.NavigateMe(BuildAssessorIndirectURL(parcelNum))
        myWebBrowser.WaitForMe()
        Dim pageText As String = myWebBrowser.WebBrowser1.Document.Body.InnerText
        ' Only when the trimmed extractInfo result for the markers "returned" and "results" is "1"
        ' is the lblTooltip link clicked; otherwise the search page stays shown.
        Dim result As String = Trim(extractInfo(pageText, "returned", "results", 1))
        If result = "1" Then
            Dim myCtl As HtmlElement = myWebBrowser.GetControlByTag("A", "href",
                                        "lblTooltip", False)
            If myCtl IsNot Nothing Then
                myCtl.InvokeMember("Click")
            End If
        End If
    End Sub

    Sub OpenPinalAssessorMap(parcelNum As String)
        If Len(parcelNum) < 8 Then Exit Sub
        OpenPinalAssessor(parcelNum)
        ' The title set here replaces the one OpenPinalAssessor set. WaitForMe is needed because
        ' the direct path in OpenPinalAssessor does not wait after navigating.
        myWebBrowser.Text = "Pinal Assessor Map: " & parcelNum
        myWebBrowser.WaitForMe()
        Dim myCtl As HtmlElement = myWebBrowser.GetControlByTag("A", "innertext",
                                    "View Parcel Map", False)
        If myCtl IsNot Nothing Then
            Dim target As String = myCtl.GetAttribute("href")
            myWebBrowser.NavigateMe(target)
        Else
            CustomDialogBox.InitMyBox("Alert", "There is no map available for this parcel.")
            CustomDialogBox.ShowDialog()
        End If
    End Sub

    Private Function BuildRecorderDocURL(Yr As String, fileNum As String) As String
        Return cRecorderDocURL.Replace("%feeYear%", Yr).Replace("%shortFee%", fileNum)
    End Function

    ''' <summary>
    ''' Splits a parcel such as "10020030A" into book "100", map "20", parcel "030" and split "A"; a
    ''' longer input keeps only its ninth character as the split.
    ''' </summary>
    Private Function BuildAssessorURL(parcelNum As String)
        Dim url As String = cAssessorURL
        Dim aBook As String = Mid(parcelNum, 1, 3)
        Dim aMap As String = Mid(parcelNum, 4, 2)
        Dim aParcel As String = Mid(parcelNum, 6, 3)
        Dim aSplit As String = Mid(parcelNum, 9, 1)
        url = url.Replace("[Book]", aBook).Replace("[Map]", aMap).Replace("[Parcel]", aParcel).Replace("[Split]", aSplit)
        Return url
    End Function

    Private Function BuildAssessorIndirectURL(parcelNum As String)
        Dim url As String = cAssessorIndirectURL
        Dim aBook As String = Mid(parcelNum, 1, 3)
        Dim aMap As String = Mid(parcelNum, 4, 2)
        Dim aParcel As String = Mid(parcelNum, 6, 3)
        url = url.Replace("[Book]", aBook).Replace("[Map]", aMap).Replace("[Parcel]", aParcel)
        Return url
    End Function
End Module
