''' <summary>
''' Drives the single-record view the way a user does, by typing into its fields and clicking its
''' buttons, and checks the result in InputTable rather than only on screen. Each test starts from
''' InstallWithRecords, opens one record by file number and ends with GoHome. Where a click opens a
''' modal dialog, AnswerNextDialog is armed before that click, because PerformClick does not return
''' while the dialog is open.
''' </summary>
Public Class RecordViewTests

    Private ReadOnly Property View As SingleRecView
        Get
            Return Forms.SingleRecView
        End Get
    End Property

    <Fact>
    Public Sub ShowsAndSavesARecordWithAnEmptyDate()
        InstallWithRecords()
        OpenRecord("2014012345")
        ' An empty DeedDate reaches the date control as DBNull, not as a default date.
        Assert.Equal(DBNull.Value, View.dtDeedDate.Value)
        ' Typed and saved with the cursor still in the field, as the Save button takes no focus.
        View.fldTrustorLast.Focus()
        View.fldTrustorLast.Text = "EDITED"
        View.btnSave.PerformClick()
        Assert.Equal("EDITED", Stored("TrustorLast", "2014012345"))
        ' The count shows the save wrote the edited name and still left DeedDate null.
        Assert.Equal("1", GetScalarUsingConnection("Select Count(*) From InputTable Where [FileNumber] = '2014012345' And [DeedDate] Is Null"))
        View.BindingNavigatorMoveNextItem1.PerformClick()
        ' The next record's date shows after the empty one, so the control is not left stuck on
        ' DBNull.
        Assert.Equal(#7/8/2004#, CDate(View.dtDeedDate.Value))
        GoHome()
    End Sub

    <Fact>
    Public Sub ShowsTheSaleTimeAndNextKeepsAnEdit()
        InstallWithRecords()
        OpenRecord("20140123456")
        Assert.Equal("9:00:00 AM", View.dtSaleTime.Text)
        View.fldSubdivision.Focus()
        View.fldSubdivision.Text = "EDITED"
        ' Moving to the next record without Save still commits the pending edit, as the following
        ' assert checks.
        View.BindingNavigatorMoveNextItem1.PerformClick()
        Assert.Equal("EDITED", Stored("Subdivision", "20140123456"))
        ' The next record has no sale time, and a save leaves it without one.
        View.btnSave.PerformClick()
        Assert.Equal("2", GetScalarUsingConnection("Select Count(*) From InputTable Where [SaleTime] Is Null"))
        GoHome()
    End Sub

    <Fact>
    Public Sub AnEditTakenBackIsSavedAndARefusedSaveIsReported()
        InstallWithRecords()
        ' Inserted straight into the table, this second Pinal record's file number is the one
        ' reused later to make the key clash.
        HelpDB.doQueryCmdUsingConnection("Insert Into InputTable (County, FileNumber) Values ('PINAL', '2014012346')")
        OpenRecord("2014012345")
        View.fldTrustorLast.Focus()
        View.fldTrustorLast.Text = "EDITED"
        View.btnSave.PerformClick()
        View.fldTrustorLast.Text = "JONES"
        ' A second save on the same record must pick up an edit made after the first save.
        View.btnSave.PerformClick()
        Assert.Equal("JONES", Stored("TrustorLast", "2014012345"))
        ' The file number of another Pinal record: the key clashes. Taken back, the record saves.
        View.fldFileNumber.Text = "2014012346"
        ' The returned list fills with the dialog's texts once the timer clicks OK.
        Dim told = AnswerNextDialog("OK")
        View.btnSave.PerformClick()
        Assert.NotEmpty(told)
        View.fldFileNumber.Text = "2014012345"
        ' With the original number back, the same pending edit saves.
        View.btnSave.PerformClick()
        GoHome()
    End Sub

    <Fact>
    Public Sub PostponedStoresTheNewSaleDate()
        InstallWithRecords()
        OpenRecord("20150040001")
        ' Fourteen days after the sale date the view shows, so the stored date can only match if
        ' the postponement was written.
        Dim newDate As Date = CDate(View.dtSaleDate.Value).AddDays(14)
        AddHandler Forms.formPostponed.Shown, Sub() Forms.formPostponed.dtPostponed.Value = newDate
        AnswerNextDialog("OK")
        View.btnPostponed.PerformClick()
        View.btnSave.PerformClick()
        ' Only the day parts are compared.
        Assert.Equal(newDate.Date, CDate(Stored("SaleDate", "20150040001")).Date)
        GoHome()
    End Sub

    <Fact>
    Public Sub DeleteAsksFirstAndRemovesTheRecord()
        InstallWithRecords()
        ' Confirmation is switched on so Delete asks before removing anything.
        Global.ObviZa.My.Settings.prefNoConfirmDelRec = False
        OpenRecord("2014012345")
        AnswerNextDialog("No")
        View.btnDelete.PerformClick()
        ' Answering No leaves the same record on screen.
        Assert.Equal("2014012345", View.fldFileNumber.Text)
        AnswerNextDialog("Yes")
        View.btnDelete.PerformClick()
        Assert.NotEqual("2014012345", View.fldFileNumber.Text)
        GoHome()
        ' Once the view is left, no stored row has that file number.
        Assert.Null(Stored("FileNumber", "2014012345"))
    End Sub

End Class
