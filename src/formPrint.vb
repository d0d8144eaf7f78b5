''' <summary>
''' A print and export screen inside the MDI shell that offers three outputs: a foreclosure or SRV
''' report, mailing labels, and a CSV export of the current query. Paired option buttons are kept
''' mutually exclusive by hand, and they decide which query and report path each action takes.
''' flagClosingFromControl is the shared state between the navigation handlers and FormClosed. Each
''' navigation handler sets it before Me.Close() and clears it after opening the next form, so
''' FormClosed falls back to the splash screen only when the user closes the window directly.
''' </summary>
Public Class formPrint
    Dim flagClosingFromControl As Boolean

    Private Sub formPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        MDIForm.ResetMenus(5, True)
        btnAllSelectedData.Checked = True
        ' Because btnAllSelectedData was just checked, this enables the choose-fields checkbox, so
        ' the form starts with mailing options off and field choice available.
        EnableCSVChooseFields(btnAllSelectedData.Checked)
        btnUseCurrentOwner.Checked = True
        btnUseMailingAddress.Checked = True
        btnUseSRVReport.Checked = True
        btnMailTo.Checked = My.Settings.formPrintMailTo

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub formPrint_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Cursor = Cursors.WaitCursor

        ' Persist settings
        My.Settings.formPrintMailTo = btnMailTo.Checked
        My.Settings.Save()

        MDIForm.RemoveForm_FormsLoaded(Me.Name)
        ' Both flags must be False to reach the splash screen. Navigation handlers set
        ' flagClosingFromControl, and the main menu sets flagMainMenuNav, because those callers
        ' open their own next form right after closing this one.
        If Not flagClosingFromControl And Not MDIForm.flagMainMenuNav Then
            MDIForm.ResetMenus(0, True)
            MDIForm.OpenNewForm(SplashScreen)
        End If

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnPrintReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintReport.Click
        ' Custom reports go through the ReportSetup dialog and are built only when it returns OK.
        ' A cancel does nothing. The SRV path runs straight away with an empty argument.
        If btnUseCustomReport.Checked Then
            'Use formReportSetup to build the report criteria
            ReportSetup.MyLoad(True)
            ReportSetup.ShowDialog()
            If ReportSetup.DialogResult = Windows.Forms.DialogResult.OK Then
                InitGraphics()
                LoadForeclosureReport()
            End If
        Else
            'SRV Report 
            CreateSRVReport("")
        End If
    End Sub

    Private Sub mnuPrintReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrintReport.Click
        btnPrintReport_Click(sender, e)
    End Sub

    ''' <summary>
    ''' These radio buttons have AutoCheck off, so each click handler keeps the pair exclusive by
    ''' hand. Clicking the checked one moves the check to its partner, so a click always flips the
    ''' pair. Each reads its partner, as Mono flips the clicked one before Click is raised.
    ''' </summary>
    Private Sub btnUseSRVReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUseSRVReport.Click
        ' Reads the partner rather than the clicked button. If the custom report is unchecked, the
        ' check moves to it; otherwise SRV takes the check back.
        If Not btnUseCustomReport.Checked Then
            btnUseSRVReport.Checked = False
            btnUseCustomReport.Checked = True
        Else
            btnUseSRVReport.Checked = True
            btnUseCustomReport.Checked = False
        End If

    End Sub

    Private Sub btnUseCustomReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUseCustomReport.Click
        If Not btnUseSRVReport.Checked Then
            btnUseCustomReport.Checked = False
            btnUseSRVReport.Checked = True
        Else
            btnUseCustomReport.Checked = True
            btnUseSRVReport.Checked = False
        End If
    End Sub

    Private Sub btnExportCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportCSV.Click

        ' The query starts as the current criteria query. It is replaced below only by the mailing
        ' query or by the custom-fields query, otherwise it is exported as is.
        Dim myQuery As String = mydb.gQryStrCriteria
        Dim myFilename As String = ""

        ' Use MailingOptions checkbox options ?
        Dim bIncludeNameAddressOriginalTrustor As Boolean
        Dim bIncludeNameAddressPropertyAddress As Boolean
        Dim bAllPropertiesMarkedMailTo As Boolean

        bIncludeNameAddressOriginalTrustor = btnUseOriginalTrustor.Checked
        bIncludeNameAddressPropertyAddress = btnUsePropertyAddress.Checked
        bAllPropertiesMarkedMailTo = btnMailTo.Checked

        Dim bChooseFields As Boolean = False

        ' Do/Dont Use MailingOptions checkbox options ?
        If btnUseMailingOptions.Checked Then
            ' The trustor, property-address and mail-to options are read only on this path. With
            ' mailing options off they have no effect on the export.
            myQuery = BuildMailingQuery.buildMailingQuery(bIncludeNameAddressOriginalTrustor, bAllPropertiesMarkedMailTo, bIncludeNameAddressPropertyAddress)
        Else
            If btnCSVChooseFields.Checked Then
                ReportSetup.MyLoad(False)
                ' A cancelled field-selection dialog ends the export before the save dialog opens,
                ' so no settings are written and no connection is opened.
                If ReportSetup.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                ' The custom query is derived from the criteria query, so the field choice narrows
                ' the same rows rather than a new selection.
                myQuery = BuildCustomCSV.MakeCustomQuery(myQuery)
            End If
        End If

        ' Slashes from the formatted date are turned into dots because a slash cannot appear in a
        ' file name. For example, a date shown as 1/2/3 gives ExportedData_1.2.3.CSV.
        Dim def As String = "ExportedData_" & myFuncs.formatDate(Now()).Replace("/", ".") & ".CSV"
        SaveFileDialog1.FileName = def
        ' If no folder has been saved yet, the dialog opens in the user's documents folder.
        Dim MyLastFolder As String = IIf(My.Settings.LastExportFolder <> "", My.Settings.LastExportFolder, myFiles.getMyDocumentsDir())
        SaveFileDialog1.InitialDirectory = MyLastFolder
        SaveFileDialog1.Filter = "CSV Files (*.csv)|*.csv"
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.Title = "Please Select a Location to Export your CSV To:"

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            myFilename = SaveFileDialog1.FileName
        End If

        ' A cancelled save dialog leaves myFilename empty, so the method stops here before the
        ' folder setting is updated.
        If myFilename = "" Then Exit Sub

        ' Persist last export folder
        My.Settings.LastExportFolder = IO.Path.GetDirectoryName(myFilename)
        My.Settings.Save()

        ' The connection is opened only for the query and the CSV write, then closed.
        ' makeDataTable runs myQuery as built by whichever branch above was taken.
        mydb.InitOleDBConnection()
        Dim dTemp As DataTable = mydb.makeDataTable(myQuery)
        mydb.MakeCSVFromDatatable(dTemp, myFilename, False)
        mydb.CloseOleDBConnection()
    End Sub

    Private Sub mnuExportCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExportCSV.Click
        btnExportCSV_Click(sender, e)
    End Sub

    Private Sub btnAllSelectedData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllSelectedData.Click

        ' And we don't allow choosefields when Mailing Options are used, but we allow them to fiddle with it
        If Not btnUseMailingOptions.Checked Then
            btnUseMailingOptions.Checked = True
            EnableCSVChooseFields(False)
            btnAllSelectedData.Checked = False
        Else
            btnUseMailingOptions.Checked = False
            EnableCSVChooseFields(True)
            btnAllSelectedData.Checked = True
        End If
    End Sub

    Private Sub btnUseMailingOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUseMailingOptions.Click

        ' And we don't allow choosefields when Mailing Options are used, but we allow them to fiddle with it
        If Not btnAllSelectedData.Checked Then
            btnUseMailingOptions.Checked = False
            EnableCSVChooseFields(True)
            btnAllSelectedData.Checked = True
        Else
            btnUseMailingOptions.Checked = True
            EnableCSVChooseFields(False)
            btnAllSelectedData.Checked = False
        End If
    End Sub

    Private Sub lblChooseYourFields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblChooseYourFields.Click
        ' Lets the caption label toggle the checkbox, as a checkbox's own text would.
        btnCSVChooseFields.Checked = Not (btnCSVChooseFields.Checked)
    End Sub
    Private Sub EnableCSVChooseFields(ByVal bEnabled As Boolean)


        ' A disabled state is shown by greying the label as well as the checkbox, since the label
        ' is a separate control.
        lblChooseYourFields.ForeColor = IIf(bEnabled, SystemColors.ControlText, Color.SlateGray)
        btnCSVChooseFields.Enabled = bEnabled
        ' The check is cleared on disable, so re-enabling later starts unchecked rather than
        ' reviving an old choice.
        If Not bEnabled Then btnCSVChooseFields.Checked = False
    End Sub

    Private Sub mnuPrintMailing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrintMailing.Click, btnPrintMailing.Click
        Me.Cursor = Cursors.WaitCursor
        ' The viewer opens only when the mailing table was filled. On False the form stays open
        ' and only the cursor is restored.
        If mydb.fillMailingTableFromRS() Then
            ' Set before closing so FormClosed does not open the splash screen on top of the
            ' report viewer.
            flagClosingFromControl = True
            Me.Close()
            MDIForm.OpenNewForm(formReportViewer)
            flagClosingFromControl = False
            ' The report is loaded after the viewer has been opened as an MDI child.
            formReportViewer.LoadReport("MailingLabels.rdlc")
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnUseCurrentOwner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUseCurrentOwner.Click
        ' Same exclusive-pair pattern as the report buttons. If original trustor is unchecked the
        ' check moves to it; otherwise it returns to current owner. The export reads only
        ' btnUseOriginalTrustor.
        If Not btnUseOriginalTrustor.Checked Then
            btnUseOriginalTrustor.Checked = True
            btnUseCurrentOwner.Checked = False

        Else
            btnUseOriginalTrustor.Checked = False
            btnUseCurrentOwner.Checked = True
        End If
    End Sub

    Private Sub btnUseOriginalTrustor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUseOriginalTrustor.Click
        If Not btnUseCurrentOwner.Checked Then
            btnUseOriginalTrustor.Checked = False
            btnUseCurrentOwner.Checked = True
        Else
            btnUseOriginalTrustor.Checked = True
            btnUseCurrentOwner.Checked = False
        End If
    End Sub

    Private Sub btnUsePropertyAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUsePropertyAddress.Click
        ' The export reads only btnUsePropertyAddress, so whichever of this pair is checked
        ' decides the address used by the mailing query.
        If Not btnUseMailingAddress.Checked Then
            btnUseMailingAddress.Checked = True
            btnUsePropertyAddress.Checked = False
        Else
            btnUseMailingAddress.Checked = False
            btnUsePropertyAddress.Checked = True
        End If
    End Sub

    Private Sub btnUseMailingAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUseMailingAddress.Click
        If Not btnUsePropertyAddress.Checked Then
            btnUseMailingAddress.Checked = False
            btnUsePropertyAddress.Checked = True
        Else
            btnUseMailingAddress.Checked = True
            btnUsePropertyAddress.Checked = False
        End If
    End Sub

    Private Sub mnuGoBackTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGoBackTo.Click, btnGoBackTo.Click
        'Used to go back to SRV form either via click of mnu arrow or in menu dropdown
        mnuGo.Show(mnuGoBackTo, mnuGoBackTo.Location)
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        MDIForm.QuitProgram()
    End Sub

    Private Sub ChooseCriteriaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChooseCriteriaMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        ' Each navigation handler follows the same order: set the flag, close, open and load the
        ' target, then clear the flag. Clearing the flag before Close would let FormClosed open
        ' the splash screen as well.
        flagClosingFromControl = True
        Me.Close()
        'Don't use MyBase.Close or Me.Hide or changeOptions will not show Form correctly
        MDIForm.OpenNewForm(formCriteria)
        formCriteria.myLoad()
        flagClosingFromControl = False
        Me.Cursor = Cursors.Default
    End Sub

    Sub ShowDataGrid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewMenuItem.Click
        flagClosingFromControl = True
        Me.Close()

        MDIForm.OpenNewForm(formDataGrid)
        ' Empty arguments are passed to the grid's loader.
        formDataGrid.myLoad("", "")
        flagClosingFromControl = False
    End Sub


    Sub ShowSRV_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowSRVMenuItem.Click
        flagClosingFromControl = True
        Me.Close()
        MDIForm.OpenNewForm(SingleRecView)
        ' False is passed to the single-record view's loader.
        SingleRecView.myLoad(False)
        flagClosingFromControl = False
    End Sub


    Private Sub MainMenuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainMenuMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        flagClosingFromControl = True
        Me.Close()
        ' The menu reset and splash screen are done here explicitly, because the flag stops
        ' FormClosed from doing them.
        MDIForm.ResetMenus(0, True)
        MDIForm.OpenNewForm(SplashScreen)
        flagClosingFromControl = False
        Me.Cursor = Cursors.Default
    End Sub


End Class 'formPrint
