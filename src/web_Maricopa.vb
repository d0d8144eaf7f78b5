''' <summary>
''' Builds Maricopa recorder and assessor URLs by placeholder substitution and opens them, mostly in
''' the shared myWebBrowser window. The recorder routines fill the search URL, navigate, then read
''' the loaded HtmlDocument to find the page-images link. The PDF variant retries once against the
''' recent-documents page. The assessor and map routines need at least eight characters and choose
''' between the embedded window and LaunchIEWithURL by IsOSWindows7.
''' </summary>
Module web_Maricopa
    ''' <summary>
    ''' %recNum%, %suffix% and %edt% are filled by both recorder routines, and %edt% gets today's
    ''' date through formatDate.
    ''' </summary>
    Private Const cRecorderUrl As String = "http://recorder.maricopa.gov/recdocdata/GetRecDataDetail.aspx?rec=%recNum%&suf=%suffix%&bdt=01/01/1947&edt=%edt%&nm=&doc1=&doc2=&doc3=&doc4=&doc5="
    Private Const cAssessorURL As String = "http://mcassessor.maricopa.gov/?s=%subParcelNum%"
    Private Const cAssessorMapUrl As String = "http://maps.mcassessor.maricopa.gov/default.aspx?id=%subParcelNum%"

    Public Sub OpenMaricopaRecorder_PDF(recNum As String)
        Dim outPage As String = ""
        Dim suffix As String = ""
        ' SepFileNumAndSuffix runs before fShortToLongFee, so it sees recNum exactly as the caller
        ' passed it.
        SepFileNumAndSuffix(recNum, suffix)
        recNum = fShortToLongFee(recNum)
        Dim url As String = cRecorderUrl.Replace("%recNum%", recNum).Replace("%edt%", formatDate(CStr(Date.Today))).Replace("%suffix%", suffix)
        myWebBrowser.Show()
        myWebBrowser.Text = "Maricopa Recorder Document: " & recNum
        myWebBrowser.GotoBlankPage()
        Dim mySel As HtmlElement
        Dim doc As HtmlDocument
        Dim isStillInRecentFiles As Boolean = False
        ' Navigates at most twice. A page with the pages link ends the loop. A page saying "There
        ' are no results" switches the URL to GetRecDataRecentDetail.aspx and retries once. Any
        ' other page, or a second miss, gives up with mySel Nothing.
        Do
            myWebBrowser.NavigateMe(url)
            myWebBrowser.WaitForMe()
            doc = myWebBrowser.GetMyDoc()
            mySel = doc.All("ctl00_ContentPlaceHolder1_lnkPages")
            If mySel IsNot Nothing Then Exit Do
            'we have no link: that could mean we're in the recentFiles url
            If isStillInRecentFiles = True Then Exit Do
            outPage = doc.Body.InnerText
            If InStr(outPage, "There are no results") > 0 Then
                isStillInRecentFiles = True
                url = Replace(url, "GetRecDataDetail.aspx", "GetRecDataRecentDetail.aspx")
            Else
                Exit Do
            End If

        Loop
        If mySel IsNot Nothing Then
            ' Setting target to _self makes the clicked link load in this same browser window
            ' instead of a new one.
            mySel.SetAttribute("target", "_self")
            mySel.InvokeMember("Click")
        End If
        mySel = Nothing
        doc = Nothing
    End Sub

    Public Sub OpenMaricopaRecorder_PNG(recNum As String)
        Dim suffix As String = ""
        SepFileNumAndSuffix(recNum, suffix)
        recNum = fShortToLongFee(recNum)
        myWebBrowser.Show()
        myWebBrowser.Text = "Maricopa Recorder Document: " & recNum
        myWebBrowser.GotoBlankPage()

        Dim url As String = cRecorderUrl.Replace("%recNum%", recNum).Replace("%edt%", formatDate(CStr(Date.Today))).Replace("%suffix%", suffix)
        myWebBrowser.NavigateMe(url)
        myWebBrowser.WaitForMe()
        Dim mySel As HtmlElement
        Dim doc As HtmlDocument
        Dim pagesLink As HtmlElement
        Try
            doc = myWebBrowser.WebBrowser1.Document
            If doc Is Nothing Then Exit Sub
            mySel = doc.Forms("aspnetForm").All("ctl00_ContentPlaceHolder1_radImageType_0")
            If mySel Is Nothing Then Exit Sub
            ' The radio's checked state is read as text, so the first image-type option is set and
            ' clicked only when it reads "False"; the document is then fetched again after
            ' WaitForMe.
            Dim myCheck As String = mySel.GetAttribute("Checked")
            If myCheck = "False" Then
                mySel.SetAttribute("Checked", "True")
                mySel.InvokeMember("Click", New Object() {"PNG"})
                myWebBrowser.WaitForMe()
                doc = myWebBrowser.WebBrowser1.Document
            End If
            pagesLink = doc.Links("ctl00_ContentPlaceHolder1_lnkPages")
            If pagesLink IsNot Nothing Then
                Dim targetUrl As String = pagesLink.GetAttribute("href")
                myWebBrowser.NavigateMe(targetUrl)
            Else
                CustomDialogBox.InitMyBox("Alert", "There is no document available for this file number.")
                CustomDialogBox.ShowDialog()
            End If
        Catch ex As Exception
            CustomDialogBox.InitMyBox("Alert", "There is no document available for this file number.")
            CustomDialogBox.ShowDialog()
        Finally
            mySel = Nothing
            doc = Nothing
            pagesLink = Nothing
        End Try
    End Sub

    Sub OpenMaricopaAssessor(parcelNum As String)
        If Len(parcelNum) < 8 Then Exit Sub
        Dim myAsrUrl As String = cAssessorURL.Replace("%subParcelNum%", parcelNum)
        ' When IsOSWindows7 returns True, the URL goes to LaunchIEWithURL instead of the embedded
        ' window.
        If IsOSWindows7() = False Then
            myWebBrowser.Show()
            myWebBrowser.Text = "Maricopa Assessor Parcel: " & parcelNum
            myWebBrowser.GotoBlankPage()
            myWebBrowser.NavigateMe(myAsrUrl)
        Else
            LaunchIEWithURL(myAsrUrl)
        End If
    End Sub

    Sub OpenMaricopaAssessorMap(parcelNum As String)
        If Len(parcelNum) < 8 Then Exit Sub
        Dim myMapUrl As String = cAssessorMapUrl.Replace("%subParcelNum%", parcelNum)
        If IsOSWindows7() = False Then
            myWebBrowser.Show()
            myWebBrowser.Text = "Maricopa Assessor Parcel Map: " & parcelNum
            myWebBrowser.GotoBlankPage()
            myWebBrowser.NavigateMe(myMapUrl)
        Else
            LaunchIEWithURL(myMapUrl)
        End If
    End Sub

    ''' <summary>
    ''' Strips dashes and regroups the parcel as 3-2-3 with an optional one-character suffix,
    ''' dropping characters past the ninth. For example "123-45-6789" becomes "123456789" and then
    ''' "123-45-678-9", while "1234567" returns an empty string.
    ''' </summary>
    Private Function FormatParcel(parcelNum As String) As String
        parcelNum = Replace(parcelNum, "-", "")
        If Len(parcelNum) < 8 Then Return ""
        Dim suffix As String
        suffix = IIf(Len(parcelNum) > 8, "-" & Mid(parcelNum, 9, 1), "")
        parcelNum = Mid(parcelNum, 1, 3) & "-" & Mid(parcelNum, 4, 2) & "-" & Mid(parcelNum, 6, 3)
        parcelNum = parcelNum & suffix
        Return parcelNum
    End Function

End Module
