' Builds the SQL SELECT for the main criteria form. setFlags2Values first copies checkbox states
' into module-level flags. queryBuild then appends a fixed clause for each set flag, plus
' fragments from helpers that read form fields, passing each to addQueryArg with AND. Clause
' templates carry a [RS] placeholder, which is replaced by mydb.tableName only once every fragment
' is assembled. The finished SQL is written to a file in the app data directory before it is
' returned.
Imports System.Data.OleDb

Module modCriteria
    ''' <summary>
    ''' These are module-level copies of checkbox states that only setFlags2Values refreshes, so
    ''' stale values from the previous run apply if it is skipped.
    ''' </summary>
    Private InterestedFlag As Boolean
    Private ActiveFlag As Boolean
    Private CancelFlag As Boolean
    Private MailToFlag As Boolean
    Private MultiParcelFlag As Boolean
    Private CommercialFlag As Boolean
    Private ResidentialFlag As Boolean
    Private VacantLandFlag As Boolean
    Private CourtHouseFlag As Boolean
    Private TrusteeOfficeFlag As Boolean
    Private countyFlag As Boolean
    Private HasPoolFlag As Boolean

    ''' <summary>
    ''' This flag is set from btnUseActionDate, and the action-date range is added only when it is
    ''' true.
    ''' </summary>
    Private actionSelectedFlag As Boolean

    ''' <summary>
    ''' In these clause templates, [RS] stays literal until queryBuild swaps in mydb.tableName at
    ''' the end. The %name% and [dateN] tokens are filled by the helper that uses the template.
    ''' </summary>
    Private Const qryInterested As String =     "([RS].Interested = TRUE)"
    Private Const qryMultiParcel As String =    "([RS].ParcelCount > 1)"
    Private Const qryActive As String =         "([RS].Status = 'ACTIVE')"
    Private Const qryCancelled As String =      "([RS].Status = 'CANCELLED')"
    Private Const qryMailTo As String =         "([RS].MailTo = TRUE)"
    ''' <summary>
    ''' The # marks delimit date literals around whatever formatDate returns, and BETWEEN includes
    ''' both ends.
    ''' </summary>
    Private Const qrySalesDate As String =      "([RS].SaleDate BETWEEN #[date1]# AND #[date2]#)"
    Private Const qryActionDate As String =     "([RS].ActionDate BETWEEN #[date1]# and #[date2]#)"
    Private Const qryCommercial As String =     "([RS].Ptype = 'COMMERCIAL')"
    Private Const qryResidential As String =    "([RS].Ptype = 'RESIDENTIAL')"
    ''' <summary>
    ''' This is a prefix test: it is true when PropertyType starts with the six characters VACANT.
    ''' </summary>
    Private Const qryVacantLand As String =     "(mid([RS].PropertyType, 1, 6) = 'VACANT')"
    Private Const qryCourthouse As String =     "([RS].SalePlace = 'COURTHOUSE')"
    Private Const qryTrusteeOffice As String = "([RS].SalePlace = 'TRUSTEES OFFICE')"
    Private Const qryEquityPercent As String =  "([RS].EquityPercent >= %ep%)"
    Private Const qryTrustee As String =        "([RS].Trustee = '%trustee%')"
    ''' <summary>
    ''' A pool counts as present unless the column holds an empty string or '0'.
    ''' </summary>
    Private Const qryHasPool As String = "([RS].Pool <> '' And [RS].Pool <> '0')"
    Private Const qryLotSqFt As String =        "([RS].LotSquareFeet > %lsf%)"
    Private Const qryBldgSqFt As String =       "([RS].BldgSquareFeet > %bsf%)"

    Function queryBuild() As String
        ' This call must come first, because the flag tests below read module fields that only it
        ' updates from the form.
        setFlags2Values()

        Const qryPortionBase As String = "SELECT includeFields FROM [RS]"

        Dim includePt As String
        Dim propTypesPt As String

        Dim whereclause As String = ""

        includePt = getIncludeFields()
        Dim qrystr As String = Replace(qryPortionBase, "includeFields", includePt)

        ' flag critera
        If InterestedFlag Then
            whereclause = addQueryArg(whereclause, qryInterested, "AND", True)
        End If

        ' CancelFlag is always the opposite of ActiveFlag, so exactly one of the ACTIVE or
        ' CANCELLED tests is always added.
        If ActiveFlag Then
            whereclause = addQueryArg(whereclause, qryActive, "AND", True)
        End If

        If CancelFlag Then
            whereclause = addQueryArg(whereclause, qryCancelled, "AND", True)
        End If

        If MailToFlag Then
            whereclause = addQueryArg(whereclause, qryMailTo, "AND", True)
        End If

        If MultiParcelFlag Then
            whereclause = addQueryArg(whereclause, qryMultiParcel, "AND", True)
        End If

        If CourtHouseFlag Then
            whereclause = addQueryArg(whereclause, qryCourthouse, "AND", True)
        End If

        If TrusteeOfficeFlag Then
            whereclause = addQueryArg(whereclause, qryTrusteeOffice, "AND", True)
        End If

        If HasPoolFlag Then
            whereclause = addQueryArg(whereclause, qryHasPool, "AND", True)
        End If

        ' Every helper runs whatever the flags say, so the action-date fragment is built even when
        ' it is then discarded.
        Dim salesportion As String = querySalesDate()
        Dim actionportion As String = queryActionDate()
        Dim valueportion As String = queryValueFilter()
        Dim zipCityPortion As String = queryZipsCities()
        Dim countyPortion As String = queryCounties()
        Dim reportportion As String = queryReports()
        Dim equity_percent As String = queryEquityPercent()
        Dim proptype_portion As String = queryPropTypes(False)

        Dim bldg_ptn As String = queryBldg()
        Dim lot_ptn As String = queryLot()
        Dim trustees_ptn As String = queryTrustees()

        ' querySalesDate never returns an empty string, so the sale-date range is always part of
        ' the WHERE clause.
        If salesportion <> "" Then whereclause = addQueryArg(whereclause, salesportion, "AND", True)
        If actionSelectedFlag Then
            If actionportion <> "" Then whereclause = addQueryArg(whereclause, actionportion, "AND", True)
        End If

        If valueportion <> "" Then whereclause = addQueryArg(whereclause, valueportion, "AND", True)
        If zipCityPortion <> "" Then whereclause = addQueryArg(whereclause, zipCityPortion, "AND", True)
        If countyPortion <> "" Then whereclause = addQueryArg(whereclause, countyPortion, "AND", True)
        If reportportion <> "" Then whereclause = addQueryArg(whereclause, reportportion, "AND", True)
        If equity_percent <> "" Then whereclause = addQueryArg(whereclause, equity_percent, "AND", True)
        ' queryPropTypes(False) asks for SQL tests rather than the bare code letters.
        If proptype_portion <> "" Then whereclause = addQueryArg(whereclause, proptype_portion, "AND", True)
        If bldg_ptn <> "" Then whereclause = addQueryArg(whereclause, bldg_ptn, "AND", True)
        If lot_ptn <> "" Then whereclause = addQueryArg(whereclause, lot_ptn, "AND", True)
        If trustees_ptn <> "" Then whereclause = addQueryArg(whereclause, trustees_ptn, "AND", True)


        whereclause = IIf(whereclause <> "", " WHERE " & whereclause, "")

        Dim str As String

        str = Replace(qrystr & whereclause, "[RS]", mydb.tableName)
        ' The match is literal: only this exact text, with single spaces and the inputTable name,
        ' is rewritten from AND to OR.
        str = Replace(str, "(inputTable.Ptype = 'C') AND (inputTable.Ptype = 'R')", _
                                                "(inputTable.Ptype = 'C') OR (inputTable.Ptype = 'R')")

        ' Nothing here catches file errors, so a failure writing the file propagates out of
        ' queryBuild.
        SaveQueryForDebugging(str)

        Return str
    End Function

    ''' <summary>
    ''' CheckState &lt;&gt; 0 counts both Checked and Indeterminate as set, since Unchecked is 0.
    ''' </summary>
    Private Sub setFlags2Values()
        MailToFlag = IIf(formCriteria.btnMailTo.CheckState <> 0, True, False)
        MultiParcelFlag = IIf(formCriteria.btnMultiParcel.CheckState <> 0, True, False)
        InterestedFlag = IIf(formCriteria.btnInterested.CheckState <> 0, True, False)
        ActiveFlag = IIf(formCriteria.btnActive.CheckState <> 0, True, False)
        CancelFlag = Not ActiveFlag

        CommercialFlag = IIf(formCriteria.btnCommercial.CheckState <> 0, True, False)
        ResidentialFlag = IIf(formCriteria.btnResidential.CheckState <> 0, True, False)

        actionSelectedFlag = IIf(formCriteria.btnUseActionDate.CheckState <> 0, True, False)
        CourtHouseFlag = IIf(formCriteria.btnCourthouse.CheckState <> 0, True, False)
        TrusteeOfficeFlag = IIf(formCriteria.btnTrusteeOffice.CheckState <> 0, True, False)
        HasPoolFlag = IIf(formCriteria.btnPool.CheckState <> 0, True, False)

    End Sub

   
    Function getIncludeFields() As String

        ' Every column is selected, and the queryBuild in both modules uses this for the field
        ' list.
        Return "*"
    End Function

    Function queryTrustees() As String
        Dim trustees As String = formCriteria.fldTrustees.Text

        If trustees <> "" Then
            ' The trustee name is matched exactly, with single quotes doubled.
            Return Replace(qryTrustee, "%trustee%", Replace(trustees, "'", "''"))
        Else : Return ""
        End If
    End Function

    Function queryBldg() As String
        Dim bldg_str As String = formCriteria.fldMinBldg.Text
        ' Commas are stripped so "1,500" becomes 1500.
        bldg_str = Replace(bldg_str, ",", "")

        ' Zero or less, empty or non-numeric text means no size filter. The comparison is strictly
        ' greater than the entered value.
        If IsNumeric(bldg_str) AndAlso CLng(bldg_str) > 0 Then
            Return Replace(qryBldgSqFt, "%bsf%", bldg_str)
        Else : Return ""
        End If
    End Function

    Function queryLot() As String
        Dim lot_str As String = formCriteria.fldMinLot.Text
        ' The rules are the same as in queryBldg, so "12,000" gives LotSquareFeet > 12000. A
        ' fraction is rounded only for the > 0 check, and the typed text itself goes into the SQL.
        ' Text that IsNumeric accepts but that lies beyond the Long range makes CLng throw instead
        ' of returning "".
        lot_str = Replace(lot_str, ",", "")

        If IsNumeric(lot_str) AndAlso CLng(lot_str) > 0 Then
            Return Replace(qryLotSqFt, "%lsf%", lot_str)
        Else : Return ""
        End If
    End Function

    ''' <summary>
    ''' The result comes from one doSqlPart_QryPropTypes call per group (residential, then
    ''' commercial). The flag tracks whether both group boxes were checked.
    ''' </summary>
    Function queryPropTypes(Optional ByVal flagJustLetters As Boolean = False) As String
        Dim flagBothGroupsTakeAll As Boolean = True

        Dim resBoxNames() As String = _
            {"btnSFR", "btnCondo", "btn24Plex", "btnMobile"}

        ' do residential codes 
        Dim resPortion As String
        ' A checked group box forces every code in its group and ignores the individual boxes. An
        ' unchecked one takes only the individually checked boxes.
        If formCriteria.btnResidential.Checked Then
            ' Each letter in "BCDH" pairs by position with resBoxNames, so the two must stay the same
            ' length and order.
            resPortion = doSqlPart_QryPropTypes(flagJustLetters, True, resBoxNames, "BCDH")
        Else
            resPortion = doSqlPart_QryPropTypes(flagJustLetters, False, resBoxNames, "BCDH")
            flagBothGroupsTakeAll = False
        End If

        Dim commBoxNames() As String = _
            {"btnVacant", "btnApartment", "btnIndustrial", "btnAgricultural", "btnOther"}

        ' do commercial codes
        Dim commPortion As String
        If formCriteria.btnCommercial.Checked Then
            commPortion = doSqlPart_QryPropTypes(flagJustLetters, True, commBoxNames, "AEFGI")
        Else
            commPortion = doSqlPart_QryPropTypes(flagJustLetters, False, commBoxNames, "AEFGI")
            flagBothGroupsTakeAll = False
        End If

        ' Letters mode returns the plain concatenation, so residential checked plus only
        ' btnApartment checked gives "BCDHE".
        If flagJustLetters Then
            Return resPortion & commPortion
        End If

        ' With both groups forced, every code is allowed, so no property-type filter is needed.
        If flagBothGroupsTakeAll Then Return ""

        Dim tempStr As String
        ' The two groups' code tests are joined with OR and wrapped in parentheses. If no box at
        ' all is checked, the result is "" and no filter applies.
        tempStr = addQueryArg(resPortion, commPortion, "OR", True)
        Return IIf(Len(tempStr) > 0, "(" & tempStr & ")", "")

    End Function


    ''' <summary>
    ''' Builds an OR list of PCode tests for the checkboxes named in pBoxNames, using the letter at the
    ''' same position in pLetters.
    ''' </summary>
    Private Function doSqlPart_QryPropTypes(ByVal flagJustLetters As Boolean, ByVal flagForceTake As Boolean, _
                                            ByVal pBoxNames As String(), ByVal pLetters As String) As String
        Dim boxName As String = ""
        Dim ptLetter As String = ""

        Dim ctrl As CheckBox
        Dim foundCtrls As Object

        Dim sqlPortion As String = ""
        Dim pcodeClause As String = ""
        For CTR = 0 To pBoxNames.Length - 1
            boxName = pBoxNames(CTR)
            ' Chars throws if pLetters is shorter than pBoxNames.
            ptLetter = pLetters.Chars(CTR)
            ' The search includes nested containers. Element 0 is read directly, so every name in
            ' pBoxNames must exist as a CheckBox on formCriteria.
            foundCtrls = formCriteria.Controls.Find(boxName, True)
            ctrl = foundCtrls(0)
            ' Only CheckState.Checked counts here, unlike setFlags2Values, which also treats
            ' Indeterminate as set.
            If ctrl.CheckState = CheckState.Checked Or flagForceTake Then

                If Not flagJustLetters Then
                    pcodeClause = "([RS].[PCode] = '" & ptLetter & "')"
                    sqlPortion = addQueryArg(sqlPortion, pcodeClause, "OR", True)
                Else
                    ' Letters mode simply appends, so checked boxes B and D yield "BD".
                    sqlPortion = IIf(Len(sqlPortion) > 0, sqlPortion & ptLetter, ptLetter)
                End If

            End If
        Next

        Return sqlPortion
    End Function


    ''' <summary>
    ''' The commercial, residential and vacant-land tests for whichever flags are set are joined
    ''' with OR and wrapped in parentheses. With none set, the result is "".
    ''' </summary>
    Private Function queryResComm() As String
        Dim sqlstr As String
        Dim bothFlag As Boolean = CommercialFlag And ResidentialFlag

        sqlstr = ""

        If CommercialFlag Then sqlstr = qryCommercial
        If ResidentialFlag Then sqlstr = addQueryArg(sqlstr, qryResidential, "OR", True)
        If VacantLandFlag Then
            sqlstr = addQueryArg(sqlstr, qryVacantLand, "OR", True)
        End If

        sqlstr = IIf(sqlstr <> "", "(" & sqlstr & ")", "")

        Return sqlstr
    End Function

    Private Function queryValueFilter() As String
        Dim strMin As String = formCriteria.fldValueMin.Text
        Dim strMax As String = formCriteria.fldValueMax.Text
        Dim qrystr As String

        ' "$250,000" becomes 250000. A period stays the decimal point, so "250000.50" keeps its
        ' cents.
        strMin = Replace(strMin, "$", "")
        strMin = Replace(strMin, ",", "")

        strMax = Replace(strMax, "$", "")
        strMax = Replace(strMax, ",", "")

        ' Both bounds must be numeric after cleanup. If either is blank or non-numeric, no value
        ' filter is applied.
        If Not (IsNumeric(strMin) And IsNumeric(strMax)) Then
            Return ""
        Else
            ' The comparison is on the text, so only exactly "0" and "100000000" skip the filter.
            ' "0.00" with the same maximum still filters.
            If strMin = "0" And strMax = "100000000" Then
                Return ""
            End If
        End If
        ' Both ends are inclusive, so "$50,000" to "$200,000" gives MortgageAmount >= 50000 And <=
        ' 200000.
        Const qryValue As String = "([RS].MortgageAmount >= [%min] And [RS].MortgageAmount <= [%max])"
        qrystr = Replace(qryValue, "[%min]", strMin)
        qrystr = Replace(qrystr, "[%max]", strMax)

        Return qrystr
    End Function

    Private Function querySalesDate() As String
        Dim qrystr As String
        qrystr = qrySalesDate
        qrystr = Replace(qrystr, "[date1]", formatDate(formCriteria.dtSaleFrom.Value))
        qrystr = Replace(qrystr, "[date2]", formatDate(formCriteria.dtSaleTo.Value))
        Return qrystr
    End Function

    ''' <summary>
    ''' This always returns a range; queryBuild decides through actionSelectedFlag whether to use
    ''' it.
    ''' </summary>
    Private Function queryActionDate() As String
        Dim qrystr As String
        qrystr = qryActionDate
        qrystr = Replace(qrystr, "[date1]", formatDate(formCriteria.dtActionFrom.Value))
        qrystr = Replace(qrystr, "[date2]", formatDate(formCriteria.dtActionTo.Value))
        Return qrystr
    End Function

    Private Function queryZipsCities() As String
        Dim zip_str As String
        Dim city_str As String

        zip_str = queryZipCodes()
        city_str = queryCities()

        ' Both lists arrive wrapped in parentheses. Dropping the zip list's closing ")" and the
        ' city list's opening "(" merges them into one group, so "(A OR B)" and "(C)" become "(A
        ' OR B OR C)".
        If zip_str <> "" And city_str <> "" Then
            Return Mid(zip_str, 1, Len(zip_str) - 1) & " OR " & Mid(city_str, 2)
        ElseIf zip_str <> "" Then
            Return zip_str
        ElseIf city_str <> "" Then
            Return city_str
        Else : Return ""
        End If
    End Function

    Private Function queryZipCodes() As String
        Dim tempStr As String = ""
        Dim tempStr2 As String
        Dim selectStr_Zip = "([RS].PropertyZip = '%sZip%')"

        If formCriteria.fldZipCodes.Items.Count < 1 Then
            Return ""
        Else
            ' Only selected items count. The Int16 counter overflows if the list holds more than
            ' 32,767 items.
            For CTR As Int16 = 0 To formCriteria.fldZipCodes.Items.Count - 1
                If formCriteria.fldZipCodes.GetSelected(CTR) Then
                    tempStr2 = Replace(selectStr_Zip, "%sZip%", Replace(CStr(formCriteria.fldZipCodes.Items(CTR)), "'", "''"))
                    tempStr = addQueryArg(tempStr, tempStr2, "OR", True)
                End If
            Next
        End If

        If tempStr <> "" Then Return "(" + tempStr + ")" Else Return tempStr
    End Function

    Private Function queryCities() As String
        Dim tempCity = "([RS].PropertyCity = '%sCity%')"
        Dim CTR As Int16
        Dim tempCities As String = ""
        Dim tempStr As String
        Dim whereClause = ""

        ' With an empty list the loop runs zero times and "" is returned.
        For CTR = 0 To formCriteria.fldCities.Items.Count - 1
            If formCriteria.fldCities.GetSelected(CTR) Then
                tempStr = Replace(tempCity, "%sCity%", Replace(CStr(formCriteria.fldCities.Items(CTR)), "'", "''"))
                tempCities = addQueryArg(tempCities, tempStr, "OR", True)
            End If
        Next

        If tempCities <> "" Then
            Return "(" + tempCities + ")"
        Else : Return whereClause
        End If
    End Function

    Private Function queryCounties() As String
        Dim qryStr As String
        Dim noCountyStr As String = ""
        Const oneCounty_qryPortion As String = "([RS].County = '%SCounty%')"
        Dim countyStr As String
        ' A single county is taken from the control's text and matched exactly.
        countyStr = formCriteria.fldCounties.Text
        If countyStr <> "" Then
            qryStr = Replace(oneCounty_qryPortion, "%SCounty%", Replace(countyStr, "'", "''"))
        Else
            qryStr = noCountyStr
        End If

        Return qryStr
    End Function

    Function queryReports() As String
        Const reportQry As String = "[RS].reportDate = #SUB#"
        Dim tempStr As String = ""
        Dim tempStr2 As String = ""
        Dim tempstr3 As String
        Dim reportDateStr As String = ""
        Dim strSUB As String = ""

        ' An index of -1 means nothing is selected, so no report-date filter applies.
        If formCriteria.fldReports.SelectedIndex = -1 Then Return ""

        reportDateStr = formCriteria.fldReports.Items(formCriteria.fldReports.SelectedIndex)

        ' "<All Dates>" also means no filter. Any other item text is placed between # marks as a
        ' date literal.
        If reportDateStr <> "" And reportDateStr <> "<All Dates>" Then
            tempStr = Replace(reportQry, "SUB", reportDateStr)
        End If

        If tempStr <> "" Then tempStr2 = tempStr

        ' Any non-empty fragment is longer than four characters, so it is always wrapped in
        ' parentheses. An empty one leaves strSUB as "".
        If Len(tempStr2) > Len(" OR ") Then strSUB = "(" & tempStr2 & ")"

        Return strSUB
    End Function

    Private Function queryEquityPercent() As String
        Dim strEP As String = formCriteria.fldEquityPercent.Text

        ' Blank, non-numeric or zero input means no filter. Otherwise the text goes in as typed,
        ' so "25" gives EquityPercent >= 25.
        If IsNumeric(strEP) Then
            If CDbl(strEP) <> 0 Then
                Return Replace(qryEquityPercent, "%ep%", strEP)
            End If
        End If

        Return ""
    End Function

    ' for debugging purposes
    Public Sub SaveQueryForDebugging(ByVal queryStr As String)
        ' The file name is appended directly, so GetAppDataDir's result needs a trailing
        ' separator. Each call replaces the previous file, keeping only the latest query.
        Dim pf As String = GetAppDataDir() & "LastQueryRan.txt"

        If My.Computer.FileSystem.FileExists(pf) Then
            My.Computer.FileSystem.DeleteFile(pf)
        End If

        My.Computer.FileSystem.WriteAllText(pf, queryStr, False)
    End Sub

End Module
