''' <summary>
''' Puts records into InputTable the way a user does: a CSV whose header names are InputTable's
''' columns, encoded into an .ion file by modEncrypt.ShiftFile and imported by mydb.importAllCSVs.
''' </summary>
Module Records

    ''' <summary>Each record's values, before the "Column=value" pairs given for it.</summary>
    Function RecordDefaults() As Dictionary(Of String, String)
        Return New Dictionary(Of String, String) From {
            {"County", "MARICOPA"}, {"FileNumber", ""}, {"Status", "ACTIVE"},
            {"ReportDate", Format(Date.Today.AddDays(-3), "MM/dd/yyyy")}, {"FileDate", ""},
            {"SaleDate", Format(Date.Today.AddDays(30), "MM/dd/yyyy")}, {"SaleTime", ""}, {"ActionDate", ""},
            {"CancelDate", ""}, {"DeedDate", ""}, {"MortgageDate", ""}, {"FhaVa", ""},
            {"PType", "R"}, {"PCode", "B"}, {"SalePlace", "CH"}, {"DeedFileNumber", ""},
            {"MortgageFileNumber", ""}, {"CancelFileNumber", ""}, {"MortgageAmount", "100000"},
            {"AssessorFCV", "150000"}, {"DeedSalePrice", ""}, {"CompValue", ""}, {"EstEquity", ""},
            {"Parcel", ""}, {"PropertyAddress", ""}, {"PropertyCity", "MESA"},
            {"PropertyZip", "85201"}, {"Subdivision", ""}, {"TrustorLast", ""},
            {"CurrentOwnerLast", ""}, {"Beneficiary", ""}, {"Trustee", ""}}
    End Function

    ''' <summary>
    ''' Imports one record per array of "Column=value" pairs, e.g.
    ''' ImportRecords({"FileNumber=14-1", "PropertyCity=TEMPE"}).
    ''' </summary>
    Sub ImportRecords(ByVal ParamArray records As String()())
        Dim columns As List(Of String) = RecordDefaults().Keys.ToList()
        Dim lines As New List(Of String) From {String.Join(",", columns)}
        For Each record In records
            Dim values = RecordDefaults()
            For Each pair In record
                values(pair.Split("="c)(0)) = pair.Substring(pair.IndexOf("="c) + 1)
            Next
            lines.Add(String.Join(",", columns.Select(Function(c) """" & values(c) & """")))
        Next
        Dim csv As String = Path.GetTempFileName()
        Dim ion As String = Path.Combine(Path.GetTempPath(), "records" & Now.Ticks & ".ion")
        File.WriteAllLines(csv, lines)
        modEncrypt.ShiftFile(csv, ion, "")
        mydb.importAllCSVs({ion})
        Forms.MeterDialogBox.Close()
        File.Delete(csv)
        File.Delete(ion)
    End Sub

End Module
