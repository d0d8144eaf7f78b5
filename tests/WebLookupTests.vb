''' <summary>
''' Checks the county recorder and assessor pages opened from the record view, the record grid and
''' the map tab. Each one is checked by the in-program browser's title and address box. AwaitPage
''' pumps messages until a browser control is no longer busy. It is used before history navigation
''' and before reading a page's final address or file. The map test also reloads the map page under
''' a culture with a decimal comma.
''' </summary>
Public Class WebLookupTests

    Private ReadOnly Property Browser As myWebBrowser
        Get
            Return Forms.myWebBrowser
        End Get
    End Property

    ''' <summary>Waits (pumping messages) until the in-program browser has shown its page.</summary>
    Private Sub AwaitPage(ByVal page As Object)
        ' A thirty-second limit. The parameter is late-bound, so both the browser form's
        ' WebBrowser1 and the view's myBrowser can be passed.
        Dim deadline As Date = Now.AddSeconds(30)
        Do While page.IsBusy AndAlso Now < deadline
            System.Windows.Forms.Application.DoEvents()
        Loop
        ' Fails the test if the page was still loading when the deadline passed.
        Assert.False(page.IsBusy)
    End Sub

    <Fact>
    Public Sub RecordButtonsOpenTheCountyPagesAndTheBrowserWalksItsHistory()
        InstallWithRecords()
        OpenRecord("20140123456")
        Forms.SingleRecView.btnRecorder.PerformClick()
        Assert.Equal("Maricopa Recorder Document: 20140123456", Browser.Text)
        ' Only the start is compared, as the address carries more query text after the record
        ' number.
        Assert.StartsWith("http://recorder.maricopa.gov/recdocdata/GetRecDataDetail.aspx?rec=20140123456&suf=&", Browser.fldAddresses.Text)
        Forms.SingleRecView.btnRecMtgFile.PerformClick()
        Assert.Contains("rec=20061234567&", Browser.fldAddresses.Text)
        Forms.SingleRecView.btnParcel.PerformClick()
        Assert.Equal("Maricopa Assessor Parcel: 123-45-678A", Browser.Text)
        Assert.Equal("http://mcassessor.maricopa.gov/?s=123-45-678A", Browser.fldAddresses.Text)
        ' The assessor page finishes loading before going back, so the back step starts from a
        ' loaded page.
        AwaitPage(Browser.WebBrowser1)
        Browser.btnPrevious.PerformClick()
        Assert.Contains("rec=20061234567&", Browser.fldAddresses.Text)
        Browser.btnForward.PerformClick()
        Assert.Equal("http://mcassessor.maricopa.gov/?s=123-45-678A", Browser.fldAddresses.Text)
        AwaitPage(Browser.WebBrowser1)
        ' The control's own Url, not just the address box, must show the forward step was taken.
        Assert.Equal("http://mcassessor.maricopa.gov/?s=123-45-678A", Browser.WebBrowser1.Url.ToString())
        Browser.Close()
        GoHome()
    End Sub

    <Fact>
    Public Sub AssessorMapLinkOfARecordWithNoParcelOpensNothing()
        InstallWithRecords()
        ' Parcel is left at its empty default, so the record has no parcel.
        ImportRecords({"FileNumber=20140123457", "TrustorLast=GREEN"})
        OpenRecord("20140123457")
        Dim link As LinkLabel = Forms.SingleRecView.btnAssessorMap
        ' Calling the protected OnLinkClicked with the first link raises LinkClicked as a user's
        ' click on the label would.
        link.GetType().GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Assert.False(Browser.Visible)
        GoHome()
    End Sub

    <Fact>
    Public Sub GridDoubleClicksOpenPinalAndPimaPages()
        InstallWithRecords()
        OpenFromCriteria()
        ' Armed for a modal dialog that the double-click below opens.
        AnswerNextDialog("OK")
        DoubleClickCell(GridRowOf("County", "PINAL"), "FileNumber")
        ' File number 2014012345 is split into the year 2014 and the remaining digits 012345.
        Assert.Equal("http://pinalcountyaz.gov/Recorder/Pages/DocumentSearch.aspx?fy=2014&fn=012345", Browser.fldAddresses.Text)
        DoubleClickCell(GridRowOf("County", "PINAL"), "Parcel")
        Assert.Equal("Pinal Assessor Parcel: 123456789", Browser.Text)
        ' Parcel 123456789 is cut into 123, 45, 678 and 9 for the four query values.
        Assert.Equal("http://pinalcountyaz.gov/ASSESSOR/Pages/ParcelSearch.aspx?b=123&m=45&p=678&s=9", Browser.fldAddresses.Text)
        DoubleClickCell(GridRowOf("County", "PIMA"), "Parcel")
        Assert.Equal("http://www.asr.co.pima.az.us/links/frm_Parcel.aspx?parcel=987654321&taxyear=2015", Browser.fldAddresses.Text)
        Browser.Close()
        GoHome()
    End Sub

    <Fact>
    Public Sub MapTabLoadsTheFilledMapPage()
        InstallWithRecords()
        OpenRecord("20150040001")
        Dim view = Forms.SingleRecView
        view.tabContainer.SelectedTab = view.tabMap
        AwaitPage(view.myBrowser)
        Assert.EndsWith("MapIndex.htm", view.myBrowser.Url.LocalPath)
        Dim page As String = File.ReadAllText(view.myBrowser.Url.LocalPath)
        ' The coordinates are written with a dot and no space, as script number literals.
        Assert.Contains("LatLng(32.2226,-110.9747)", page)
        Assert.Contains("MapTypeId.ROADMAP", page)
        ' A culture with a decimal comma gives the map script the same numbers.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' German formatting uses a decimal comma; the Finally block restores the thread's culture
        ' even if an assert fails.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            ' Leaving the map tab and selecting it again makes the page load again under the new
            ' culture.
            view.tabContainer.SelectedIndex = 0
            view.tabContainer.SelectedTab = view.tabMap
            AwaitPage(view.myBrowser)
            Assert.Contains("LatLng(32.2226,-110.9747)", File.ReadAllText(view.myBrowser.Url.LocalPath))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        GoHome()
    End Sub

End Class
