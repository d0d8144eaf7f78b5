''' <summary>
''' Builds a SQL select that returns name and address columns under the fixed aliases FirstName,
''' LastName, Address, City and State, plus a Zip column. buildMailingQuery gets the column list
''' from getFields, which picks trustor or current-owner names and property or mailing addresses. It
''' then either wraps that list in a query on InputTable limited to active MailTo rows, or puts it
''' in place of the "*" in the global criteria query.
''' </summary>
Module BuildMailingQuery
    Public Function buildMailingQuery(ByVal trustorFlag As Boolean, ByVal MailToFlag As Boolean, ByVal PropFlag As Boolean)
        Dim strFields As String
        Dim strReturn As String

        strFields = getFields(trustorFlag, PropFlag)

        If MailToFlag = True Then           ' If pressed from primary filter checkbox
            strReturn = "Select " & strFields & " From [InputTable] Where [MailTo] = True And [Status] = 'Active';"
        Else
            ' This branch depends on gQryStrCriteria already holding a select whose column list is
            ' "*".
            strReturn = mydb.gQryStrCriteria.Replace("*", strFields)        ' The global gQryStrCriteria will
                                                                            ' not contain the Mailto constraint
        End If

        Return strReturn
    End Function

    Private Function getFields(ByVal trustorFlag As Boolean, ByVal propFlag As Boolean)
        Dim strReturn As String = ""

        If trustorFlag = True Then
            strReturn += getTrustorStr()
        Else
            strReturn += getOwnerStr()
        End If

        ' The separator joins both groups into one column list, e.g. "[TrustorFirst] as FirstName,
        ' [TrustorLast] as LastName, [PropertyAddress] as Address, ...".
        strReturn += ", "

        If propFlag = True Then
            strReturn += getPropertyAddress()
        Else
            strReturn += getMailingAddress()
        End If

        Return strReturn
    End Function

    Private Function getTrustorStr() As String
        Return "[TrustorFirst] as FirstName, [TrustorLast] as LastName"
    End Function


    Private Function getOwnerStr() As String
        Return "[CurrentOwnerFirst] as FirstName, [CurrentOwnerLast] as LastName"
    End Function

    ''' <summary>
    ''' Zip gets "-" and the plus-4 only when that is non-empty: "12345" with "6789" gives
    ''' "12345-6789", and with '' gives "12345".
    ''' </summary>
    Private Function getMailingAddress() As String
        Return "[MailingAddress] as Address, [MailingCity] as City, [MailingState] as State, " _
            & "[MailingZip] & Iif([MailingPlus4] <> '', '-' & [MailingPlus4], '') as Zip"
    End Function

    Private Function getPropertyAddress() As String
        Return "[PropertyAddress] as Address, [PropertyCity] as City, [PropertyState] as State, " _
            & "[PropertyZip] & Iif([PropertyPlus4] <> '', '-' & [PropertyPlus4], '') as Zip"
    End Function

End Module
