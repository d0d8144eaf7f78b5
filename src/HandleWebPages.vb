Imports System.IO

Module HandleWebPages

    Public Function LoadGoogleMap(ByVal longitude As Double, _
                                  ByVal latitude As Double) As String
        'creates a web page with stuff from index.htm and then puts it in the temp folder
        Dim zSourceFile As String
        Dim zDestinFile As String
        Dim zLine As String

        zSourceFile = myFiles.getTempFolderPath & "MapOutline.htm"
        zDestinFile = myFiles.getTempFolderPath & "MapIndex.htm"

        My.Computer.FileSystem.CopyFile(myFiles.getHTMLPath("MapIndex.html"), _
                                        zSourceFile, _
                                        True)
        'Load the picture (converted from a resource object to the image file.
        LoadMapPictures()


        Using sr As New StreamReader(zSourceFile),
              sw As New StreamWriter(zDestinFile)
            Do Until sr.EndOfStream
                zLine = sr.ReadLine
                If InStr(zLine, "< %GeoPoints% >") > 0 Then 'add geopoint(s) into the code
                    zLine = Replace(zLine, "< %GeoPoints% >", getMapLocationText(longitude, latitude))
                ElseIf InStr(zLine, "< %MapView% >") > 0 Then 'The view of the map should SATELLITE, HYBRID, or ROADMAP
                    zLine = Replace(zLine, "< %MapView% >", GetMapViewConstant)
                End If
                sw.WriteLine(zLine)
            Loop
        End Using

        ' RETURN THE FILE IN THE TEMP FOLDER
        Return zDestinFile
    End Function
    Public Function getMapLocationText(ByVal longitude As Double, _
                                       ByVal latitude As Double) As String
        Dim z As String

        'put this location pointer in the map page
        z = "%lat,%long"
        ' The map script reads the numbers with a decimal point, whatever the user's culture.
        z = Replace(Replace(z, "%long", longitude.ToString(Globalization.CultureInfo.InvariantCulture)), "%lat", latitude.ToString(Globalization.CultureInfo.InvariantCulture))
        Return z

    End Function

    Public Function GetMapViewConstant() As String
        Dim z As String
        z = My.Settings.prefMapView
        If z = "Satellite" Then
            Return "SATELLITE"
        ElseIf z = "Hybrid" Then
            Return "HYBRID"
        ElseIf z = "Regular" Then
            Return "ROADMAP"
        Else
            Return "ROADMAP"
        End If

    End Function


    Public Sub LoadMapPictures()
        ' Saves resource images to disk, so the index.htm page can find them in case they are changed
        ' or not originally there.
        Dim zPath As String
        Dim aFile As Bitmap

        ' Bitmap.Save hands the path to GDI+ as written; under Mono that skips MONO_IOMAP, so the
        ' folder separators are made the platform's own.
        zPath = myFiles.getTempFolderPath.Replace("\", IO.Path.DirectorySeparatorChar)

        'The "marker" for the geo point on the map.
        aFile = My.Resources.house_map_marker
        aFile.Save(zPath & "house_map_marker.png", _
                   System.Drawing.Imaging.ImageFormat.Png)
        aFile.Dispose()
    End Sub

    Public Sub LoadForeclosureReport()
        'controller procedure
        'get the array of selected columns
        'get the html table with the selected fields
        'make the web page TO THE TEMP FOLDER
        '   build the webpage with the headers and insert the list of foreclosures as a table.

        Dim zHTMLTable As String
        Dim zSelectedFields() As String
        Dim zIndexFile As String

        'Read the settings variable.
        zSelectedFields = Split(My.Settings.ReportSelectedFields, "|")

        'Get table with all the properties inside of it.
        zHTMLTable = ModMyWebPage.MakeTable(zSelectedFields, True)

        'Make web page with table inside
        LoadWebPages(zHTMLTable, zSelectedFields)

        'Load the picture (converted from a resource object to the image file.
        LoadWebPictures()

        ' The name LoadWebPages writes.
        zIndexFile = myFiles.getTempFolderPath & "index.htm"

        myFiles.OpenDocument(zIndexFile)

    End Sub
    Public Sub LoadWebPages(ByVal htmlTable As String, ByRef zFields() As String)
        ' creates a web page with stuff from index.htm and then puts it in the temp folder
        Dim zSourceFile As String
        Dim zDestinFile As String
        Dim zLine As String
        Dim zHeaderPixelSize As Integer
        Dim zNumRows As Integer
        Dim zWrapSize As Integer

        zSourceFile = myFiles.getTempFolderPath & "indexOutline.htm"
        zDestinFile = myFiles.getTempFolderPath & "index.htm"

        My.Computer.FileSystem.CopyFile(myFiles.getHTMLPath("index.htm"), zSourceFile, True)

        'calculate the size of the header table.
        zNumRows = ModMyWebPage.CalcNumRows(zFields.Length)
        zHeaderPixelSize = ModMyWebPage.calcNumPixels(zNumRows)
        'calculate the table header/data wrap fix size.  
        'the size of 1 filled table cell - plus buffer.
        zWrapSize = zHeaderPixelSize - 14

        Using sr As New StreamReader(zSourceFile),
              sw As New StreamWriter(zDestinFile)
            Do Until sr.EndOfStream
                zLine = sr.ReadLine
                If InStr(zLine, "<%userTitle%>") > 0 Then 'REMOVE TITLE IF DEFAULT OR REPLACE WITH NEW USER CREATED TITLE
                    Dim zTitle As String = My.Forms.ReportSetup.gUserReportTitle
                    zLine = Replace(zLine, "<%userTitle%>", IIf(zTitle <> ReportSetup.cDefaultReport, zTitle, ""))
                End If
                If InStr(zLine, "<%numRecords%>") > 0 Then 'PUT NUMBER OF RECORDS
                    ModMyWebPage.OpenMyData()
                    zLine = Replace(zLine, "<%numRecords%>", ModMyWebPage.gTotalRecs)
                ElseIf InStr(zLine, "<%weekEnding%>") > 0 Then 'PUT TODAY'S DATE
                    zLine = Replace(zLine, "<%weekEnding%>", Format(Now, "MM/dd/yyyy"))
                ElseIf InStr(zLine, "<%Header%>") > 0 Then 'PUT HTML TABLE OF COLUMNS
                    zLine = Replace(zLine, "<%Header%>", htmlTable)
                ElseIf InStr(zLine, "<%HeaderSize%>") > 0 Then
                    'Calculate width of the table
                    'PUT IN CALCULATED PIXEL SIZE
                    zLine = Replace(zLine, "<%HeaderSize%>", zHeaderPixelSize & "px")
                ElseIf InStr(zLine, "<%HeaderWrapSize%>") > 0 Then
                    zLine = Replace(zLine, "<%HeaderWrapSize%>", zWrapSize & "px")
                ElseIf InStr(zLine, "<%DataTables%>") > 0 Then
                    ModMyWebPage.MakeDataTables(zFields, sw)
                    Continue Do
                End If
                sw.WriteLine(zLine)
            Loop
        End Using

    End Sub
    Public Sub LoadWebPictures()
        ' save embedded images (Sorting Arrows and Report Logo) to the harddisk
        Dim zPath As String
        Dim aFile As Bitmap
        zPath = myFiles.getTempFolderPath.Replace("\", IO.Path.DirectorySeparatorChar)

        'report logo
        aFile = My.Resources.web_reportlogo
        aFile.Save(zPath & "reportLogo.gif", _
                   System.Drawing.Imaging.ImageFormat.Gif)

        'White background picture
        aFile = My.Resources.web_whitebg
        aFile.Save(zPath & "whitebg.gif", _
                   System.Drawing.Imaging.ImageFormat.Gif)
    End Sub



End Module
