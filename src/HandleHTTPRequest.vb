' Geocodes property addresses through the Google geocoding XML service and saves the coordinates
' in the input table. GetGeocodingInfo checks a row, and when its latitude or longitude is zero it
' calls GetGeoCodingXMLResponse_Google, which fetches the reply via CallGETHTTPResponse and reads
' lat and lng from it. A successful lookup is written back with an UPDATE run on a fresh
' connection. The three module fields hold the login used when a request asks for explicit
' credentials.
Imports System.Net
Imports System.IO


Module HandleHTTPRequest
    ''' <summary>
    ''' Shared login for CallGETHTTPResponse; set these before any call with flagUseLoginInfo True.
    ''' </summary>
    Public myDomain As String
    Public myUser As String
    Public myPass As String


    Function CallGETHTTPResponse(ByVal myURL As String, ByVal flagUseLoginInfo As Boolean) As String

        ' *****************************************************************************************************
        ' Use this function to initiate a http response by specifying a URL for it to call.
        ' Authentication handled here. Make sure MyDomain, myUser, and MyPass variables set. 
        ' *****************************************************************************************************

        Dim mystream As IO.Stream
        Dim reader As IO.StreamReader
        Dim MyWebRequest As WebRequest = WebRequest.Create(myURL)
        Dim myWebResponse As HttpWebResponse
        Dim curResponse As String, sStatus As String

        If flagUseLoginInfo Then
            Dim curCredential As New System.Net.NetworkCredential()
            curCredential.Domain = myDomain
            curCredential.UserName = myUser
            curCredential.Password = myPass
            MyWebRequest.Credentials = curCredential
        Else
            ' Otherwise the request uses the current user's default credentials.
            MyWebRequest.Credentials = CredentialCache.DefaultCredentials
        End If

        ' GetResponse throws on failed connections and HTTP error statuses, so those reach the
        ' caller as exceptions, not as the ERROR:: string.
        myWebResponse = MyWebRequest.GetResponse()

        sStatus = myWebResponse.StatusDescription

        If sStatus <> "OK" Then 'if all went well
            Return "ERROR::" & sStatus
        End If
        mystream = myWebResponse.GetResponseStream()
        reader = New StreamReader(mystream)

        curResponse = reader.ReadToEnd()
        reader.Close()
        mystream.Close()
        myWebResponse.Close()

        Return curResponse
    End Function


    
    Function GetGeoCodingXMLResponse_Google(ByVal zaddress As String, ByVal zcity As String, ByVal zstate As String, ByVal zzip As String, _
                                            ByRef longitude As Double, ByRef latitude As Double) As Boolean

        ' *************************************************************************************************************************
        '   Returns true if google returns at least 1 found location from our search criteria.
        ' *************************************************************************************************************************

        zaddress = UCase(zaddress)
        zaddress = zaddress.Replace("#", "") 'helps the geocoder

        ' Joins the non-empty parts with bare commas and turns spaces into plus signs: address "1
        ' Main St", city "Springfield", state "IL" and an empty zip give
        ' "1+MAIN+ST,Springfield,IL", and the empty zip adds no trailing comma.
        Dim addressEncoded As String = addQueryArg(addQueryArg(addQueryArg(zaddress, zcity, ",", False), zstate, ",", False), zzip, ",", False).Replace(" ", "+")

        Dim currQuery As String = "http://maps.googleapis.com/maps/api/geocode/xml?address=" & addressEncoded & "&sensor=false"
        Dim myResponse As String
        Dim latStr, lonStr As String
        Dim latLonOnly As String

        Try
            myResponse = CallGETHTTPResponse(currQuery, False)
            ' Any other status, or any exception from the request, gives False.
            If InStr(myResponse, "<status>OK") > 0 Then 'OK means call went through
                ' lat and lng are looked up only within the part taken between the geometry and
                ' location markers, not in the whole reply.
                latLonOnly = myFuncs.extractInfo(myResponse, "<geometry>", "</location>", 1, False)
                latStr = myFuncs.extractInfo(latLonOnly, "<lat>", "</lat>", 1, False).Trim
                lonStr = myFuncs.extractInfo(latLonOnly, "<lng>", "</lng>", 1, False).Trim

                ' Val reads the geocoder's decimal point whatever the user's culture.
                If IsNumeric(lonStr) Then longitude = Val(lonStr)
                ' Non-numeric text leaves the matching ByRef argument unchanged.
                If IsNumeric(latStr) Then latitude = Val(latStr)
                ' True when either coordinate is positive, so lat 40.7 with lng -74.0 gives True
                ' through latitude.
                Return longitude > 0 Or latitude > 0

            Else
                Return False
            End If

        Catch ex As Exception

            Return False
        End Try

    End Function
    Sub GetGeocodingInfo(ByRef currRow As DataRow, ByRef longitude As Double, ByRef latitude As Double)

        ' nz gives "0" for DBNull, so a missing coordinate counts as zero and triggers a lookup.
        latitude = HelpDB.nz(currRow("Latitude"), 0)
        longitude = HelpDB.nz(currRow("Longitude"), 0)
        If latitude = 0 Or longitude = 0 Then
            Dim fileNumber As String = HelpDB.nz(currRow("FileNumber"))
            Dim propertyAddress As String = HelpDB.nz(currRow("PropertyAddress"))
            Dim propertyCity As String = HelpDB.nz(currRow("PropertyCity"))
            Dim propertyState As String = HelpDB.nz(currRow("PropertyState"))
            Dim propertyZip As String = HelpDB.nz(currRow("PropertyZip"))
            Dim propertyCounty As String = HelpDB.nz(currRow("County"))


            If GetGeoCodingXMLResponse_Google(propertyAddress, propertyCity, propertyState, propertyZip, _
                                   longitude, latitude) Then
                ' Invariant formatting keeps a decimal point in the SQL, quotes in county and file
                ' number are doubled, and the row is matched on both columns.
                HelpDB.doQueryCmdMakeConnection("Update [InputTable] Set [Latitude] = " & latitude.ToString(Globalization.CultureInfo.InvariantCulture) & ", [Longitude] = " & longitude.ToString(Globalization.CultureInfo.InvariantCulture) & " Where [County] = '" & Replace(propertyCounty, "'", "''") & "' And [FileNumber] = '" & Replace(fileNumber, "'", "''") & "';")

            End If
        End If


    End Sub
End Module
