''' <summary>
''' Tests of the import path. Each test calls Prepare, builds rows with Row in Header's column
''' order, and encodes them into .ion files with MakeIon. It then passes every path in one call to
''' mydb.importAllCSVs and reads the summary from MeterDialogBox. Every test that queries InputTable
''' first clicks the dialog's OK button.
''' </summary>
Public Class ImportTests

    ''' <summary>
    ''' Holds 22 quoted column names. Row writes its fields in this order, so a column added here
    ''' needs a matching field in Row.
    ''' </summary>
    Private Const Header As String = """Status"",""ReportDate"",""County"",""FileDate"",""FileNumber"",""PType"",""PropertyUseCode"",""MortgageDate"",""MortgageFileNumber"",""MortgageAmount"",""FhaVa"",""SaleDate"",""SalePlace"",""DeedDate"",""DeedFileNumber"",""DeedSalePrice"",""AssessorFCV"",""CompValue"",""EstEquity"",""ActionDate"",""CancelDate"",""CancelFileNumber"""

    ''' <summary>One CSV row in Header's order, for a record in Maricopa.</summary>
    Private Function Row(status As String, fileNumber As String, pType As String, saleDate As String, Optional cancelDate As String = "") As String
        ' Every row has the same fixed values, and the tests trace them. PropertyUseCode 0131 is
        ' the key that PropTypes maps to S. FhaVa 3 becomes FHA and SalePlace TO becomes TRUSTEES
        ' OFFICE. File numbers 061234567B and 05-0123456 gain their century. AssessorFCV 150000
        ' and MortgageAmount 100000 give EstEquity 50000. CancelFileNumber is filled only when a
        ' cancel date is given.
        Return """" & status & """,""12/01/2026"",""Maricopa"",""11/20/2026"",""" & fileNumber & """,""" & pType & """,""0131"",""06/15/2006"",""061234567B"",""100000"",""3"",""" & saleDate & """,""TO"",""05/01/2005"",""05-0123456"",""0"",""150000"",""0"",""0"","""",""" & cancelDate & """,""" & IIf(cancelDate = "", "", "26-0009999") & """"
    End Function

    ''' <summary>Writes the lines as a CSV and encodes it into an .ion file the way the program does.</summary>
    Private Function MakeIon(name As String, ParamArray lines As String()) As String
        ' CreateDirectory also returns the folder when it already exists. A name used again
        ' overwrites the earlier CSV.
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "import-tests")).FullName
        Dim csv As String = Path.Combine(folder, name & ".csv")
        Dim ion As String = Path.Combine(folder, name & ".ion")
        ' The CSV is written in code page 1252 before it is encoded.
        File.WriteAllLines(csv, lines, System.Text.Encoding.GetEncoding(1252))
        ' The export test reads an .ion back with modEncrypt.DeShiftFile and the same third
        ' argument.
        modEncrypt.ShiftFile(csv, ion, "")
        Return ion
    End Function

    ''' <summary>A fresh database and the import preferences at their defaults.</summary>
    Private Sub Prepare()
        FreshInstall()
        ' Both property types are imported, so no row is filtered out unless a test turns one of
        ' these off.
        Global.ObviZa.My.Settings.prefImportAllResidential = True
        Global.ObviZa.My.Settings.prefImportAllCommercial = True
        ' Auto removal is off by default, so old sale dates stay; only the PCode test turns it on.
        Global.ObviZa.My.Settings.prefAutoRemoveRecs = False
        Global.ObviZa.My.Settings.prefAutoActionDate = True
        ' The action date is the sale date minus these 2 days, so a 12/30/2026 sale gets
        ' 12/28/2026.
        Global.ObviZa.My.Settings.prefDaysBeforeSale = 2
    End Sub

    ''' <summary>What the menu and the command line call: every file is imported, one summary.</summary>
    <Fact>
    Public Sub ImportOfSeveralFilesAddsRecordsAndShowsTheSummary()
        Prepare()
        ' The first file holds two rows and the second one row. The summary below counts 3 records
        ' across both files, and the file label counts 2 files.
        Dim first = MakeIon("week1", Header, Row("ACTIVE", "26-0001111", "R", "12/30/2026"), Row("ACTIVE", "26-0002222", "C", "12/31/2026"))
        Dim second = MakeIon("week2", Header, Row("ACTIVE", "26-0003333", "R", "01/05/2027"))
        mydb.importAllCSVs({first, second})
        Assert.Equal("File Successfully Imported! 3 Records Added. 0 Records could not be Added.", Forms.MeterDialogBox.lblMessage.Text)
        Assert.Equal("Imported 2 Files!", Forms.MeterDialogBox.lblNumFiles.Text)
        Assert.True(Forms.MeterDialogBox.OK_Button.Enabled)
        Forms.MeterDialogBox.OK_Button.PerformClick()
        ' The count is read only after OK closes the meter dialog.
        Assert.Equal("3", GetScalarUsingConnection("Select Count(*) From InputTable;"))
    End Sub

    ''' <summary>Codes become words, two-digit-year file numbers get their century, equity is computed.</summary>
    <Fact>
    Public Sub ImportConvertsCodesFileNumbersAndEquity()
        Prepare()
        mydb.importAllCSVs({MakeIon("codes", Header, Row("ACTIVE", "26-0001111", "R", "12/30/2026"), Row("ACTIVE", "26-0002222", "C", "12/31/2026"))})
        Forms.MeterDialogBox.OK_Button.PerformClick()
        ' 26-0001111 is stored as 20260001111, and the WHERE clauses depend on that form.
        Assert.Equal("RESIDENTIAL|TRUSTEES OFFICE|FHA|20061234567B|20050123456|50000",
                     GetScalarUsingConnection("Select PType & '|' & SalePlace & '|' & FhaVa & '|' & MortgageFileNumber & '|' & DeedFileNumber & '|' & EstEquity From InputTable Where FileNumber = '20260001111';"))
        ' With the fixed amounts from Row, the equity percent is expected to be exactly 50.
        Assert.Equal(50.0, CDbl(GetScalarUsingConnection("Select EquityPercent From InputTable Where FileNumber = '20260001111';")))
        Assert.Equal("COMMERCIAL", GetScalarUsingConnection("Select PType From InputTable Where FileNumber = '20260002222';"))
        Assert.Equal(#12/28/2026#, CDate(GetScalarUsingConnection("Select ActionDate From InputTable Where FileNumber = '20260001111';")))
        ' A two-digit year of 14 gets the prefix 20, while 87 below gets 19.
        Assert.Equal("20141234567B", myFuncs.fixMediumFee("141234567B"))
        Assert.Equal("19871234567", myFuncs.fixMediumFee("871234567"))
    End Sub

    ''' <summary>A row with no sale date gets no action date; the rest of the file imports.</summary>
    <Fact>
    Public Sub ImportOfARowWithNoSaleDateLeavesItsActionDateEmpty()
        Prepare()
        ' The first row has an empty sale date, but it still counts as added.
        mydb.importAllCSVs({MakeIon("nodate", Header, Row("ACTIVE", "26-0001111", "R", ""), Row("ACTIVE", "26-0002222", "R", "12/31/2026"))})
        Assert.Equal("File Successfully Imported! 2 Records Added. 0 Records could not be Added.", Forms.MeterDialogBox.lblMessage.Text)
        Forms.MeterDialogBox.OK_Button.PerformClick()
        Assert.Equal("1", GetScalarUsingConnection("Select Count(*) From InputTable Where FileNumber = '20260001111' And ActionDate Is Null;"))
    End Sub

    ''' <summary>A line with an unbalanced quote is counted as missed; the line after it is still imported.</summary>
    <Fact>
    Public Sub ImportSkipsALineItCannotParseAndKeepsTheNext()
        Prepare()
        ' The Replace drops the quote after Maricopa, so the second row's quotes no longer
        ' balance. That row is counted as not added, and the third row still imports.
        mydb.importAllCSVs({MakeIon("badline", Header, Row("ACTIVE", "26-0001111", "R", "12/30/2026"), Row("ACTIVE", "26-0002222", "R", "12/30/2026").Replace("""Maricopa"",", """Maricopa,"), Row("ACTIVE", "26-0003333", "R", "12/30/2026"))})
        Assert.Equal("File Successfully Imported! 2 Records Added. 1 Records could not be Added.", Forms.MeterDialogBox.lblMessage.Text)
        Forms.MeterDialogBox.OK_Button.PerformClick()
        Assert.Equal("1", GetScalarUsingConnection("Select Count(*) From InputTable Where FileNumber = '20260003333';"))
    End Sub

    ''' <summary>A known record is marked cancelled, an unknown cancellation is added, a repeat is a duplicate.</summary>
    <Fact>
    Public Sub ImportAppliesCancellationsAndCountsDuplicates()
        Prepare()
        ' Importing and closing the meter before the second file makes 26-0001111 a known record.
        mydb.importAllCSVs({MakeIon("base", Header, Row("ACTIVE", "26-0001111", "R", "12/30/2026"))})
        Forms.MeterDialogBox.OK_Button.PerformClick()
        ' In the second file, the ACTIVE 1111 row is the duplicate and the CANCELLED 1111 row
        ' marks the stored record. The unknown CANCELLED 4444 row is stored but counted under
        ' cancellations, not added. ACTIVE 5555 is the one added record. That leaves 3 rows in
        ' total.
        mydb.importAllCSVs({MakeIon("cancels", Header, Row("ACTIVE", "26-0001111", "R", "12/30/2026"), Row("CANCELLED", "26-0001111", "R", "12/30/2026", "12/10/2026"),
                                    Row("CANCELLED", "26-0004444", "R", "12/30/2026", "12/11/2026"), Row("ACTIVE", "26-0005555", "R", "12/30/2026"))})
        ' When no cancellations or duplicates occur, the expected messages in the other tests
        ' leave out those sentences.
        Assert.Equal("File Successfully Imported! 1 Records Added. 2 Records were Cancellations. 0 Records could not be Added. 1 Records were Duplicates.", Forms.MeterDialogBox.lblMessage.Text)
        Forms.MeterDialogBox.OK_Button.PerformClick()
        ' Status and CancelFileNumber come from one query. The cancel date is read separately and
        ' formatted before being joined, so all three are compared as one string.
        Assert.Equal("CANCELLED|26-0009999|12/10/2026", GetScalarUsingConnection("Select Status & '|' & CancelFileNumber From InputTable Where FileNumber = '20260001111';") & "|" & Format(CDate(GetScalarUsingConnection("Select CancelDate From InputTable Where FileNumber = '20260001111';")), "MM/dd/yyyy"))
        Assert.Equal("3", GetScalarUsingConnection("Select Count(*) From InputTable;"))
    End Sub

    ''' <summary>A cancellation with no cancel date marks the record cancelled and leaves its cancel date empty.</summary>
    <Fact>
    Public Sub ImportOfACancellationWithNoCancelDateMarksTheRecord()
        Prepare()
        ' Row's cancelDate defaults to empty, so the cancellation has neither a cancel date nor a
        ' cancel file number.
        mydb.importAllCSVs({MakeIon("nocanceldate", Header, Row("ACTIVE", "26-0001111", "R", "12/30/2026"), Row("CANCELLED", "26-0001111", "R", "12/30/2026"))})
        Assert.Equal("File Successfully Imported! 1 Records Added. 1 Records were Cancellations. 0 Records could not be Added.", Forms.MeterDialogBox.lblMessage.Text)
        Forms.MeterDialogBox.OK_Button.PerformClick()
        Assert.Equal("1", GetScalarUsingConnection("Select Count(*) From InputTable Where Status = 'CANCELLED' And CancelDate Is Null;"))
    End Sub

    ''' <summary>PCode comes from PropTypes; old sales go when the preference says so; unwanted types are skipped.</summary>
    <Fact>
    Public Sub ImportUpdatesPCodeRemovesOldRecordsAndFiltersTypes()
        Prepare()
        ' This maps the 0131 use code that every Row carries to PCode S.
        HelpDB.doQueryCmdUsingConnection("Insert Into PropTypes (PropUseCode, Code) Values ('0131', 'S');")
        Global.ObviZa.My.Settings.prefAutoRemoveRecs = True
        Global.ObviZa.My.Settings.prefDelRecsNumDays = 14
        Global.ObviZa.My.Settings.prefImportAllCommercial = False
        ' Dates relative to today keep the test valid on any run. Twenty days is past the 14-day
        ' limit and ten is within it.
        Dim old As String = Format(Date.Today.AddDays(-20), "MM/dd/yyyy")
        Dim recent As String = Format(Date.Today.AddDays(-10), "MM/dd/yyyy")
        ' The old residential row is removed and the commercial row is skipped. Only 26-0002222
        ' remains.
        mydb.importAllCSVs({MakeIon("mixed", Header, Row("ACTIVE", "26-0001111", "R", old), Row("ACTIVE", "26-0002222", "R", recent), Row("ACTIVE", "26-0003333", "C", recent))})
        Forms.MeterDialogBox.OK_Button.PerformClick()
        Assert.Equal("1", GetScalarUsingConnection("Select Count(*) From InputTable;"))
        Assert.Equal("S", GetScalarUsingConnection("Select PCode From InputTable Where FileNumber = '20260002222';"))
    End Sub

    ''' <summary>A file that is not .ion is refused and stops the batch, and the import still ends: cursor and importing flag reset.</summary>
    <Fact>
    Public Sub ImportRefusesAFileThatIsNotIonAndStillEnds()
        Prepare()
        Dim csv As String = Path.Combine(Path.GetTempPath(), "plain.csv")
        ' This file is plain and not encoded, and its extension is .csv.
        File.WriteAllLines(csv, {Header, Row("ACTIVE", "26-0002222", "R", "12/30/2026")})
        ' The answer is queued before the import raises its dialog. The returned value later holds
        ' the text the dialog showed.
        Dim shown = AnswerNextDialog("Ok")
        ' The valid .ion comes first, so its record is imported before the batch stops at the
        ' refused file.
        mydb.importAllCSVs({MakeIon("before", Header, Row("ACTIVE", "26-0001111", "R", "12/30/2026")), csv})
        Assert.Contains("Invalid File Format!", shown)
        Assert.Equal(Cursors.Default, Forms.MDIForm.Cursor)
        ' The importing flag is stored as the string False under the current user's registry key.
        Assert.Equal("False", Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\ForeclosureUpdatePro").GetValue("IsImporting"))
        Forms.MeterDialogBox.OK_Button.PerformClick()
        Assert.Equal("1", GetScalarUsingConnection("Select Count(*) From InputTable;"))
    End Sub

End Class
