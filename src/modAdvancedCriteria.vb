''' <summary>
''' Builds the SQL SELECT for the advanced search form. Each filled text field becomes a
''' parenthesized test, and each test is passed to addQueryArg with AND. A helper returns an empty
''' string when its field is blank, and queryBuild skips empty results, so only filled fields
''' constrain the query. Single quotes in user text are doubled before insertion, so O'Brien becomes
''' 'O''Brien'. The [RS] placeholder is swapped for mydb.tableName at the end, and "CANCEL" is
''' returned instead of SQL when no field produced a test.
''' </summary>
Module modAdvancedCriteria
    Function queryBuild() As String
        Const qryPortionBase As String = "SELECT includeFields FROM [RS]"

        Dim includePt As String
        Dim fileNumptn As String
        Dim bookmapptn As String
        Dim TrustorPtn As String
        Dim OwnerPtn As String
        Dim PropAddressPtn As String
        Dim subdivisionPtn As String
        Dim beneficiaryPtn As String

        Dim whereclause As String = ""

        ' getIncludeFields in modCriteria returns "*", so the base becomes "SELECT * FROM [RS]".
        includePt = getIncludeFields()
        Dim qrystr As String = Replace(qryPortionBase, "includeFields", includePt)

        fileNumptn = queryFileNum()
        ' queryBookMap can beep and move focus on the form while the query is being built, even
        ' when it returns no test.
        bookmapptn = queryBookMap()
        subdivisionPtn = querySubdivision()
        TrustorPtn = queryTrustor()
        OwnerPtn = queryOwner()
        PropAddressPtn = queryPropAddress()
        beneficiaryPtn = queryBeneficiary()

        ' flag critera
        If fileNumptn <> "" Then whereclause = addQueryArg(whereclause, fileNumptn, "AND", True)
        If bookmapptn <> "" Then whereclause = addQueryArg(whereclause, bookmapptn, "AND", True)
        If subdivisionPtn <> "" Then whereclause = addQueryArg(whereclause, subdivisionPtn, "AND", True)
        If TrustorPtn <> "" Then whereclause = addQueryArg(whereclause, TrustorPtn, "AND", True)
        If OwnerPtn <> "" Then whereclause = addQueryArg(whereclause, OwnerPtn, "AND", True)
        If PropAddressPtn <> "" Then whereclause = addQueryArg(whereclause, PropAddressPtn, "AND", True)
        If beneficiaryPtn <> "" Then whereclause = addQueryArg(whereclause, beneficiaryPtn, "AND", True)

        ' "CANCEL" is a marker the caller has to check for; it is not SQL.
        If whereclause = "" Then Return "CANCEL"

        whereclause = IIf(whereclause <> "", " WHERE " & whereclause, "")

        Return Replace(qrystr & whereclause, "[RS]", mydb.tableName)
    End Function

    Private Function queryFileNum() As String
        Dim FileNum As String = AdvancedSearch.fldFileNum.Text

        If FileNum <> "" Then
            ' This is an exact match on the whole file number, while the other fields match by
            ' prefix.
            Return "(inputTable.FileNumber = '" & Replace(FileNum, "'", "''") & "')"
        Else
            Return ""
        End If
    End Function

    Private Function queryBookMap() As String
        Dim book_str As String = AdvancedSearch.fldBook.Text
        Dim map_str As String = AdvancedSearch.fldMap.Text

        ' Book and map must both be filled. They are joined with no separator and used as a Parcel
        ' prefix, so book "123" and map "45" give [Parcel] Like '12345%'.
        If Not (book_str = "" Or map_str = "") Then
            Dim BookMapStr As String = book_str & map_str

            Return "([Parcel] Like '" & Replace(BookMapStr, "'", "''") & "%')"
        Else
            ' With only one filled, the beep and focus point the user at the missing one, and the
            ' book/map test is left out of this query.
            If book_str <> "" Then
                Beep()
                AdvancedSearch.fldMap.Focus()
            ElseIf map_str <> "" Then
                Beep()
                AdvancedSearch.fldBook.Focus()
            End If


            Return ""
        End If

    End Function

    Private Function querySubdivision() As String
        Dim subdivision_str As String = AdvancedSearch.fldSubdivisions.Text

        If subdivision_str <> "" Then
            ' The trailing % makes this a prefix match, so "Oak" matches "Oak Hills" and
            ' "Oakwood".
            Return "([Subdivision] Like '" & Replace(subdivision_str, "'", "''") & "%')"
        Else : Return ""
        End If
    End Function

    Private Function queryTrustor() As String
        Dim trustor_str As String = AdvancedSearch.fldTrustorLast.Text

        If trustor_str <> "" Then
            Return "([TrustorLast] Like '" & Replace(trustor_str, "'", "''") & "%')"
        Else : Return ""
        End If
    End Function

    Private Function queryOwner() As String
        Dim owner_str As String = AdvancedSearch.fldOwnerLast.Text

        If owner_str <> "" Then
            Return "([CurrentOwnerLast] Like '" & Replace(owner_str, "'", "''") & "%')"
        Else : Return ""
        End If
    End Function

    Private Function queryBeneficiary() As String
        Dim bene_str As String = AdvancedSearch.fldBeneficiary.Text

        If bene_str <> "" Then
            Return "([Beneficiary] Like '" & Replace(bene_str, "'", "''") & "%')"
        Else : Return ""
        End If
    End Function

    Private Function queryPropAddress() As String
        Dim address_str As String = AdvancedSearch.fldPropAddress.Text

        If address_str <> "" Then
            Return "([PropertyAddress] Like '" & Replace(address_str, "'", "''") & "%')"
        Else : Return ""
        End If
    End Function

End Module
