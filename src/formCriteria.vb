Imports System.Data.OleDb

''' <summary>
''' Criteria form. It builds the query for the grid and single record views and keeps named searches
''' in the SavedSearches table. The row named by cSavedFormSearch holds the form's own state between
''' visits.
''' </summary>
Friend Class formCriteria
    Inherits System.Windows.Forms.Form
    Private Const cNoSearchSelected As String = " --- None Selected ---"
    ''' <summary>
    ''' Name of the autosave row. fillSavedSearches keeps it out of the list, and dates and the
    ''' report date are only restored for this row.
    ''' </summary>
    Private Const cSavedFormSearch As String = "SavedForm"
    Public gSearchesLoaded As String = ""
    Public flagLoadingRecView As Boolean
    Public flagLoadingSavedSearch As Boolean
    Private g As System.Drawing.Graphics

    Public Sub myLoad()
        'Call the query form
        Dim commandString As String
        Dim fields As String

        Me.Cursor = Cursors.WaitCursor

        'reset the menu to make sure it is up to date
        MDIForm.ResetMenus(2, True)

        ' Created once and kept. fillSavedSearches measures names with it, so it must exist before
        ' that call.
        If g Is Nothing Then g = Me.CreateGraphics()

        btnShowQuery.Visible = My.Settings.prefDebuggingMode

        'Update the fields from the config file
        CloseOleDBConnection()
        InitOleDBConnection()

        'Now get a set of all the cancel dates from the table currently in use
        'and set them into a combo box.
        fields = "[CancelDate],[PropertyZip],[PropertyCity],[County],[ReportDate],[Subdivision],[Trustee]"
        commandString = "Select " & fields & " From " & tableName & " Order By [ReportDate];"

        'make the cached table of this one field
        fillReportsTable(commandString)
        fillSavedSearches()
        getZipsAndCities()

        fillEquityPercent()

        ' Only the very first load starts from the top of the saved list; later loads restore the
        ' form as it was left on close.
        If MDIForm.fCriteria_TimesLoaded = 0 Then
            fldSavedSearches.SelectedIndex = 0
        Else
            Actual_LoadSavedSearch(cSavedFormSearch)
        End If
        Me.Cursor = Cursors.Default
        ' Counted after the load so the check above sees 0 on the first load.
        MDIForm.fCriteria_TimesLoaded = MDIForm.fCriteria_TimesLoaded + 1
    End Sub
    ''' <summary>
    ''' Resets to show everything, refills the lists and opens the grid straight away.
    ''' </summary>
    Public Sub frmCriteria_AllOptions()
        SelectAllOptions()
        getZipsAndCities()
        btnDatagrid_Click(btnDatagrid, New System.EventArgs())

    End Sub


    Private Sub formCriteria_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Saved with the default flag set. Actual_SaveSearch deletes any earlier row of this name
        ' first, and only this row keeps the report date. Every load after the first reloads it.
        Actual_SaveSearch(cSavedFormSearch, True)
        MDIForm.RemoveForm_FormsLoaded(Me.Name)
        MDIForm.ResetMenus(0, True)
        ' The splash screen only opens when closing is not part of main menu navigation or of
        ' opening a record view.
        If Not MDIForm.flagMainMenuNav And Not flagLoadingRecView Then MDIForm.OpenNewForm(SplashScreen)
        CloseOleDBConnection()
    End Sub


    Private Sub SelectAllOptions()
        'I added this so I could select every option on the first criteria load
        'this forces the program to display ALL records
        fldCounties.Text = ""
        fldTrustees.Text = ""
        btnActive.Checked = True
        btnInterested.Checked = False
        btnMailTo.Checked = False
        btnCourthouse.Checked = False
        btnTrusteeOffice.Checked = False
        btnMultiParcel.Checked = False
        btnPool.Checked = False

        ' Setting CheckState fires the CheckedChanged handlers, which check and lock every sub
        ' type.
        btnCommercial.CheckState = CheckState.Checked
        btnResidential.CheckState = CheckState.Checked

        fldValueMin.Text = "$0"
        fldValueMax.Text = "$1,000,000,000"
        fldMinBldg.Text = 0
        fldMinLot.Text = 0
        fldEquityPercent.Text = 0

        ' The sale window runs from now to 120 days ahead.
        dtSaleFrom.Value = Now()
        dtSaleTo.Value = DateAdd(DateInterval.Day, 120, Now())

        btnUseActionDate.Checked = False
        ' Setting Checked to the value it already has raises no CheckedChanged, so the handler is
        ' called directly to keep the action date pickers' Enabled state in step.
        btnUseActionDate_CheckedChanged(Me, New System.EventArgs())
        dtActionFrom.Value = Now
        dtActionTo.Value = DateAdd(DateInterval.Day, 120, Now())

        clearSelectedVals(fldCities)
        clearSelectedVals(fldZipCodes)
        lblToggleCities.Text = "Select All"
        lblToggleZips.Text = "Select All"

    End Sub
    Public Sub btnDatagrid_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDatagrid.Click
        Dim strSQL As String

        Me.Cursor = Cursors.WaitCursor
        ' Set before Me.Close so formCriteria_FormClosed does not open the splash screen while the
        ' next view is opening.
        flagLoadingRecView = True
        'build the query based on what options have been changed
        strSQL = modCriteria.queryBuild()

        'execute the query and sort it by the property address
        debugWrap(strSQL)

        ' A False result shows the alert and keeps this form open.
        If fillCriteriaTable(strSQL) Then

            ' Closing runs formCriteria_FormClosed, which saves the current criteria under
            ' cSavedFormSearch before the grid opens.
            Me.Close()
            MDIForm.OpenNewForm(formDataGrid)
            formDataGrid.myLoad("", "")

        Else
            CustomDialogBox.InitMyBox("Alert!", "The options you chose did not return any records." & vbCrLf & "Try changing your criteria and then try again!", "", "", "OK", 0, 3, False)
            CustomDialogBox.ShowDialog()
        End If
        flagLoadingRecView = False
        Me.Cursor = Cursors.Default

    End Sub


    Public Sub btnSingleRecView_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSingleRecView.Click
        Dim strSQL As String

        Me.Cursor = Cursors.WaitCursor
        flagLoadingRecView = True
        'build the query based on what options have been changed
        strSQL = modCriteria.queryBuild()

        'execute the query and sort it by the property address
        debugWrap(strSQL)
        If fillCriteriaTable(strSQL) Then
            Me.Close()
            MDIForm.OpenNewForm(SingleRecView)
            SingleRecView.myLoad(False)
        Else
            CustomDialogBox.InitMyBox("Alert!", "The options you chose did not return any records." & vbCrLf & "Try changing your criteria and then try again!", "", "", "OK", 0, 3, False)
            CustomDialogBox.ShowDialog()
        End If
        flagLoadingRecView = False
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnOtherSearches_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtherSearches.Click

        ' Set for the same reason as in the view buttons, so a close of this form during the
        ' switch skips the splash screen.
        flagLoadingRecView = True
        MDIForm.ResetAllForms()
        MDIForm.OpenNewForm(AdvancedSearch)
        AdvancedSearch.myLoad()
        flagLoadingRecView = False
    End Sub

    Private Sub lblToggleCities_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblToggleCities.Click
        Dim index As Short
        Dim selectAll As Boolean

        'If it is say Select All then turn them all of
        'if they are NOT all selected, then we will turn them all on
        If lblToggleCities.Text = "Select All" Then
            lblToggleCities.Text = "Select None"
            selectAll = True
        Else
            lblToggleCities.Text = "Select All"
        End If

        For index = 0 To fldCities.Items.Count - 1
            Me.fldCities.SetSelected(index, selectAll)
        Next

    End Sub

    Private Sub lblToggleZips_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblToggleZips.Click
        Dim index As Short
        Dim selectAll As Boolean

        'If it is say Select All then turn them all of
        'if they are NOT all selected, then we will turn them all on
        If lblToggleZips.Text = "Select All" Then
            lblToggleZips.Text = "Select None"
            selectAll = True
        Else
            lblToggleZips.Text = "Select All"
        End If

        For index = 0 To fldZipCodes.Items.Count - 1
            Me.fldZipCodes.SetSelected(index, selectAll)
        Next

    End Sub

    ''' <summary>
    ''' While the parent is checked, its sub types are checked and locked. Unchecking the parent
    ''' clears them and unlocks them for single choices.
    ''' </summary>
    Private Sub btnResidential_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResidential.CheckedChanged
        'This makes it so if you check the prop type 'Residential' it should also check
        'all of the Residential sub types
        Dim myBool As Boolean

        myBool = btnResidential.Checked

        btn24Plex.Checked = myBool
        btn24Plex.Enabled = Not myBool
        btnCondo.Checked = myBool
        btnCondo.Enabled = Not myBool
        btnMobile.Checked = myBool
        btnMobile.Enabled = Not myBool
        btnSFR.Checked = myBool
        btnSFR.Enabled = Not myBool
    End Sub
    Private Sub btnCommercial_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCommercial.CheckedChanged
        'This makes it so if you check the prop type 'Commercial' it should also check
        'all of the Commercial sub types
        Dim myBool As Boolean

        myBool = btnCommercial.Checked

        btnAgricultural.Checked = myBool
        btnAgricultural.Enabled = Not myBool
        btnApartment.Checked = myBool
        btnApartment.Enabled = Not myBool
        btnIndustrial.Checked = myBool
        btnIndustrial.Enabled = Not myBool
        btnVacant.Checked = myBool
        btnVacant.Enabled = Not myBool
        btnOther.Checked = myBool
        btnOther.Enabled = Not myBool
    End Sub

    Private Sub btnClearInterested_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearInterested.Click
        'clear out any record that is marked for tagged Interested
        Dim tmp As Long

        ' Clears the flag on every row of InputTable, not only rows matching the criteria. The
        ' returned count is shown to the user.
        tmp = doQueryCmdUsingConnection("Update [InputTable] Set [Interested] = False Where [Interested] = True;", True)
        CustomDialogBox.InitMyBox("Confirmation", "Cleared " & CStr(tmp) & " number of records marked as interested.", "", "", "Ok", 0, 3, False)
        CustomDialogBox.ShowDialog()
    End Sub

    Private Sub btnClearAllMailTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAllMailTo.Click
        'clear out any record that is marked for tagged Mail To
        Dim tmp As Long

        tmp = doQueryCmdUsingConnection("Update [InputTable] Set [MailTo] = False Where [MailTo] = True;", True)
        CustomDialogBox.InitMyBox("Confirmation", "Cleared " & CStr(tmp) & " number of records marked to be mailed to.", "", "", "Ok", 0, 3, False)
        CustomDialogBox.ShowDialog()

    End Sub

    ''' <summary>
    ''' Selecting all on focus lets a new number replace the old one, since KeyDown blocks most
    ''' editing keys.
    ''' </summary>
    Private Sub fldMinBldg_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fldMinBldg.GotFocus
        fldMinBldg.SelectAll()
    End Sub

    Private Sub fldMinBldg_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fldMinBldg.Leave
        Dim tStr As String

        tStr = fldMinBldg.Text
        tStr = Replace(tStr, ",", "")
        ' Example: "12,500" becomes "12500", then "12,500" again. Commas are put back on every
        ' Leave. Empty or non-numeric text is left as it is; the query then has no size filter.
        If IsNumeric(tStr) Then fldMinBldg.Text = FormatNumber(tStr, 0)

    End Sub

    Private Sub fldMinLot_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fldMinLot.GotFocus
        fldMinLot.SelectAll()
    End Sub

    Private Sub fldMinLot_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fldMinLot.Leave
        Dim tStr As String

        tStr = fldMinLot.Text
        tStr = Replace(tStr, ",", "")
        If IsNumeric(tStr) Then fldMinLot.Text = FormatNumber(tStr, 0)

    End Sub

    Private Sub fldValueMax_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fldValueMax.GotFocus
        fldValueMax.SelectAll()
    End Sub
    Private Sub fldValueMax_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fldValueMax.KeyDown, fldMinBldg.KeyDown, fldMinLot.KeyDown, fldValueMin.KeyDown

        ' Only digits, Delete, Backspace, Enter and the arrow keys get through; everything else is
        ' swallowed. Modifiers are not checked, so Shift plus a number key still passes.
        If (e.KeyCode >= Keys.NumPad0) And (e.KeyCode <= Keys.NumPad9) Then Exit Sub
        If (e.KeyCode >= Keys.D0) And (e.KeyCode <= Keys.D9) Then Exit Sub

        ' other commands: 
        If e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Or e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Return Then Exit Sub
        ' shift-tab did not fire event 
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then Exit Sub

        e.SuppressKeyPress = True
        e.Handled = True
    End Sub
    Private Sub fldValueMax_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fldValueMax.Leave
        Dim tStr As String

        tStr = fldValueMax.Text
        ' Example: "$1,000,000" becomes "1000000", and FormatCurrency with no decimals turns it
        ' back into "$1,000,000" in the current culture's currency format. Cents are rounded to
        ' whole dollars. Empty or non-numeric text is left as it is; the query then has no amount
        ' filter.
        tStr = Replace(Replace(tStr, "$", ""), ",", "")
        If IsNumeric(tStr) Then fldValueMax.Text = FormatCurrency(tStr, 0)

    End Sub
    Private Sub fldValueMin_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fldValueMin.GotFocus
        fldValueMin.SelectAll()
    End Sub

    Private Sub fldValueMin_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fldValueMin.Leave
        Dim tStr As String

        tStr = fldValueMin.Text
        tStr = Replace(Replace(tStr, "$", ""), ",", "")
        If IsNumeric(tStr) Then fldValueMin.Text = FormatCurrency(tStr, 0)

    End Sub

    Private Sub btnShowQuery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowQuery.Click
        Dim mystring As String

        mystring = modCriteria.queryBuild()
        formShowQuery.Show()
        formShowQuery.SetText(mystring)

    End Sub

    Private Sub btnUseActionDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUseActionDate.CheckedChanged
        Dim tBool As Boolean
        tBool = btnUseActionDate.Checked
        dtActionFrom.Enabled = tBool
        dtActionTo.Enabled = tBool
    End Sub

    Private Sub btnClearForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearForm.Click
        ' Setting index 0 raises SelectedIndexChanged, which loads that entry, or resets the form
        ' when the entry is the placeholder.
        If fldSavedSearches.SelectedIndex > 0 Then
            fldSavedSearches.SelectedIndex = 0
        Else
            SelectAllOptions()
        End If
    End Sub
    Public Sub getZipsAndCities()
        'This procedure goes to the table,ONCE, and finds all of the zip codes,
        'cities, counties and reports then marries those to the empty combo boxes 
        Dim myZips As Object
        Dim myCities As Object
        Dim myReports As Object
        Dim myCounties As Object
        Dim myTrustees As Object
        Dim cityHoldStr As String = ""
        Dim countyHoldStr As String = ""
        Dim reportHoldStr As String = ""
        ' Trustees are matched with a ; on both sides, so a name only counts as seen when the
        ' whole name is present. The leading ; gives the first name a delimiter too. Example:
        ' ";SMITH;" is not found in ";SMITH JONES;".
        Dim trusteeHoldStr As String = ";"
        Dim zipHoldStr As String = ""
        Dim cancelDate As String
        Dim propZip As String = ""
        Dim propCity As String = ""
        Dim propCounty As String = ""
        Dim propReportDate As String = ""
        Dim propTrustee As String = ""

        Dim count As Long = 0

        For count = 0 To dtReports.Rows.Count - 1
            cancelDate = nz(dtReports.Rows(count).Item("CancelDate"), Nothing)
            propZip = nz(dtReports.Rows(count).Item("PropertyZip"), Nothing)
            propCity = nz(dtReports.Rows(count).Item("PropertyCity"), Nothing)
            propCounty = nz(dtReports.Rows(count).Item("County"), Nothing)
            propReportDate = nz(dtReports.Rows(count).Item("reportDate"), Nothing)
            propTrustee = nz(dtReports.Rows(count).Item("Trustee"), Nothing)

            ' Dates are formatted before the duplicate check so the same day counts once, and so
            ' LoadASearch can find the entry with FindString.
            If propReportDate <> "" Then propReportDate = formatDate(propReportDate)
            If propZip <> "" And InStr(zipHoldStr, propZip) = 0 Then zipHoldStr = propZip & " " & zipHoldStr
            If propCity <> "" And InStr("|" & cityHoldStr, "|" & propCity & "|") = 0 Then cityHoldStr = propCity & "|" & cityHoldStr
            If propCounty <> "" And InStr("|" & countyHoldStr, "|" & propCounty & "|") = 0 Then countyHoldStr = propCounty & "|" & countyHoldStr
            If propTrustee <> "" And InStr(trusteeHoldStr, ";" & propTrustee & ";") = 0 Then trusteeHoldStr = trusteeHoldStr & propTrustee & ";"
            'Only records without a cancel date add to the list of report dates
            If cancelDate = "" Then
                ' New dates go in front, so with rows ordered by ReportDate the list ends up
                ' newest first, below "<All Dates>".
                If propReportDate <> "" And InStr(reportHoldStr, propReportDate) = 0 Then reportHoldStr = Trim(propReportDate & "|" & reportHoldStr)
            End If
        Next

        'add stuff
        reportHoldStr = "<All Dates>" & "|" & reportHoldStr

        'Clear out the comboBoxes from the previous incarnation
        fldZipCodes.Items.Clear()
        fldCities.Items.Clear()
        fldCounties.Items.Clear()
        fldReports.Items.Clear()
        fldTrustees.Items.Clear()

        myZips = Split(zipHoldStr, " ")
        For Each zip As Object In myZips
            ' Split gives empty pieces for the trailing delimiter and for an empty table; those
            ' are skipped.
            If zip <> "" Then fldZipCodes.Items.Add(zip)
        Next

        myCities = Split(cityHoldStr, "|")
        For Each city As Object In myCities
            If city <> "" Then fldCities.Items.Add(city)
        Next

        myCounties = Split(countyHoldStr, "|")
        For Each county As Object In myCounties
            If county <> "" Then fldCounties.Items.Add(county)
        Next

        myTrustees = Split(trusteeHoldStr, ";")
        For Each trustee As Object In myTrustees
            If trustee <> "" Then fldTrustees.Items.Add(trustee)
        Next

        myReports = Split(reportHoldStr, "|")

        For Each report As Object In myReports
            If Len(report) > 0 Then fldReports.Items.Add(report)
        Next

        fldReports.SelectedItem = "<All Dates>"

    End Sub
    Private Sub fillEquityPercent()
        Dim i As Integer

        fldEquityPercent.Items.Clear()
        ' 0 to 100 in steps of 10 gives 11 entries, matching MaxDropDownItems, so the whole list
        ' shows without scrolling.
        For i = 0 To 100 Step 10
            fldEquityPercent.Items.Add(i)
        Next i
        fldEquityPercent.Text = 0

    End Sub
    Private Sub fillPropTypes()

    End Sub
    Private Sub fillSavedSearches()
        'Loop through the savedSearches and see if there is a record there..
        Dim myString As String
        Dim myOleDBComand As OleDb.OleDbCommand
        Dim myOleDBReader As OleDb.OleDbDataReader
        Dim foundSearchName As String
        Dim largest As Integer
        Dim thisWidth As Integer

        myString = "SELECT [NameOfSearch] from SavedSearches Order by [NameOfSearch];"

        myOleDBComand = New OleDb.OleDbCommand(myString, myOleDBConnection)

        myOleDBReader = myOleDBComand.ExecuteReader()

        'Get the widest string in the stuff 
        fldSavedSearches.Items.Clear()
        While myOleDBReader.Read() = True
            foundSearchName = myOleDBReader("NameOfSearch")
            ' The form's own autosave row is kept out of the list.
            If foundSearchName <> cSavedFormSearch Then
                ' The drop-down width becomes the widest listed name plus 10 pixels.
                thisWidth = g.MeasureString(foundSearchName, fldSavedSearches.Font).Width + 10
                If thisWidth > largest Then largest = thisWidth
                fldSavedSearches.Items.Add(foundSearchName)
                gSearchesLoaded = gSearchesLoaded & "|" & foundSearchName
            End If
        End While
        fldSavedSearches.DropDownWidth = largest
        myOleDBReader.Close()


        ' Leaves nothing selected after a refill; the selection handler exits on a negative index.
        If fldSavedSearches.Items.Count > 0 Then fldSavedSearches.SelectedIndex = -1
    End Sub
    Private Sub btnAddSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddSearch.Click
        'Step one, check if it is their default search
        Dim answer As Integer
        Dim isDefault As Boolean
        Dim forceNew As Boolean = False

        Dim nameSearch As String
        Dim nameOfSearchWIP As String

        'start the connection so we can query stuff
        InitOleDBConnection()

        'Get the name of your search
        nameOfSearchWIP = fldSavedSearches.Text
        If nameOfSearchWIP = "" Then GoTo getNewName
        nameOfSearchWIP = Replace(nameOfSearchWIP, """", "")
        nameOfSearchWIP = Replace(nameOfSearchWIP, "'", "")


        'Get if it is a Default Search or not
        'Returns -1 if error, 0 if it is NOT and was found, 1 if it IS and found
        answer = isSavedSearchADefault(nameOfSearchWIP)

        'Set up a flag of whether this is the case
        isDefault = IIf(answer = 1, True, False)

        If isDefault And forceNew Then GoTo getNewName

        If answer > -1 Then
            ' The placeholder name is never saved over; a real name is always asked for.
            If nameOfSearchWIP = cNoSearchSelected Then GoTo getNewName

            'Get the answer and delete the existing item if it is not default
            Dim msg As String
            Dim overwriteChoice As MsgBoxResult 'Enum of MsgBoxResults.


            msg = "Do you wish to overwrite your old search or make a new search?"
            If isDefault Then msg = msg & vbCrLf & "This is a default search!"

            'msgbox displays the options and returns a MsgBoxResults as an integer
            CustomDialogBox.InitMyBox("Overwrite?", msg, "Cancel", "New Search", "Overwrite", 0, 3, False)
            overwriteChoice = CustomDialogBox.ShowDialog()
            If overwriteChoice = MsgBoxResult.Yes Then
                ' Passing False removes the row even when it is a default search. The re-insert
                ' below keeps isDefault, so an overwritten default stays a default.
                deleteSavedSearchByName(nameOfSearchWIP, False)
                My.Application.DoEvents()
            ElseIf overwriteChoice = MsgBoxResult.No Then
                'they want to do a new save search
                GoTo getNewName
            Else
                'cancel
                Exit Sub
            End If
        End If
        ' A name that was not found (answer -1) skips the question and is saved as typed.
        GoTo saveSearch

getNewName:
        'Ask for the name of the search to save
        CustomDialogBox.InitMyQuestionBox("Save As?", "Please enter the name of your Saved Search..", "", "Save", "Cancel", "", 1)

        If CustomDialogBox.ShowDialog() = Windows.Forms.DialogResult.Yes Then
            'Get the new name
            Dim newName As String
            newName = Replace(CustomDialogBox.actualAnswer, "'", "")
            'blank
            If newName = "" Then Exit Sub
            'a different name is no longer the default search
            If nameOfSearchWIP <> newName Then isDefault = False
            nameOfSearchWIP = newName
        Else
            Exit Sub
        End If

saveSearch:
        nameSearch = nameOfSearchWIP

        'Do the save search
        answer = Actual_SaveSearch(nameSearch, isDefault)

        'Refill the saved searches
        fillSavedSearches()

        'Select it
        If answer > 0 Then fldSavedSearches.SelectedItem = nameSearch


    End Sub

    ''' <summary>
    ''' Returns the number of rows inserted, or 0 when the insert failed. Dates, money and sizes go
    ''' into the SQL text, while the text fields go in as parameters.
    ''' </summary>
    Private Function Actual_SaveSearch(ByVal nameSearch As String, ByVal isDefaultSearch As Boolean) As Integer
        'This function actually does the saving to the database, to prevent the saving
        'of any searches, call this with the searchName "SavedForm"
        'is default flag is marked True if it is a new Default search
        Dim countSavedSearches As Long

        Dim mySearchName As Object
        Dim countyString, selectionsString, reportDate As String
        Dim flagUseActionDate As Boolean
        Dim propTypeString, propCodeString As String
        Dim equityPercent As String
        Dim actionDateFrom, actionDateTo As String
        Dim saleDateFrom, saleDateTo As String
        Dim tmpValueFrom As String
        Dim tmpValueTo As String
        Dim zipList, cityList As String
        Dim lotMinsq, bldgMinSq, TrusteeName As String
        Dim InsertFieldsArr() As String
        Dim InsertFields As String
        Dim InsertQuery As String
        Dim ConnectionIsOpen As Boolean

        mySearchName = Replace(Replace(fldSavedSearches.Text, "'", ""), """", "")
        'Get the variables on the form
        countyString = Mid(fldCounties.Text, 1, 3)
        ' Each letter must match the InStr checks in LoadASearch. Pool is H here. This C for
        ' Courthouse is separate from the C in propTypeString.
        selectionsString = IIf(btnInterested.Checked, "I", "") & IIf(btnActive.Checked, "A", "") & IIf(btnMailTo.Checked, "M", "") & IIf(btnCourthouse.Checked, "C", "") &
            IIf(btnTrusteeOffice.Checked, "T", "") & IIf(btnMultiParcel.Checked, "P", "") & IIf(btnPool.Checked, "H", "")
        propTypeString = IIf(btnResidential.Checked, "R", "") & IIf(btnCommercial.Checked, "C", "")
        equityPercent = IIf(IsNumeric(fldEquityPercent.Text), fldEquityPercent.Text, "NULL")

        propCodeString = queryPropTypes(True)

        saleDateFrom = formatDate(dtSaleFrom.Value)
        saleDateTo = formatDate(dtSaleTo.Value)

        flagUseActionDate = btnUseActionDate.Checked
        actionDateFrom = formatDate(dtActionFrom.Value)
        actionDateTo = formatDate(dtActionTo.Value)

        tmpValueFrom = fldValueMin.Text
        ' Strips "$" and "," so the formatted text becomes a number. Example: "$250,000"
        ' becomes "250000". Empty or non-numeric text is stored as NULL.
        tmpValueFrom = Replace(Replace(tmpValueFrom, "$", ""), ",", "")
        tmpValueFrom = IIf(IsNumeric(tmpValueFrom), tmpValueFrom, "NULL")

        tmpValueTo = fldValueMax.Text
        tmpValueTo = Replace(Replace(tmpValueTo, "$", ""), ",", "")
        tmpValueTo = IIf(IsNumeric(tmpValueTo), tmpValueTo, "NULL")

        bldgMinSq = fldMinBldg.Text
        bldgMinSq = Replace(bldgMinSq, ",", "")
        bldgMinSq = IIf(IsNumeric(bldgMinSq), bldgMinSq, "NULL")
        lotMinsq = fldMinLot.Text
        lotMinsq = Replace(lotMinsq, ",", "")
        lotMinsq = IIf(IsNumeric(lotMinsq), lotMinsq, "NULL")

        TrusteeName = fldTrustees.Text

        'Do the Zip Codes
        zipList = getSelectedVals(fldZipCodes)
        cityList = getSelectedVals(fldCities)

        'Get the date Selections
        reportDate = fldReports.Text
        ' Only the autosave row keeps a report date, as an Access #date# literal; named searches
        ' store NULL.
        reportDate = IIf(nameSearch = cSavedFormSearch And IsDate(reportDate), "#" & reportDate & "#", "NULL")

        'First we insert the values
        InsertFieldsArr = {"NameOfSearch", "Counties", "Selections", "propType", "SaleFrom", "SaleTo", "ValueFrom", "ValueTo", "Zips", "Cities", "DefaultSearch", "PropCodes", "EquityPercent",
            "ActionSelected", "ActionFrom", "ActionTo", "SavedSearch", "Trustee", "BldgMinSqFeet", "LotMinSqFeet", "ReportDate"}

        InsertFields = makeListForInsertSQL(InsertFieldsArr, "[", "]")

        ' OLE DB ignores the parameter names and fills each ? by position. The AddWithValue calls
        ' below must stay in the same order as the nine ? marks: NameOfSearch, Counties,
        ' Selections, propType, Zips, Cities, PropCodes, SavedSearch, Trustee. Dates, numbers and
        ' flags are written into the text instead, and a Boolean concatenates as True or False.
        InsertQuery = "Insert Into SavedSearches " & InsertFields &
                                        " VALUES " &
                                        "(?, ?, ?, ?, " &
                                        "#" & saleDateFrom & "#, #" & saleDateTo & "#, " & tmpValueFrom & ", " & tmpValueTo & ", ?, ?, " & isDefaultSearch &
                                         ", ?, " & equityPercent & "," & flagUseActionDate & ",# " & actionDateFrom & "#, #" & actionDateTo & "#, ?, " &
                                          "?, " & bldgMinSq & ", " & lotMinsq & ", " & reportDate & ");"


        ' Named searches go straight to the insert. The autosave row always removes its earlier
        ' copy first.
        If nameSearch <> cSavedFormSearch Then GoTo insertSearch

deleteSearch:
        'delete whatever might be there with the same name
        deleteSavedSearchByName(nameSearch, False)
        My.Application.DoEvents()

insertSearch:
        'Insert it
        ConnectionIsOpen = gIsConnectionOpen 'keep track of our connection prior to opening
        InitOleDBConnection() 'open connection (or not, if already open)

        myOLEDBCommand = New OleDb.OleDbCommand(InsertQuery, myOleDBConnection)
        myOLEDBCommand.Parameters.AddWithValue("@NameOfSearch", nameSearch)
        myOLEDBCommand.Parameters.AddWithValue("@Counties", countyString)
        myOLEDBCommand.Parameters.AddWithValue("@Selections", selectionsString)
        ' The propType column gets the R/C parent letters and PropCodes gets the
        ' queryPropTypes(True) string. LoadASearch reads PropType into PropTypes and PropCodes
        ' into Propcodes, so the pair is read back the same way round.
        myOLEDBCommand.Parameters.AddWithValue("@propType", propTypeString)
        myOLEDBCommand.Parameters.AddWithValue("@Zips", zipList)
        myOLEDBCommand.Parameters.AddWithValue("@Cities", cityList)
        myOLEDBCommand.Parameters.AddWithValue("@PropCodes", propCodeString)
        myOLEDBCommand.Parameters.AddWithValue("@SavedSearch", CStr(mySearchName))
        myOLEDBCommand.Parameters.AddWithValue("@Trustee", TrusteeName)
        'Fire the answer away.
        Try
            countSavedSearches = myOLEDBCommand.ExecuteNonQuery 'execute the insert command
            My.Application.DoEvents()
        Catch ex As Exception

            ' A duplicate key error sends control back to delete the old row and insert again.
            If InStr(ex.Message, "duplicate") > 0 Then 'duplicate: remove the old one and insert again
                ' Finally still runs before this jump, disposing the command and perhaps closing
                ' the connection, so insertSearch builds a fresh command and reopens the
                ' connection as needed.
                GoTo deleteSearch
            Else
                CustomDialogBox.InitMyBox("Alert", "Unable to add search!" & vbCrLf _
                                          & ex.Message, "", "", "Ok", 0, 3, False)
                CustomDialogBox.ShowDialog()
            End If


        Finally
            myOLEDBCommand.Dispose() 'dispose of our command
            If Not ConnectionIsOpen Then CloseOleDBConnection() 'only close the connection if it was previously closed
        End Try


        ' Stays 0 when the insert threw, so btnAddSearch_Click does not reselect the name.
        Return CInt(countSavedSearches)

    End Function

    Private Sub btnDeleteSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteSearch.Click
        'Delete a Saved Search
        'get Saved search
        Dim thisSearch As String
        Dim Response As Windows.Forms.DialogResult
        Dim myString As String

        thisSearch = fldSavedSearches.Text

        'should never happen
        If thisSearch = "" Then Exit Sub

        CustomDialogBox.InitMyBox("Confirm Delete?", "Do you really wish to remove '" & thisSearch & "'?", "Cancel", "No", "Yes", 0, 1, False)
        Response = CustomDialogBox.ShowDialog()
        'Apparently there is a bug where it will delete a system search- so now the delete
        'only removes searches that are not system searches

        If Response = Windows.Forms.DialogResult.Yes Then
            'start the connection so fillSavedSearches can query it
            InitOleDBConnection()
            'delete this sucka!
            Dim TheRecordsAffected As Long = deleteSavedSearchByName(thisSearch, True)

            'Dead Reckon the current one and refill it
            fillSavedSearches()

            'Now set the current one to the cancel one.
            If fldSavedSearches.Items.Count > 0 Then fldSavedSearches.SelectedIndex = 0

        End If

    End Sub

    Private Sub fldSavedSearches_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles fldSavedSearches.SelectedIndexChanged
        'Tempted to disable in constructor, screws up refresh (refill)
        If flagLoadingSavedSearch Then Exit Sub
        ' A negative index comes from the refill in fillSavedSearches and from Items.Clear.
        If fldSavedSearches.SelectedIndex < 0 Then Exit Sub

        Dim searchname As String = fldSavedSearches.Items(fldSavedSearches.SelectedIndex)
        If searchname = "" Then Exit Sub
        If searchname = cNoSearchSelected Then
            'clear everything
            SelectAllOptions()
            Exit Sub
        End If

        Actual_LoadSavedSearch(searchname)

    End Sub

    Private Sub Actual_LoadSavedSearch(ByVal searchname As String)
        'Go to the file, load up the item
        Dim sqlcommand As String
        Dim reader As OleDb.OleDbDataReader
        Dim dbcommand As OleDb.OleDbCommand

        sqlcommand = "Select [SavedSearch],[Counties],[Selections],[PropCodes],[PropType],[SaleFrom],[ValueFrom],[ValueTo],[SaleTo],[ActionSelected],[ActionFrom],[ActionTo],[Zips],[Cities],[EquityPercent],[Trustee],[BldgMinSqFeet],[LotMinSqFeet],[ReportDate] From SavedSearches Where [NameOfSearch] = ?;"

        InitOleDBConnection()
        dbcommand = New OleDb.OleDbCommand(sqlcommand, myOleDBConnection)
        dbcommand.Parameters.AddWithValue("@NameOfSearch", searchname)

        reader = dbcommand.ExecuteReader()

        'Read the One item, let it fly.

        'It is possible they deleted all searches, so you would have zero searches listed.
        reader.Read()
        ' There are no rows when the name is not found; the form is then left unchanged.
        ' SavedSearch is only passed on for the autosave row, so the combo box gets back the name
        ' it showed when the form closed.
        If reader.HasRows Then
            'fill the fields to the current values
            LoadASearch(searchname, IIf(searchname = cSavedFormSearch, nz(reader("SavedSearch"), Nothing), ""), UCase(nz(reader("Counties"), Nothing)), _
                                      nz(reader("Selections"), Nothing), nz(reader("PropCodes"), Nothing), nz(reader("PropType"), Nothing), _
                                      nz(reader("SaleFrom"), Nothing), nz(reader("SaleTo"), Nothing), _
                                      nz(reader("ActionSelected"), False), nz(reader("ActionFrom"), Nothing), nz(reader("ActionTo"), Nothing), _
                                      nz(reader("ValueFrom"), Nothing), nz(reader("ValueTo"), Nothing), _
                                      nz(reader("Zips"), Nothing), nz(reader("Cities"), Nothing), nz(reader("EquityPercent"), Nothing), _
                                      nz(reader("Trustee"), Nothing), _
                                      nz(reader("BldgMinSqFeet"), Nothing), nz(reader("LotMinSqFeet"), Nothing), nz(reader("ReportDate"), Nothing))
        End If
        reader.Close()
        CloseOleDBConnection()

    End Sub

    Private Sub LoadASearch(ByVal searchName As String, ByVal SavedSearch As String, ByVal Counties As String, ByVal Selections As String, Propcodes As String,
                            ByVal PropTypes As String, ByVal SaleFrom As String, ByVal SaleTo As String,
                             ByVal ActionSelected As Boolean, ByVal ActionFrom As String, ByVal ActionTo As String,
                             ByVal ValueFrom As String, ByVal ValueTo As String,
                             ByVal Zips As String, ByVal Cities As String, ByVal equityPercent As String, ByVal Trustee As String,
                             ByVal BldgMinSqFeet As String, ByVal LotMinSqFeet As String, ByVal repDate As String)
        Dim itemNumber As Integer
        Dim theZips() As String
        Dim theCities() As String

        Dim Item As String
        Dim thePosition As Integer
        'Load the search
        If SavedSearch <> "" Then
            ' The flag stops fldSavedSearches_SelectedIndexChanged from loading the chosen search
            ' over the form state being restored here.
            flagLoadingSavedSearch = True
            fldSavedSearches.SelectedItem = SavedSearch
            flagLoadingSavedSearch = False
        End If

        'Set the county
        If Counties = "MAR" Then
            fldCounties.Text = "MARICOPA"
        End If
        If Counties = "PIN" Then
            fldCounties.Text = "PINAL"
        End If
        If Counties = "PIM" Then
            fldCounties.Text = "PIMA"
        End If
        If Counties = "" Then
            fldCounties.Text = ""
        End If

        'Make the checked boxes
        btnInterested.Checked = InStr(Selections, "I") > 0
        btnActive.Checked = InStr(Selections, "A") > 0
        btnMailTo.Checked = InStr(Selections, "M") > 0
        btnCourthouse.Checked = InStr(Selections, "C") > 0
        btnTrusteeOffice.Checked = InStr(Selections, "T") > 0
        btnMultiParcel.Checked = InStr(Selections, "P") > 0
        btnPool.Checked = InStr(Selections, "H") > 0

        ' The parent boxes go first because their CheckedChanged handlers overwrite every sub
        ' type. Setting them after the letter codes would wipe the saved sub type choices.
        btnCommercial.Checked = InStr(PropTypes, "C") > 0
        btnResidential.Checked = InStr(PropTypes, "R") > 0

        btnVacant.Checked = InStr(Propcodes, "A") > 0
        btnSFR.Checked = InStr(Propcodes, "B") > 0
        btnCondo.Checked = InStr(Propcodes, "C") > 0
        btn24Plex.Checked = InStr(Propcodes, "D") > 0
        btnApartment.Checked = InStr(Propcodes, "E") > 0
        btnIndustrial.Checked = InStr(Propcodes, "F") > 0
        btnAgricultural.Checked = InStr(Propcodes, "G") > 0
        btnMobile.Checked = InStr(Propcodes, "H") > 0
        btnOther.Checked = InStr(Propcodes, "I") > 0

        ' Special condition for the saved form
        If searchName = cSavedFormSearch Then
            dtSaleFrom.Value = SaleFrom
            dtSaleTo.Value = SaleTo
            btnUseActionDate.Checked = ActionSelected
            ' Called directly for the same reason as in SelectAllOptions, since the box may
            ' already hold the restored value.
            btnUseActionDate_CheckedChanged(Me, New System.EventArgs())
            dtActionFrom.Value = ActionFrom
            dtActionTo.Value = ActionTo
        End If

        fldEquityPercent.Text = equityPercent

        ' A box saved empty is stored as NULL and comes back as "", which is shown as it was.
        fldValueMin.Text = If(IsNumeric(ValueFrom), FormatCurrency(ValueFrom, 0), "")
        fldValueMax.Text = If(IsNumeric(ValueTo), FormatCurrency(ValueTo, 0), "")

        ' Cleared first so only the saved values end up selected. Saved zips or cities no longer
        ' in the list are skipped.
        clearSelectedVals(fldZipCodes)
        theZips = Split(Zips, "|")
        For Each Item In theZips
            thePosition = fldZipCodes.Items.IndexOf(Item)
            If thePosition > -1 Then fldZipCodes.SetSelected(thePosition, True)
        Next

        clearSelectedVals(fldCities)
        theCities = Split(Cities, "|")
        For Each Item In theCities
            thePosition = fldCities.Items.IndexOf(Item)
            If thePosition > -1 Then fldCities.SetSelected(thePosition, True)
        Next

        fldTrustees.Text = Trustee

        fldMinBldg.Text = If(IsNumeric(BldgMinSqFeet), FormatNumber(BldgMinSqFeet, 0), "")
        fldMinLot.Text = If(IsNumeric(LotMinSqFeet), FormatNumber(LotMinSqFeet, 0), "")

        'select the date
        If (searchName = cSavedFormSearch Or SavedSearch = cNoSearchSelected) And IsDate(repDate) Then
            repDate = formatDate(repDate)
            ' FindString matches by prefix and returns -1 when nothing matches, which leaves no
            ' report selected.
            itemNumber = fldReports.FindString(repDate)
            fldReports.SelectedIndex = itemNumber
        End If
    End Sub

    ''' <summary>
    ''' Returns the selected items joined with "|", the form LoadASearch splits again, or empty when
    ''' nothing is selected. Example: "85001|85003".
    ''' </summary>
    Private Function getSelectedVals(ByRef theField As System.Windows.Forms.ListBox) As String
        Dim returnStr As String = ""
        'This fixes the strange problem of looping through a 
        'combo box but it does NOT use index rather it uses the variable
        Dim curVal As String


        For Each curVal In theField.SelectedItems
            returnStr = IIf(returnStr <> "", returnStr & "|" & curVal, curVal)
        Next
        Return returnStr

    End Function

    ''' <summary>
    ''' Returns the number of rows removed, or 0 on any error. With onlyUserSearches True, rows
    ''' flagged DefaultSearch are left in place.
    ''' </summary>
    Private Function deleteSavedSearchByName(ByVal searchName As String, ByVal onlyUserSearches As Boolean) As Long
        'Removes the saved search with this name; optionally leaves default searches alone
        Dim sql As String = "Delete * From SavedSearches Where [NameOfSearch] = ?" & IIf(onlyUserSearches, " AND [DefaultSearch] = FALSE;", ";")
        Dim wasOpen As Boolean = gIsConnectionOpen
        InitOleDBConnection()
        Using cmd As New OleDb.OleDbCommand(sql, myOleDBConnection)
            cmd.Parameters.AddWithValue("@NameOfSearch", searchName)
            Try
                Return cmd.ExecuteNonQuery()
            Catch ex As Exception
                Return 0
            Finally
                If Not wasOpen Then CloseOleDBConnection()
            End Try
        End Using
    End Function

    Private Sub clearSelectedVals(ByRef theField As System.Windows.Forms.ListBox)
        Dim index As Integer

        'Clear out any selections
        For index = 0 To theField.Items.Count - 1
            theField.SetSelected(index, False)
        Next
        Exit Sub
    End Sub
End Class
