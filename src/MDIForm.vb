''' <summary>
''' Hosts the program's inner forms inside the right panel of a split container and drives
''' navigation between them from a tool strip. OpenNewForm embeds a form as a child control and
''' records its lower-case name in formLoadedInForm and in the colon-separated formsLoaded list. It
''' then positions the form and recomputes the window's minimum size. ResetAllForms walks that list
''' to close every form before the next one opens. Menu handlers either delegate to the current
''' form's own buttons or reset and open a form themselves, with flagMainMenuNav raised around the
''' call.
''' </summary>
Public Class MDIForm

    ''' <summary>
    ''' Typed Object so members such as left, windowstate and height are resolved late, at run time.
    ''' </summary>
    Public formInForm As Object
    ''' <summary>
    ''' formLoadedInForm is the lower-cased Name of the form last opened, and is empty or Nothing
    ''' before any; formsLoaded joins names with colons, e.g. "splashscreen:formcriteria".
    ''' </summary>
    Public formLoadedInForm, formsLoaded As String
    ''' <summary>
    ''' flagClosingForms is True only while ResetAllForms runs, and flagMainMenuNav only while a
    ''' menu handler navigates, so other code can tell those moments apart.
    ''' </summary>
    Public gflagMakeBorder, debugFlag, flagClosingForms, flagMainMenuNav As Boolean
    Public fCriteria_TimesLoaded As Integer

    Public Sub New()
        InitializeComponent()
        fCriteria_TimesLoaded = 0
        ' Cleared again, with the importing key, when the window is disposed.
        regKeys.SetKey_IsRunning(True)
        mydb.initMyDatabase()
        'set up interface
        ResetMenus(0, True)
        ' formLoadedInForm is still Nothing here, which VB compares equal to "", so the size is
        ' five Preferences-button heights plus 25 by the left panel's width.
        MinimumSize = calcMinimumSize(True)
        ' When an inner form leaves the panel, Mono lets go of it as active control in the split
        ' container but not in this window, and closing the next form would select it again here and
        ' throw; there the panel becomes this window's active control instead.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then AddHandler SplitContainer1.Panel2.ControlRemoved, Sub(s, e) If e.Control Is ActiveControl OrElse e.Control.Contains(ActiveControl) Then ActiveControl = SplitContainer1.Panel2
        ' Debugging mode is switched off and saved on every start.
        My.Settings.prefDebuggingMode = False
        My.Settings.Save()
        OpenNewForm(SplashScreen)
        ' OpenNewForm has just set MinimumSize to the splash form plus padding, so this snaps the
        ' window to fit it exactly.
        Me.Size = MinimumSize
        CompactAndRepairDB.CleanupTempFiles()
    End Sub

    '+++++++++++++++++++++++++ form declaration events +++++++++++++++++++++++++
    Private Sub MDIForm_Disposed(sender As Object, e As System.EventArgs) Handles MyBase.Disposed
        regKeys.SetKey_IsRunning(False)
        regKeys.SetKey_IsImporting(False)
        ' QuitProgram ends the process with End, so nothing after this call runs.
        QuitProgram()
    End Sub
    Private Sub MDIForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' Compaction runs after the window closes but before disposal, which ends the program.
        If My.Settings.prefAutoCompact = True Then CompactAndRepairDB.CompactMyDB(True) : PauseProgram(1)
    End Sub
    Private Sub MDIForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim sArgs As String()
        '=====
        UpdateOnInstall.EnsureUserInstalled()
        ' The whole command line is taken as one path, with surrounding quotes trimmed, and
        ' imported before the window shows.
        If Command() <> "" Then
            Dim strFilename As String = myTrim(Command(), """")
            sArgs = {strFilename}
            importAllCSVs(sArgs)
        End If
        Me.Show()
        ' Mono lays the panel out only once the window shows, so the splash screen is centered again.
        CenterInnerForm()
    End Sub
    Public Sub QuitProgram()
        closeMyDatabase()
        End
    End Sub
    '++++++++++++++++++ form resize functions and events +++++++++++++++++++++++
    Private Sub Main_Resize(sender As System.Object, e As System.EventArgs) Handles MyBase.Resize
        ' The data grid and report viewer are refitted by the SizeChanged and ResizeEnd handlers
        ' instead, and nothing is done with no form open; only a normal-state inner form is
        ' re-centered.
        If formLoadedInForm = "formdatagrid" Or formLoadedInForm = "formreportviewer" Then
        ElseIf formLoadedInForm = "" Then
        ElseIf formInForm.windowstate = FormWindowState.Normal Then
            CenterInnerForm()
        End If
    End Sub

    Private Sub MDIForm_SizeChanged(sender As Object, e As System.EventArgs) Handles Me.SizeChanged
        ' Static keeps the previous state between calls, so a restore from maximized can be
        ' detected; it is initialized once, on the first call.
        Static mostRecentWindowState As FormWindowState = WindowState
        If formLoadedInForm = "formdatagrid" Then
            If WindowState = FormWindowState.Maximized Then
                MakeFormFit(formDataGrid)
            ElseIf mostRecentWindowState = FormWindowState.Maximized And WindowState = FormWindowState.Normal Then
                MakeFormFit(formDataGrid)
            End If
        ElseIf formLoadedInForm = "formreportviewer" Then
            If WindowState = FormWindowState.Maximized Then
                MakeFormFit(formReportViewer)
            ElseIf mostRecentWindowState = FormWindowState.Maximized And WindowState = FormWindowState.Normal Then
                MakeFormFit(formReportViewer)
            End If
        End If
        mostRecentWindowState = WindowState    ' Update the most recent window state.
    End Sub

    Private Sub MDIForm_ResizeEnd(sender As Object, e As System.EventArgs) Handles Me.ResizeEnd
        ' ResizeEnd also fires after a plain move, so an unchanged size exits early without
        ' refitting.
        Static prevFormWidth As Long = 0
        Static prevFormHeight As Long = 0
        If Me.Width = prevFormWidth And Me.Height = prevFormHeight Then Exit Sub
        If formLoadedInForm = "formdatagrid" Then
            MakeFormFit(formDataGrid)
        ElseIf formLoadedInForm = "formreportviewer" Then
            MakeFormFit(formReportViewer)
        End If
        prevFormWidth = Me.Width
        prevFormHeight = Me.Height
    End Sub
    '++++++++++++++++++ form resize functions and events and windows state locking +++++++++++++++++++++++


    Public Sub MakeFormFit(ByRef someForm As Form)
        ' Switching to Normal and back to Maximized makes the inner form re-maximize into the
        ' panel's current size; suspending layout keeps this to one layout pass.
        someForm.SuspendLayout()
        someForm.WindowState = FormWindowState.Normal
        someForm.WindowState = FormWindowState.Maximized
        someForm.ResumeLayout()
    End Sub

    Public Sub OpenNewForm(ByRef sForm As Form)
        Dim newMinSize As Size
        Dim flagConstrainedSize As Boolean
        Dim myTempForm As Object
        ' The form becomes current before positioning, because CenterInnerForm and calcMinimumSize
        ' both read formInForm and formLoadedInForm.
        formInForm = sForm
        formLoadedInForm = sForm.Name.ToLower
        AddForm_FormsLoaded(formLoadedInForm)
        myTempForm = formInForm
        ' WinForms will not add a top-level form as a child control, so TopLevel must be False
        ' before the Add.
        myTempForm.toplevel = False
        Me.SplitContainer1.Panel2.Controls.Add(formInForm)
        ' The data grid is pinned at the panel's top-left corner; every other form is centered in
        ' it.
        If formLoadedInForm = "formdatagrid" Then
            formInForm.left = 0
            formInForm.top = 0
        Else
            CenterInnerForm()
        End If
        ' A form already shown is only focused, not shown a second time.
        If myTempForm.Visible = False Then
            myTempForm.show()
        Else
            myTempForm.focus()
        End If
        myTempForm = Nothing
        ' The report viewer's minimum size is capped at the panel's size. Other forms, except the
        ' data grid, grow the window to fit and re-center it if it had to grow. The data grid's
        ' minimum ignores the form's size.
        If formLoadedInForm = "formreportviewer" Then
            MinimumSize = calcMinimumSize(, True)
        ElseIf formLoadedInForm <> "formdatagrid" Then
            newMinSize = calcMinimumSize()
            If Me.Height < newMinSize.Height Then Me.Height = newMinSize.Height : flagConstrainedSize = True
            If Me.Width < newMinSize.Width Then Me.Width = newMinSize.Width : flagConstrainedSize = True
            Me.MinimumSize = newMinSize
            If flagConstrainedSize Then centerForm(Me)
        ElseIf formLoadedInForm = "formdatagrid" Then
            MinimumSize = calcMinimumSize(True)
        Else
            MinimumSize = calcMinimumSize(True)
        End If
    End Sub

    Public Function isFormLoaded(ByVal fname As String) As Boolean
        ' Substring match against the list; entries are stored lower-case, so lower-casing the
        ' argument makes the check case-insensitive.
        isFormLoaded = InStr(formsLoaded, fname.ToLower) > 0
    End Function
    Public Sub AddForm_FormsLoaded(ByVal fname As String)
        ' E.g. "formcriteria" then "formdatagrid" gives "formcriteria:formdatagrid"; the Replace
        ' collapses gaps that removals left.
        formsLoaded = IIf(formsLoaded <> "", formsLoaded & ":" & fname, fname)
        formsLoaded = Replace(formsLoaded, "::", ":")
    End Sub
    Public Sub RemoveForm_FormsLoaded(ByVal fname As String)
        ' E.g. removing "formcriteria" from "splashscreen:formcriteria:formdatagrid" leaves
        ' "splashscreen::formdatagrid", collapsed to "splashscreen:formdatagrid".
        formsLoaded = Replace(Replace(formsLoaded, fname.ToLower, ""), "::", ":")
    End Sub

    Public Sub ResetAllForms()
        Dim ary As String()
        ' The loop runs over this split copy, so removing names from formsLoaded inside it does
        ' not disturb the iteration; empty items from stray colons match Case "".
        ary = Split(formsLoaded, ":")
        flagClosingForms = True
        Dim item As String
        For Each item In ary
            Select Case item
                Case ""
                Case "splashscreen"
                    SplashScreen.Close()
                Case "formcriteria"
                    formCriteria.Close()
                Case "advancedsearch"
                    AdvancedSearch.Close()
                Case "advancedsearch"
                    AdvancedSearch.Close()
                Case "formdatagrid"
                    formDataGrid.Close()
                Case "singlerecview"
                    SingleRecView.Close()
                Case "formprint"
                    formPrint.Close()
                Case "formreportviewer"
                    formReportViewer.Close()
            End Select
            ' formLoadedInForm and formInForm are left as they were; callers rely on that to see
            ' which form was showing.
            RemoveForm_FormsLoaded(item)
        Next
        flagClosingForms = False
    End Sub
    Public Sub CenterInnerForm()
        Dim r As Rectangle
        Dim x As Integer
        Dim y As Integer
        With formInForm
            ' With no form open, nothing is moved.
            If formLoadedInForm <> "" Then
                r = SplitContainer1.Panel2.Bounds
                ' E.g. a panel 800 wide and a form 500 wide give x = 150; a form wider than the
                ' panel gets a negative x, which is clamped to 0.
                x = (r.Width - .width) / 2
                .Left = IIf(x > 0, x, 0)
                y = (r.Height - (.Bottom - .Top)) / 2
                .Top = IIf(y > 0, y, 0)
            End If
        End With
    End Sub

    Public Function calcMinimumSize(Optional ByVal flagCalcNoForm As Boolean = False, Optional ByVal flagDontExceedMax As Boolean = False) As Size
        Dim newHeight, newWidth, extraPaddingWidth As Integer
        Dim extraPaddingHeight As Object
        extraPaddingWidth = 50
        extraPaddingHeight = 90
        ' Padding depends on the form: 50 by 90 by default, 0 by 30 for the single-record view and
        ' 30 by 45 for the criteria form.
        If formLoadedInForm = "singlerecview" Then
            extraPaddingWidth = 0
            extraPaddingHeight = 30
        ElseIf formLoadedInForm = "formcriteria" Then
            extraPaddingWidth = 30
            extraPaddingHeight = 45
        End If
        If formLoadedInForm = "" Then
            newHeight = mnuPreferences.Height * 5 + 25
            newWidth = SplitContainer1.Panel1.Width
        ElseIf formLoadedInForm <> "" And flagCalcNoForm = False Then
            ' E.g. a 400 by 300 form with default padding needs a height of 390 and a width of 450
            ' plus the tool strip's width.
            newHeight = formInForm.height + extraPaddingHeight
            newWidth = formInForm.width + ToolStrip.Width + extraPaddingWidth
            ' Only the report viewer passes this, keeping its minimum within the panel's size.
            If flagDontExceedMax Then
                If newHeight > SplitContainer1.Panel2.Height Then newHeight = SplitContainer1.Panel2.Height
                If newWidth > SplitContainer1.Panel2.Width Then newWidth = SplitContainer1.Panel2.Width
            End If
        Else
            ' With flagCalcNoForm set, only the tool strip and padding count, e.g. tool strip
            ' width plus 50 by 90 by default.
            newHeight = extraPaddingHeight
            newWidth = ToolStrip.Width + extraPaddingWidth
        End If
        calcMinimumSize = New Drawing.Size(newWidth, newHeight)
    End Function


    '++++++++++++++++++++++  menu functions and events +++++++++++++++++++++++++

    Private Sub mnuBtnMain_Click(sender As System.Object, e As System.EventArgs) Handles mnuBtnMain.Click
        flagMainMenuNav = True
        ' Repeats the startup sequence: close everything, show the main menu set, open the splash
        ' form and shrink the window to fit it.
        ResetAllForms()        'close the current form and open the menu form
        ResetMenus(0, True)
        MinimumSize = calcMinimumSize(True)
        OpenNewForm(SplashScreen)
        Me.Size = MinimumSize
        flagMainMenuNav = False
    End Sub
    Private Sub mnuImportFile_Click(sender As System.Object, e As System.EventArgs) Handles mnuImportFile.Click
        Dim sFile As String
        sFile = ""
        With OpenFileDialog1
            .FileName = ""
            ' Starts in the last import folder, or in My Documents if none is saved.
            .InitialDirectory = IIf(My.Settings.LastImportFolder <> "", My.Settings.LastImportFolder, getMyDocumentsDir)
            .Multiselect = True
            ' Code for the Filter box. These filters can be changed at Anytime
            .Filter = "ION Data files (*.ion)|*.ion"
            ' default file type for the filter. Code for the file type
            .FilterIndex = 1
            ' Code for the heading or title of the dialog box
            .Title = "Please Select an Ion Data File to Import (Ends in .ION):"
            ' Display dialog box and code for finding the return value
            If .ShowDialog = DialogResult.OK Then sFile = .FileName
        End With
        If sFile <> "" Then
            ' The menu item stays disabled while the import runs, so it cannot be started again.
            mnuImportFile.Enabled = False
            importAllCSVs(Me.OpenFileDialog1.FileNames)

            mnuImportFile.Enabled = True
            ' The folder of the first selected file is saved for the next dialog.
            My.Settings.LastImportFolder = My.Computer.FileSystem.GetParentPath(sFile)
            My.Settings.Save()
        End If
    End Sub

    Private Sub mnuChooseCriteria_Click(sender As System.Object, e As System.EventArgs) Handles mnuChooseCriteria.Click
        flagMainMenuNav = True
        ResetAllForms()
        OpenNewForm(formCriteria)
        'build the report to prepare for displaying it (if they call for it)
        formCriteria.myLoad()
        flagMainMenuNav = False
    End Sub

    Private Sub mnuPreferences_Click(sender As System.Object, e As System.EventArgs) Handles mnuPreferences.Click
        Preferences.ShowDialog()
    End Sub

    Private Sub mnuUtilities_Click(sender As System.Object, e As System.EventArgs) Handles mnuUtilities.Click
        ' Set 1 with flagPreserveMain off leaves only mnuSepMain2 visible among these items.
        ResetMenus(1, False)
    End Sub
    Private Sub mnuPrint_Click(sender As System.Object, e As System.EventArgs) Handles mnuPrint.Click
        flagMainMenuNav = True
        ResetAllForms()
        ' ResetAllForms does not clear formLoadedInForm, so this still sees the form that was
        ' showing before the reset.
        If formLoadedInForm = "formdatagrid" Then
            formDataGrid.btnNext_Click(sender, e)
        ElseIf formLoadedInForm = "singlerecview" Then
            SingleRecView.btnNext_Click(sender, e)
        End If
        flagMainMenuNav = False
    End Sub
    Private Sub mnuSingleRecView_Click(sender As System.Object, e As System.EventArgs) Handles mnuSingleRecView.Click
        flagMainMenuNav = True

        ' Each form's own button handler is called so the same navigation runs as from inside that
        ' form; only from the report viewer is the switch done here.
        If formLoadedInForm = "formcriteria" Then
            formCriteria.btnSingleRecView_Click(sender, e)
        ElseIf formLoadedInForm = "formdatagrid" Then
            formDataGrid.btnSRV_Click(sender, e)
        ElseIf formLoadedInForm = "advancedsearch" Then
            AdvancedSearch.btnSingleRecView_Click(sender, e)
        ElseIf formLoadedInForm = "formprint" Then
            formPrint.ShowSRV_Click(sender, e)
        ElseIf formLoadedInForm = "formreportviewer" Then
            ResetAllForms()
            OpenNewForm(SingleRecView)
            SingleRecView.myLoad(False)
        End If
        flagMainMenuNav = False
    End Sub

    Private Sub mnuDatagrid_Click(sender As System.Object, e As System.EventArgs) Handles mnuDatagrid.Click
        flagMainMenuNav = True
        If formLoadedInForm = "formcriteria" Then
            formCriteria.btnDatagrid_Click(sender, e)
        ElseIf formLoadedInForm = "advancedsearch" Then
            AdvancedSearch.btnDatagrid_Click(sender, e)
        ElseIf formLoadedInForm = "singlerecview" Then
            SingleRecView.btnDatagrid_Click(sender, e)
        ElseIf formLoadedInForm = "formprint" Then
            formPrint.ShowDataGrid_Click(sender, e)
        ElseIf formLoadedInForm = "formreportviewer" Then
            ResetAllForms()
            OpenNewForm(formDataGrid)
            formDataGrid.myLoad("", "")
        End If
        flagMainMenuNav = False
    End Sub

    Public Sub ResetMenus(whichMenu As Integer, flagPreserveMain As Boolean)
        ' Every item is hidden first, so each set shows only what it turns back on.
        mnuBtnMain.Visible = False
        mnuSepMain.Visible = False
        mnuSepMain2.Visible = True
        mnuImportFile.Visible = False
        mnuChooseCriteria.Visible = False
        mnuUtilities.Visible = False
        mnuPreferences.Visible = False
        mnuSepPrint.Visible = False
        mnuDatagrid.Visible = False
        mnuPrint.Visible = False
        mnuSingleRecView.Visible = False

        ' The main items show for set 0, or for any set when flagPreserveMain is True.
        If whichMenu = 0 Or flagPreserveMain Then
            mnuSepMain.Visible = True
            mnuChooseCriteria.Visible = True
            mnuPreferences.Visible = True
        End If

        ' Sets 2 and 6 show the same items.
        Select Case whichMenu
            Case 0
                mnuImportFile.Visible = True
            Case 1
            Case 2
                mnuDatagrid.Visible = True
                mnuSingleRecView.Visible = True
                mnuBtnMain.Visible = True
            Case 3
                mnuDatagrid.Visible = True
                mnuSepPrint.Visible = True
                mnuPrint.Visible = True
                mnuBtnMain.Visible = True
            Case 4
                mnuSingleRecView.Visible = True
                mnuSepPrint.Visible = True
                mnuPrint.Visible = True
                mnuBtnMain.Visible = True
            Case 5
                mnuSingleRecView.Visible = True
                mnuDatagrid.Visible = True
                mnuBtnMain.Visible = True
            Case 6
                mnuDatagrid.Visible = True
                mnuSingleRecView.Visible = True
                mnuBtnMain.Visible = True
        End Select
    End Sub

End Class

' Menu sets of MDIForm.ResetMenus, named by the form that shows them.
Public Enum MenuSet
    ''' <summary>
    ''' Value 4 selects the case in ResetMenus that shows the single-record view, print separator,
    ''' print and main buttons.
    ''' </summary>
    DataGridView = 4
End Enum
