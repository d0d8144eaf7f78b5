' A form that shows and edits one record at a time from the rows of an OLE DB query, with every
' field control bound through one BindingSource. myLoad binds the fields once by calling bindForm,
' which fills a DataTable from gQryStrCriteria and binds each control through SetDataFields. Each
' change of the current row loads the multi-parcel list, saves the table with SaveToDB, refreshes
' the map tab and shows or hides the recorder buttons. Under Mono, shownRow and shownValues hold
' what each field was filled with, so that SaveToDB writes back only the fields the user changed.
' On close the form saves, releases its data objects and returns to the grid or the criteria form.
Imports System.Data.OleDb


Partial Public Class SingleRecView

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that the Handles clauses of bindAmount_Format and bindAmount_Parse
    ''' attach to these bindings as soon as SetDataFields assigns them.
    ''' </summary>
    Private WithEvents bindAssessorFCV As System.Windows.Forms.Binding
    Private WithEvents bindCompValue As System.Windows.Forms.Binding
    Private WithEvents bindEstEquity As System.Windows.Forms.Binding
    Private WithEvents bindEstSalesEquity As System.Windows.Forms.Binding

    Dim gIsLoaded As Boolean = False
    Dim toolTip1 As New System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The one cursor over dtResults: every bound control and BindingNavigator1 read and move the
    ''' same Position, so the record shown is always myBinding.Current.
    ''' </summary>
    Dim WithEvents myBinding As New BindingSource
    ''' <summary>
    ''' The adapter, table and command builder are replaced by fresh objects in bindForm and
    ''' disposed in FormClosed, so each opening of the form queries again.
    ''' </summary>
    Dim dbAdapter As New OleDbDataAdapter()
    Dim dtResults As New DataTable
    Dim myConnection As New OleDbConnection(gMyConnectionString)
    Dim myCB As New OleDbCommandBuilder
    ''' <summary>
    ''' Used only under Mono: the row the fields were last filled from, and for each Binding (the
    ''' key is the Binding object that raised Format) the value it displayed.
    ''' </summary>
    Dim shownRow As Object
    Dim shownValues As New Dictionary(Of Object, Object)

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub SingleRecView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        gIsLoaded = True  'this is needed for MDIForm.FormFits, so that it doesn't run when we load it the 1st time
    End Sub

    Private Sub SingleRecView_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
    End Sub

    ''' <summary>
    ''' Order matters: menus and sizing first, then a single binding pass, and only then the
    ''' optional jump to gStartFileNum, because Find needs the filled, bound table.
    ''' </summary>
    Public Sub myLoad(Optional ByVal flagStartOnRec As Boolean = False)
        Dim pos As Integer
        Me.Cursor = Cursors.WaitCursor
        Call MDIForm.ResetMenus(3, True)

        If NeedsMaximized() Then
            MDIForm.WindowState = FormWindowState.Maximized
        Else
            If MDIForm.WindowState <> FormWindowState.Maximized Then
                Call MDIForm.MakeFormFit(Me)
            End If
        End If

        ' Binding a control property that is already bound throws, so bindForm runs only while
        ' flagFieldsBound is False. bindForm sets it True, and FormClosed clears it so the next open
        ' rebinds.
        If Not flagFieldsBound Then
            Call bindForm()
        End If

        If flagStartOnRec Then
            ' Find returns the index of the first row whose FileNumber matches, or -1; e.g. a
            ' match in the third row gives 2, and setting Position to 2 raises CurrentChanged.
            ' With no match the form stays on the row it already shows.
            pos = myBinding.Find("FileNumber", gStartFileNum)
            If pos >= 0 Then
                myBinding.Position = pos
            End If
        End If

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' SaveToDB runs before anything is disposed, because it needs the adapter, the table and the
    ''' bindings. Clearing flagFieldsBound lets the next myLoad bind the new controls again.
    ''' </summary>
    Private Sub SingleRecView_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Cursor = Cursors.WaitCursor
        SaveToDB()
        flagFieldsBound = False
        MDIForm.RemoveForm_FormsLoaded(Me.Name)
        myBinding.Dispose()
        dbAdapter.Dispose()
        dtResults.Dispose()
        myConnection.Close()
        myConnection.Dispose()
        myCB.Dispose()
        gIsLoaded = False

        ' A record reached by a double-click in the grid returns to the grid, which is loaded with
        ' this record's file number and county. Any other close returns to the criteria form,
        ' unless the user is navigating from the main menu or all forms are being closed.
        If flagCameFromDGDblClick And Not MDIForm.flagMainMenuNav Then
            MDIForm.OpenNewForm(formDataGrid)
            formDataGrid.myLoad(fldFileNumber.Text, fldCounty.Text)
        ElseIf Not MDIForm.flagMainMenuNav AndAlso Not MDIForm.flagClosingForms Then
            MDIForm.OpenNewForm(formCriteria)
            formCriteria.myLoad()
        End If
        flagCameFromDGDblClick = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub SingleRecView_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim myRect As Rectangle
        ' Redrawn on every paint, so the border around frameEquity follows its current bounds in
        ' form coordinates.
        With frameEquity
            myRect = New Rectangle(.Left, .Top, .Width, .Height)
            e.Graphics.DrawRectangle(Pens.AliceBlue, myRect)
        End With
    End Sub

    ''' <summary>
    ''' Builds the whole data path: adapter from the criteria query, generated commands, filled
    ''' table, BindingSource, navigator and then the field bindings. Any change of gQryStrCriteria
    ''' takes effect only on this rebind.
    ''' </summary>
    Private Sub bindForm()

        dbAdapter = New OleDbDataAdapter(gQryStrCriteria, gMyConnectionString)
        ' With this set, Update marks each failing row with a RowError and goes on with the other
        ' rows instead of throwing at the first failure; SaveToDB checks HasErrors afterward.
        dbAdapter.ContinueUpdateOnError = True
        myCB = New OleDbCommandBuilder(dbAdapter)

        ' The builder wraps column and table names in brackets in the INSERT, UPDATE and DELETE
        ' commands it generates, so names with spaces or reserved words still work.
        myCB.QuotePrefix = "["
        myCB.QuoteSuffix = "]"

        dtResults = New DataTable()
        dtResults.Clear()
        dbAdapter.Fill(dtResults)
    
        myBinding.DataSource = dtResults
        ' The navigator shares myBinding, so its buttons move the same Position and raise the same
        ' CurrentChanged as code does.
        BindingNavigator1.BindingSource = myBinding

        SetDataFields()
    End Sub

    Private Sub SetDataFields()
        ' Each column named here must be in the query result: adding a binding to a missing column
        ' throws. The error handler is switched on only for the date fields further down.
        fldBeneficiary.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "Beneficiary"))
        fldBeneficiaryAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "BeneficiaryAddress"))
        fldBeneficiaryCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "BeneficiaryCity"))
        fldBeneficiaryState.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "BeneficiaryState"))
        fldBeneficiaryZip.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "BeneficiaryZip"))
        fldBldgSquareFeet.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "BldgSquareFeet"))
        fldCancelFileNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "CancelFileNumber"))
        fldComments.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "Comments"))
        fldCounty.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "County"))
        fldCurrentOwnerFirst.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "CurrentOwnerFirst"))
        fldCurrentOwnerLast.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "CurrentOwnerLast"))
        fldDeedFileNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "DeedFileNumber"))
        fldEquityPercent.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "EquityPercent"))
        fldFhaVa.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "FhaVa"))
        fldFileNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "FileNumber"))
        fldLot.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "Lot"))
        fldLotAcres.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "LotAcres"))
        fldLotSquareFeet.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "LotSquareFeet"))
        fldMailingAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "MailingAddress"))
        fldMailingCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "MailingCity"))
        fldMailingPlus4.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "MailingPlus4"))
        fldMailingState.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "MailingState"))
        fldMailingZip.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "MailingZip"))
        fldMCRNum.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "MCRNum"))
        fldMortgageFileNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "MortgageFileNumber"))
        fldParcel.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "Parcel"))
        fldParcelCount.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "ParcelCount"))
        fldPool.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "Pool"))
        fldPropertyAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "PropertyAddress"))
        fldPropertyCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "PropertyCity"))
        fldPropertyPlus4.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "PropertyPlus4"))
        fldPropertyState.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "PropertyState"))
        fldPropertyType.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "PropertyType"))
        fldPropertyUseCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "PropertyUseCode"))
        fldPropertyZip.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "PropertyZip"))
        fldPType.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "PType"))
        fldSalePlace.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "SalePlace"))
        fldStatus.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "Status"))
        fldSubdivision.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "Subdivision"))
        fldTaxYear.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "TaxYear"))
        fldTrustee.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "Trustee"))
        fldTrusteeAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "TrusteeAddress"))
        fldTrusteeCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "TrusteeCity"))
        fldTrusteePhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "TrusteePhone"))
        fldTrusteePlus4.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "TrusteePlus4"))
        fldTrusteeSaleNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "TrusteeSaleNumber"))
        fldTrusteeState.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "TrusteeState"))
        fldTrusteeZip.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "TrusteeZip"))
        fldTrustorFirst.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "TrustorFirst"))
        fldTrustorLast.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "TrustorLast"))
        fldYearBuilt.DataBindings.Add(New System.Windows.Forms.Binding("Text", myBinding, "YearBuilt"))

        ' These two bind Checked, so the MailTo and Interested columns must convert to and from
        ' Boolean.
        btnMailTo.DataBindings.Add(New System.Windows.Forms.Binding("Checked", myBinding, "MailTo"))
        btnInterested.DataBindings.Add(New System.Windows.Forms.Binding("Checked", myBinding, "Interested"))

        ' The five money fields keep their Binding in a field so that the currency Format and
        ' Parse handlers run for them and for no other control.
        bindAssessorFCV = New System.Windows.Forms.Binding("Text", myBinding, "AssessorFCV")
        fldAssessorFCV.DataBindings.Add(bindAssessorFCV)

        bindDeedSalePrice = New System.Windows.Forms.Binding("Text", myBinding, "DeedSalePrice")
        fldDeedSalePrice.DataBindings.Add(bindDeedSalePrice)

        bindCompValue = New System.Windows.Forms.Binding("Text", myBinding, "CompValue")
        fldCompValue.DataBindings.Add(bindCompValue)

        bindEstEquity = New System.Windows.Forms.Binding("Text", myBinding, "EstEquity")
        fldEstEquity.DataBindings.Add(bindEstEquity)

        bindMortgageAmt = New System.Windows.Forms.Binding("Text", myBinding, "MortgageAmount")
        fldMortgageAmt.DataBindings.Add(bindMortgageAmt)

        ' From here up to On Error GoTo 0, a date or time binding that fails to add is skipped and
        ' the others are still bound.
        On Error Resume Next
        dtDeedDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", myBinding, "DeedDate"))
        dtActionDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", myBinding, "ActionDate"))
        dtCancelDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", myBinding, "CancelDate"))
        dtFileDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", myBinding, "FileDate"))
        dtMortgageDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", myBinding, "MortgageDate"))
        dtSaleDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", myBinding, "SaleDate"))
        ' Mono's time picker takes as Text only its own time format (Windows parses the row's date and
        ' time), so there the sale time is shown in that format, and an empty one as the current time.
        Dim bindSaleTime As New System.Windows.Forms.Binding("Text", myBinding, "SaleTime")
        ' Example: a SaleTime of DBNull shows the current time, and a stored value shows only its
        ' time part, both in the culture's long time format.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then AddHandler bindSaleTime.Format, Sub(s, e) e.Value = CDate(If(IsDBNull(e.Value), Now, e.Value)).ToLongTimeString()
        dtSaleTime.DataBindings.Add(bindSaleTime)
        ' From here on, errors in the Mono set-up below are raised again.
        On Error GoTo 0  'reset global error handler

        ' Under Mono each field notes what it is filled with, so SaveToDB can tell the fields the user
        ' changed, and is written only there: Mono's validation writes a field the user left alone,
        ' where Windows' writes only a changed one.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            ' The Format handler is attached before ReadValue, so ReadValue refills each control
            ' and records the displayed value at once. Money fields were given their currency
            ' handler earlier, so the value noted for them is the formatted text. With Never, the
            ' binding no longer writes on validation, and only SaveToDB writes.
            For Each fieldBinding As Binding In BindingContext(myBinding).Bindings
                AddHandler fieldBinding.Format, AddressOf NoteShownValue
                fieldBinding.DataSourceUpdateMode = DataSourceUpdateMode.Never
                fieldBinding.ReadValue()
            Next
        End If

        ' Set only after every binding succeeded; if an exception escapes earlier, the flag stays
        ' False and the next myLoad runs bindForm again.
        flagFieldsBound = True

    End Sub

    ''' <summary>
    ''' getMultiParcels runs first so its list describes the new row. SaveToDB then sends every
    ''' pending change in the table, including edits made to the row just left. The map tab and the
    ''' recorder buttons are refreshed last.
    ''' </summary>
    Private Sub myBinding_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myBinding.CurrentChanged
        getMultiParcels()
        SaveToDB()
        tabContainer_SelectedIndexChanged(sender, e) 'reload map if we are tabbed to it
        ShowRecorderButtons()
    End Sub

    ''' <summary>
    ''' Comparing against shownRow means that under Mono, fields are copied only while the current
    ''' row is still the row they show. When Current has already moved, nothing is copied, so the
    ''' old row's values are not written into the new row.
    ''' </summary>
    Private Sub SaveToDB()
        ' Mono's EndEdit writes no field into the row, where Windows' writes each field changed since
        ' it was filled, so under Mono those fields are written here, while they still show the current
        ' row. One that does not parse keeps the stored value; one written is read back and noted
        ' again, so a later edit back to its first value is written too.
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso myBinding.Current Is shownRow Then
            For Each fieldBinding As Binding In BindingContext(myBinding).Bindings
                ' CallByName reads whichever property the binding uses (Text, Checked or Value),
                ' and both sides go through nz, so the control value and the noted value are
                ' compared in one form.
                If nz(CallByName(fieldBinding.Control, fieldBinding.PropertyName, CallType.Get)) <> nz(shownValues(fieldBinding)) Then
                    Try : fieldBinding.WriteValue() : fieldBinding.ReadValue() : Catch : End Try
                End If
            Next
        End If
        ' Commits the pending edit on the current row view, so the row is marked modified before
        ' Update looks for changes.
        myBinding.EndEdit()
        Try

            ' A row that fails keeps its RowError (ContinueUpdateOnError), and the user is told of it
            ' as of an exception from Update.
            dbAdapter.Update(dtResults)
            If dtResults.HasErrors Then MsgBox("Unable to save changes!" & vbCrLf & dtResults.GetErrors()(0).RowError)

        Catch ex As Exception
            MsgBox("Unable to save changes!" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Under Mono: notes the row and the value a field is filled with, as each field is filled.
    ''' </summary>
    Private Sub NoteShownValue(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs)
        ' Raised from a binding's Format, so sender is that Binding and serves as the key. The
        ' value noted is what the control is about to display, so SaveToDB compares like with
        ' like.
        shownRow = myBinding.Current
        shownValues(sender) = e.Value
    End Sub

    ''' <summary>
    ''' Mono's navigator moves at once, where Windows' first validates the field being edited, and Mono
    ''' changes the current row before CurrentChanged while the fields still show the old one, so
    ''' there the record is saved before the move.
    ''' </summary>
    Private Sub BindingNavigatorMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem1.Click, BindingNavigatorMovePreviousItem1.Click, BindingNavigatorMoveNextItem1.Click, BindingNavigatorMoveLastItem1.Click
        If Type.GetType("Mono.Runtime") IsNot Nothing Then SaveToDB()
    End Sub


    Private Sub bindAmount_Format(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs) Handles bindEstEquity.Format, bindMortgageAmt.Format, bindAssessorFCV.Format, bindDeedSalePrice.Format, bindCompValue.Format, bindEstSalesEquity.Format
        ' DBNull becomes 0.0 before formatting. In a US culture, 1234.5 shows as "$1,234.50" and
        ' an empty value as "$0.00", because "C" follows the current culture's currency format.
        e.Value = Format(CDbl(nz(e.Value, 0.0)), "C")
    End Sub

    Private Sub bindAmount_Parse(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ConvertEventArgs) Handles bindEstEquity.Parse, bindMortgageAmt.Parse, bindAssessorFCV.Parse, bindDeedSalePrice.Parse, bindCompValue.Parse, bindEstSalesEquity.Parse
        ' Only "$" and "," are removed: "$1,234.50" becomes "1234.50", which parses to 1234.5.
        ' Other currency symbols or group separators stay in the text.
        Dim n As String = Replace(Replace(e.Value, "$", ""), ",", "")

        ' A numeric amount, zero and negative ones too, replaces e.Value. Non-numeric text is left
        ' exactly as typed for the binding's own conversion.
        If IsNumeric(n) Then
            e.Value = CType(n, Double)
        End If
    End Sub

    Private Sub btnRecorder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRecorder.Click
        ' getCounty gives "?" for an empty county, and getTaxYear falls back to the computed year,
        ' so the recorder is always called with three values.
        OpenRecorder(getCounty(), fldFileNumber.Text, getTaxYear())
    End Sub

    Private Sub btnRecorder_MouseOver(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRecorder.MouseEnter
        ' Example: county "Pima" gives the tooltip "SEE PIMA RECORDER'S SITE".
        ShowAToolTip(btnRecorder, UCase("See " & getCounty() & " Recorder's Site"))
    End Sub

    Private Sub btnParcel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnParcel.Click
        OpenAssessor(getCounty(), fldParcel.Text, getTaxYear())
    End Sub

    Private Sub btnParcel_MouseOver(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnParcel.MouseEnter
        ShowAToolTip(btnParcel, UCase("See " & getCounty() & " Assessor's Site"))
    End Sub

    Private Sub btnRecCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRecCancel.Click
        OpenRecorder(getCounty(), fldCancelFileNumber.Text, getTaxYear())
    End Sub

    Private Sub btnRecCancel_MouseOver(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRecCancel.MouseEnter
        ShowAToolTip(btnRecCancel, UCase("See " & getCounty() & " Recorder's Site"))
    End Sub

    Private Sub btnRecDeedFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRecDeedFile.Click
        OpenRecorder(getCounty(), fldDeedFileNumber.Text, getTaxYear())
    End Sub

    Private Sub btnRecDeedFile_MouseOver(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRecDeedFile.MouseEnter
        ShowAToolTip(btnRecDeedFile, UCase("See " & getCounty() & " Recorder's Site"))
    End Sub

    Private Sub btnRecMtgFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRecMtgFile.Click
        OpenRecorder(getCounty(), fldMortgageFileNumber.Text, getTaxYear())
    End Sub

    Private Sub btnRecMtgFile_MouseOver(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRecMtgFile.MouseEnter
        ShowAToolTip(btnRecMtgFile, UCase("See " & getCounty() & " Recorder's Site"))
    End Sub

    ''' <summary>
    ''' The file number and county are read before Close, because Close runs FormClosed, which
    ''' saves, releases the data objects and may itself open another form.
    ''' </summary>
    Public Sub btnDatagrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myFile As String
        Dim myCnty As String

        Me.Cursor = Cursors.WaitCursor
        myFile = fldFileNumber.Text
        myCnty = fldCounty.Text
        Me.Close()
        ' An open grid is shown again rather than opened twice, and either way it is loaded with
        ' the record the user was viewing.
        If MDIForm.isFormLoaded("formdatagrid") Then
            formDataGrid.Show()
        Else
            MDIForm.OpenNewForm(formDataGrid)
        End If
        formDataGrid.myLoad(myFile, myCnty)

        Me.Cursor = Cursors.Default
    End Sub


    Private Sub fldMultiParcels_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fldMultiParcels.SelectedIndexChanged
        ' getMultiParcels selects the first item in code. Without this guard, every row change
        ' would open the assessor site.
        If flagLoadingMultis Then
            Exit Sub
        End If
        If fldMultiParcels.Text <> "" Then
            OpenAssessor(getCounty(), fldMultiParcels.Text, getTaxYear())
        End If
    End Sub

    ''' <summary>
    ''' Acts only when the map tab is selected, so CurrentChanged, which calls this handler,
    ''' triggers a geocoding request only when the map can be seen.
    ''' </summary>
    Private Sub tabContainer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabContainer.SelectedIndexChanged
        Dim myLat As Double
        Dim myLng As Double
        Dim myUrl As String
        Dim myDRV As DataRowView
        Dim drRecord As DataRow

        If tabContainer.SelectedTab.Name = "tabMap" Then
            myDRV = TryCast(myBinding.Current, DataRowView)
            If myDRV IsNot Nothing Then
                drRecord = myDRV.Row
                If drRecord IsNot Nothing Then
                    ' The longitude and latitude are filled through the variables passed in, and
                    ' then turned into the map URL loaded by the embedded browser.
                    HandleHTTPRequest.GetGeocodingInfo(drRecord, myLng, myLat)
                    myUrl = HandleWebPages.LoadGoogleMap(myLng, myLat)
                    myBrowser.Navigate(myUrl)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same geocoding as the map tab, but shown in the separate maximized browser form. Errors from
    ''' the navigation are discarded, so a failure leaves the browser form open without a message.
    ''' </summary>
    Private Sub btnBigMap_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btnBigMap.LinkClicked
        Dim myLat As Double
        Dim myLng As Double
        Dim myUrl As String
        Dim myDRV As DataRowView
        Dim drRecord As DataRow

        myDRV = TryCast(myBinding.Current, DataRowView)
        If myDRV IsNot Nothing Then
            drRecord = myDRV.Row
            If drRecord IsNot Nothing Then
                HandleHTTPRequest.GetGeocodingInfo(drRecord, myLng, myLat)
                myUrl = HandleWebPages.LoadGoogleMap(myLng, myLat)
                myWebBrowser.Show()
                myWebBrowser.WindowState = FormWindowState.Maximized
                Try
                    myWebBrowser.NavigateMe(myUrl)
                Catch ex As Exception

                End Try
            End If
        End If
    End Sub

    Private Sub btnAssessorMap_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btnAssessorMap.LinkClicked
        Dim myParcel As String
        Dim myCounty As String
        Dim myDRV As DataRowView

        myDRV = TryCast(myBinding.Current, DataRowView)
        If myDRV IsNot Nothing Then
            ' Parcel and County are read from the row rather than from the text fields, so edits
            ' not yet written to the row are not used here; an empty parcel does nothing.
            myParcel = nz(myDRV("Parcel"))
            myCounty = nz(myDRV("County"))
            If myParcel = "" Then
                Exit Sub
            End If
            Call OpenAssessorMap(myCounty, myParcel, getTaxYear)
        End If
    End Sub

    Private Sub btnPostponed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPostponed.Click
        ' The dialog starts from the current sale date and time. Only on OK, and only for a value
        ' that changed, is a picker set, which keeps an unchanged field from being marked as
        ' edited.
        With formPostponed
            .gSaleDate = dtSaleDate.Value
            .gSaleTime = dtSaleTime.Value
            .MyLoad()
            .ShowDialog()

            If .DialogResult = Windows.Forms.DialogResult.OK Then
                If .gSaleDate <> dtSaleDate.Value Then
                    dtSaleDate.Value = .gSaleDate
                End If

                If .gSaleTime <> dtSaleTime.Value Then
                    dtSaleTime.Value = .gSaleTime
                End If

            End If
        End With
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' The confirmation is skipped once the user has ticked the dialog's don't-ask box, which
        ' is saved to the settings. Any answer but Yes cancels.
        If Not My.Settings.prefNoConfirmDelRec Then
            CustomDialogBox.InitMyBox("Prompt", "Are you sure you wish to delete that?", "Cancel", "No", "Yes", 0, 1, True)
            CustomDialogBox.ShowDialog()
            If CustomDialogBox.DialogResult <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If
            If CustomDialogBox.DontAskChecked Then
                My.Settings.prefNoConfirmDelRec = True
                My.Settings.Save()
            End If
        End If
        ' Marks the row deleted in dtResults; the DELETE is sent by the next SaveToDB, for example
        ' the one CurrentChanged runs when the removal moves the current row.
        myBinding.RemoveCurrent()
    End Sub


    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveToDB()
    End Sub

    Private Sub btnPrintForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintForm.Click
        ' Saves first, so edits on screen are written before the report is created for this file
        ' number.
        SaveToDB()
        Call CreateSRVReport(fldFileNumber.Text)
    End Sub

    Public Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.WaitCursor
        ' Closing saves this record; an open grid is closed too before the print form opens.
        Me.Close()

        If MDIForm.isFormLoaded("formdatagrid") Then
            formDataGrid.Close()
        End If
        MDIForm.OpenNewForm(formPrint)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The four recorder buttons are hidden only when the county is exactly "PIMA" and shown for
    ''' any other county. An empty county leaves them as the previous row set them.
    ''' </summary>
    Private Sub ShowRecorderButtons()
        Dim myDRV As DataRowView
        Dim zCounty As String
        Dim myErr As Object
        Dim flagVisible As Boolean

        myDRV = TryCast(myBinding.Current, DataRowView)
        If myDRV IsNot Nothing Then
            zCounty = nz(myDRV("County"), myErr)
            If zCounty <> "" Then

                flagVisible = zCounty <> "PIMA"
                btnRecorder.Visible = flagVisible
                btnRecMtgFile.Visible = flagVisible
                btnRecDeedFile.Visible = flagVisible
                btnRecCancel.Visible = flagVisible
            End If
        End If
    End Sub

    Private Sub getMultiParcels()
        Dim myDRV As DataRowView
        Dim strMP() As String
        Dim zMulti As String
        Dim strParcel As String
        Dim myErr As Object

        myDRV = TryCast(myBinding.Current, DataRowView)
        ' The list and its text are cleared for every row, so a row without multi-parcels never
        ' shows the previous row's parcels.
        fldMultiParcels.Items.Clear()
        fldMultiParcels.Text = ""

        If myDRV IsNot Nothing Then
            zMulti = nz(myDRV("MultiParcels"), myErr)
            If zMulti <> "" Then
                ' Parcels are separated by colons: "A:B:C" gives three items with A selected.
                ' "A::B" also adds an empty item, which the selection handler ignores.
                strMP = Split(zMulti, ":")
                For Each strParcel In strMP
                    fldMultiParcels.Items.Add(strParcel)
                Next

                flagLoadingMultis = True
                fldMultiParcels.SelectedIndex = 0
                flagLoadingMultis = False
            End If
        End If
    End Sub


    '****   CLASS-WIDE FUNCTIONS AND SUBROUTINES FOR HANDLING MISC FUNCTIONS *****'
    Sub ShowAToolTip(ByRef zControl As Object, ByVal msg As String)
        If Not toolTip1 Is Nothing AndAlso toolTip1.Active Then
            toolTip1.Active = False
        End If
        toolTip1.AutoPopDelay = 10000
        toolTip1.SetToolTip(zControl, msg)
        toolTip1.Active = True
    End Sub

    Function getCounty() As String
        Dim IONcounty As String
        IONcounty = fldCounty.Text
        If IONcounty = "" Then IONcounty = "?"  'that'll generate an error if the User didn't put a county in the fld
        getCounty = IONcounty
    End Function

    Function getTaxYear() As String
        Dim strCurrentYear As String
        Dim ionTaxYear As String

        ' Months up to June give the current year and months from July on give the next one, so
        ' month 7 of year Y gives Y+1. A tax year typed in the field always takes priority.
        strCurrentYear = IIf(Month(Now()) <= 6, Year(Now()), Year(Now()) + 1)
        ionTaxYear = fldTaxYear.Text
        If ionTaxYear = "" Then ionTaxYear = strCurrentYear
        getTaxYear = ionTaxYear
    End Function

End Class
