Module BuildCustomCSV
    ''' <summary>
    ''' Every "*" in myQry is replaced by the field list, not just the one after Select, so the
    ''' query must hold no other "*".
    ''' </summary>
    Public Function MakeCustomQuery(ByVal myQry As String) As String
        Dim qryPart, strCombined, field As String
        ' An empty setting still splits into one empty name, which becomes "[]".
        Dim reportFields() As String = Split(My.Settings.ReportSelectedFields, "|")

        ' 5/01/2016 - reportFields will have all of the field names in it, one at a time to go
        ' through, validate and build a comma delimited set of fields to return.
        Dim strWorking As String = ""
        For Each field In reportFields
            qryPart = getCombinedField_QryPart(field)
            ' Names not matched below are used as plain columns, bracketed so names with spaces
            ' still work. IIf evaluates both branches, which is harmless here because both are
            ' plain strings.
            strCombined = IIf(qryPart <> "", qryPart, "[" & field & "]")

            strWorking = HelpDB.addQueryArg(strWorking, strCombined, ",", True)
        Next

        Return myQry.Replace("*", strWorking)
    End Function

    ''' <summary>
    ''' Returns "" for any name not listed, which the caller takes to mean a plain column. Each
    ''' alias equals its case label, so the report column keeps the chosen name.
    ''' </summary>
    Private Function getCombinedField_QryPart(ByVal combinedField As String) As String
        Dim strReturn As String = ""

        '*************************************************************************************
        'When adding a new combined field from the personal information panel (formcriteria)
        'then you MUST add it here or it will NOT show up in the combined dataset needed by
        ' The report. Keep in mind as you do this, Whatever you add, will also have to be
        ' added into the sql2005.txt file within the application data folder for the program.
        '************************************************************************************

        Select Case combinedField
            Case "FullMailingAddress"
                ' Chr(13) splits the cell into two lines, e.g. "12 Oak St" then "Reno, NV
                ' 89501-1234". The doubled quotes in this string become ", " and " " in the SQL.
                strReturn = "[MailingAddress] & Chr(13) & [MailingCity] & "", "" & [MailingState] & "" "" & [MailingZip] & " & _
                  """-"" & [MailingPlus4] as FullMailingAddress"

            Case "FullPropertyAddress"
                strReturn = "[PropertyAddress] & Chr(13) & [PropertyCity] & "", "" & [PropertyState] & "" "" & [PropertyZip] & " & _
                    """-"" & [PropertyPlus4] as FullPropertyAddress"

            Case "FullTrusteeAddress"
                ' Trustee and beneficiary addresses have no Plus4 part.
                strReturn = "[TrusteeAddress] & Chr(13) & [TrusteeCity] & "", "" & [TrusteeState] & "" "" & [TrusteeZip] as FullTrusteeAddress"

            Case "FullBeneficiaryAddress"
                strReturn = "[BeneficiaryAddress] & Chr(13) & [BeneficiaryCity] & "", "" & [BeneficiaryState] & "" "" & " & _
                            "[BeneficiaryZip] as FullBeneficiaryAddress"

            Case "MailingAddress2"      'Only City, State and Zip
                strReturn = "[MailingCity] & "", "" & [MailingState] & "" "" & [MailingZip] as MailingAddress2"

            Case "PropertyAddress2"     'Only City, State and Zip
                strReturn = "[PropertyCity] & "", "" & [PropertyState] & "" "" & [PropertyZip] as PropertyAddress2"

            Case "TrusteeAddress2"      'Only City, State and Zip
                strReturn = "[TrusteeCity] & "", "" & [TrusteeState] & "" "" & [TrusteeZip] as TrusteeAddress2"

            Case "BeneficiaryAddress2"      'Only City, State and Zip
                strReturn = "[BeneficiaryCity] & "", "" & [BeneficiaryState] & "" "" & [BeneficiaryZip] as BeneficiaryAddress2"

            Case "CurrentOwner"
                ' Trim drops the joining space when one part is empty, e.g. "" & " " & "Smith"
                ' gives "Smith".
                strReturn = "Trim([CurrentOwnerFirst] & "" "" & [CurrentOwnerLast]) as CurrentOwner"

            Case "Trustor"
                strReturn = "Trim([TrustorFirst] & "" "" & [TrustorLast]) as Trustor"

        End Select

        Return strReturn
    End Function

End Module
