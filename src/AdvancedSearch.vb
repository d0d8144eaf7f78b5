' Runs an advanced search: the user's criteria become a query, and the matched records go to
' either a single-record view or a data grid. Both result buttons take the same path:
' modAdvancedCriteria.queryBuild gives the query text, mydb.fillCriteriaTable loads it, and this
' form closes and opens the target view only on success. The public flagLoadingRecView is raised
' while another form is opening, so the close handler does not fall back to the splash screen.
' Typing in any criterion field wipes the others, so a search keeps one criterion group at a time.
Option Strict Off
Option Explicit On
Partial Public Class AdvancedSearch
    Inherits System.Windows.Forms.Form

    Public flagLoadingRecView As Boolean

    ''' <summary>
    ''' Clears a set subdivision dirty flag and saves settings straight away, so the reset flag
    ''' persists as soon as this form loads.
    ''' </summary>
    Public Sub myLoad()
        Me.Cursor = Cursors.WaitCursor


        If My.Settings.subdivDirtyFlag = True Then
            My.Settings.subdivDirtyFlag = False
            My.Settings.Save()
        End If


        MDIForm.ResetMenus(6, True)


        Me.Cursor = Cursors.Default
       
    End Sub

    ''' <summary>
    ''' On close the form is unregistered, menus are reset and the shared OLE DB connection is
    ''' closed. The splash screen opens only when neither main-menu navigation nor a result-view
    ''' load caused the close.
    ''' </summary>
    Private Sub AdvancedSearch_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MDIForm.RemoveForm_FormsLoaded(Me.Name)
        MDIForm.ResetMenus(0, True)

        If (MDIForm.flagMainMenuNav = False) And (flagLoadingRecView = False) Then
            MDIForm.OpenNewForm(SplashScreen)
        End If

        mydb.CloseOleDBConnection()

    End Sub
    Public Sub btnSingleRecView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSingleRecView.Click
        Me.Cursor = Cursors.WaitCursor
        ' Raised before Me.Close below so FormClosed skips the splash screen; it is lowered again
        ' on both exit paths, including cancel.
        flagLoadingRecView = True

        Dim sqlStatement As String
        Dim flagSuccess As Boolean

        sqlStatement = modAdvancedCriteria.queryBuild()

        ' queryBuild returns the literal "CANCEL" instead of SQL when the build is abandoned, and
        ' then nothing is run.
        If sqlStatement = "CANCEL" Then
            flagLoadingRecView = False
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        debugWrap(sqlStatement)
        flagSuccess = mydb.fillCriteriaTable(sqlStatement)

        ' The form closes only after a successful fill, so a search with no records leaves the
        ' user here with the criteria still filled in.
        If flagSuccess = True Then
            Me.Close()
            MDIForm.OpenNewForm(SingleRecView)
            SingleRecView.myLoad(False)
        Else
            CustomDialogBox.InitMyBox("Alert!", "The options you chose did not return any records." & vbCrLf & _
                "Try changing your criteria and then try again!", "", "", "OK", 0, 3, False)
            CustomDialogBox.ShowDialog()

        End If

        flagLoadingRecView = False
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Follows the same flow as btnSingleRecView_Click but opens formDataGrid; the dialog call
    ''' differs only in one numeric argument.
    ''' </summary>
    Public Sub btnDatagrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDatagrid.Click
        Me.Cursor = Cursors.WaitCursor
        flagLoadingRecView = True

        Dim flagSuccess As Boolean
        Dim sqlStatement As String
        sqlStatement = modAdvancedCriteria.queryBuild()

        If sqlStatement = "CANCEL" Then
            flagLoadingRecView = False
            Me.Cursor = Cursors.Default
            Exit Sub
        End If


        debugWrap(sqlStatement)
        flagSuccess = mydb.fillCriteriaTable(sqlStatement)


        If flagSuccess = True Then
            Me.Close()
            MDIForm.OpenNewForm(formDataGrid)
            formDataGrid.myLoad("", "")
        Else
            CustomDialogBox.InitMyBox("Alert!", "The options you chose did not return any records." & vbCrLf & _
                "Try changing your criteria and then try again!", "", "", "OK", 0, 0, False)
            CustomDialogBox.ShowDialog()
        End If

        flagLoadingRecView = False
        Me.Cursor = Cursors.Default

    End Sub


    Private Sub btnBasicSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBasicSearch.Click
        ' Keeps the splash screen from opening if ResetAllForms closes this form.
        flagLoadingRecView = True
        MDIForm.ResetAllForms()

        MDIForm.OpenNewForm(formCriteria)
        formCriteria.myLoad()

        flagLoadingRecView = False

    End Sub

    Public Sub FillMyFields()


    End Sub

    Private Sub fldFileNum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fldFileNum.KeyPress
        ClearAllControls("fileNum")
    End Sub
    Private Sub fldBook_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fldBook.KeyPress, fldMap.KeyPress
        ClearAllControls("bookMap")
    End Sub

    Private Sub fldPropAddress_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fldPropAddress.KeyPress
        ClearAllControls("propAddress")
    End Sub
    Private Sub fldOwnerLast_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fldOwnerLast.KeyPress
        ClearAllControls("owner")
    End Sub
    Private Sub fldTrustorLast_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fldTrustorLast.KeyPress
        ClearAllControls("trustor")
    End Sub
    Private Sub fldBeneficiary_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fldBeneficiary.KeyPress
        ClearAllControls("bene")
    End Sub

    Private Sub fldSubdivisions_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fldSubdivisions.KeyPress
        ClearAllControls("subdiv")
    End Sub

    ''' <summary>
    ''' Empties every criterion box outside the group named by except; Book and Map share "bookMap",
    ''' so both are kept. Example: "owner" empties the other seven boxes, and an unrecognised name
    ''' empties all eight. Handlers fire on KeyPress, before the typed character is inserted, so the
    ''' kept box still receives the key.
    ''' </summary>
    Private Sub ClearAllControls(ByVal except As String)

        If except <> "bookMap" Then
            fldBook.Text = ""
            fldMap.Text = ""
        End If

        If except <> "fileNum" Then
            fldFileNum.Text = ""
        End If

        If except <> "propAddress" Then
            fldPropAddress.Text = ""
        End If

        If except <> "subdiv" Then
            fldSubdivisions.Text = ""
        End If


        If except <> "owner" Then
            fldOwnerLast.Text = ""
        End If
        If except <> "trustor" Then
            fldTrustorLast.Text = ""
        End If
        If except <> "bene" Then
            fldBeneficiary.Text = ""
        End If

    End Sub

End Class
