Imports JRO
''' <summary>
''' Compacts the database into a temporary copy on a worker thread, then copies it over the original
''' only when the compact was neither cancelled nor failed.
''' </summary>
Public Module CompactAndRepairDB

    '------------- 5/14/2008
    'Resources:
    'http://support.microsoft.com/kb/244371
    'JET.dll is compacted using ESENTUTL.exe and Repair using ESENTUTIL.exe.
    'On Windows 2000-based computer, these tools are included with the Microsoft Windows 2000 Support Tools. Install these tools
    'by double-clicking \SUPPTOOLS.MSI on the Windows 2000 CD-ROM or, with Windows 2000 SP1 or later, by downloading the 
    'SP1 Tools.

    'MSysCompacts and MSysRepairs table
    'Each time the Compact utility is run, the MSysCompacts table is updated. In a similar fashion, MSysRepairs is updated
    'each time the Repair utility is run. Using these tables, the utilities can detect whether the database has been modified
    'since the last compact or repair. If not, the utility just exits without performing any work.
    '----------------

    Private connStr As String
    Private destStr As String
    Private tempPath As String
    Private myPath As String
    Private flagCompacting As Boolean
    Private flagCompactFailed As Boolean
    Private estSize As Double

    Public Sub CompactMyDB(Optional ByVal flagQuitting As Boolean = False)
        Dim oldSize As Double
        Dim compactThread As System.Threading.Thread
        Dim WasOpen As Boolean
        If Not myOleDBConnection Is Nothing Then
            ' Remember whether the connection was open so it can be reopened at the end; it is
            ' closed first because Jet cannot compact a file that is held open.
            WasOpen = Not (myOleDBConnection.State = ConnectionState.Closed)
        End If
        CloseOleDBConnection()
        MeterDialogBox.InitMyBox("Compacting & Repairing DB..", "", "Compacting your Foreclosure Update Pro Database..", 10)
        MeterDialogBox.MyLoad(True)
        myPath = myFiles.GetAppDataDir & "UI.Foreclosures.mdb"
        If Not My.Computer.FileSystem.FileExists(myPath) Then
            MsgBox("No database is present to compact.")
            MeterDialogBox.Close()
        Else
            ' Sizes are in KB, e.g. 5,242,880 bytes gives 5120. The meter's maximum is the old
            ' size because the compacted copy grows toward it.
            oldSize = My.Computer.FileSystem.GetFileInfo(myPath).Length / 1024
            estSize = oldSize
            MeterDialogBox.SetMeterMax(CInt(oldSize))
            ' This also sets tempPath, so it must run before destStr is built and before the
            ' worker thread starts.
            CleanupTempFiles()
            connStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""" & myPath & """;" & "Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            ' Engine Type 5 writes the copy in Jet 4.x format.
            destStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""" & tempPath & """;" & "Jet OLEDB:Engine Type=5;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            flagCompactFailed = False
            compactThread = New System.Threading.Thread(AddressOf ActuallyCompactDB)
            ' Set before the thread starts, so DoMeter cannot miss a compact that ends at once.
            flagCompacting = True
            compactThread.Start()
            ' Pumps messages on this thread until the compact ends, fails or the meter dialog is
            ' hidden, then waits for the thread, so the copy below reads a finished file.
            DoMeter()
            compactThread.Join()
            MeterDialogBox.SetMeter(MeterDialogBox.myMaxMeter, "", "")
            If flagCancelled Or flagCompactFailed Then
                MeterDialogBox.CallMeterFinished("Compact " & IIf(flagCancelled, "Cancelled", "Failed") & ". Original DB will be left intact. Press 'Ok' to continue.")
            Else
                Try
                    If My.Computer.FileSystem.FileExists(tempPath) Then
                        ' If no temp file was produced, the original stays as it is and the new
                        ' size equals the old one.
                        My.Computer.FileSystem.CopyFile(tempPath, myPath, True)
                    End If
                    Dim newsize As Double = My.Computer.FileSystem.GetFileInfo(myPath).Length / 1024
                    If Not flagQuitting Then
                        MeterDialogBox.CallMeterFinished("Finished Compacting DB!" & vbCrLf & "Size of DB before Compacting: " & oldSize & "K" & vbCrLf & "Current DB Size is now: " & newsize & "K" & vbCrLf & vbCrLf & "Press 'OK' to continue.")
                    Else
                        MeterDialogBox.Close()
                    End If
                Catch ex As Exception
                    MsgBox("Unable to compact & repair database! (CompactMyDB)" & vbCrLf & ex.Message)
                End Try
            End If
        End If

        'must always remove temp file here in case one of the above loops got aborted somehow (formClosing event, etc).
        Try
            If My.Computer.FileSystem.FileExists(tempPath) Then
                My.Computer.FileSystem.DeleteFile(tempPath)
            End If
        Catch ex As Exception

        End Try

        ' Only reopened when it was open on entry.
        If WasOpen Then InitOleDBConnection()
    End Sub

    ''' <summary>
    ''' The Catch sets flagCompactFailed before the Finally clears flagCompacting, so DoMeter
    ''' already sees the failure when it stops on flagCompacting.
    ''' </summary>
    Private Sub ActuallyCompactDB()
        Dim engine As JetEngine
        Try
            flagCompacting = True
            engine = New JRO.JetEngineClass
            engine.CompactDatabase(connStr, destStr)
        Catch ex As Exception
            MsgBox("Unable to compact & repair database! (ActuallyCompactDB)" & vbCrLf & ex.Message)
            flagCompactFailed = True
        Finally
            flagCompacting = False
            engine = Nothing
        End Try
    End Sub

    Private Sub DoMeter()

        Dim fsize As Double = 0
        ' First wait for the temp file to appear or the compact to end, returning early on
        ' failure.
        Do : My.Application.DoEvents()
            If flagCompactFailed Then Return
        Loop Until My.Computer.FileSystem.FileExists(tempPath) Or flagCompacting = False
        'watch progress of UI.ForCompacting File and update the meter whenever something has changed.
        Do
            My.Application.DoEvents()
            ' Polls the temp file size until the dialog is hidden, the compact ends or the copy
            ' reaches the original size.
            If Not MeterDialogBox.Visible Then Return 'User Quit
            If Not flagCompacting Then Return 'we are no longer compacting..
            Try
                Dim fi As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(tempPath)
                fsize = fi.Length / 1024
                ' Sizes at or above the bar's maximum are not set, so a copy larger than the
                ' original cannot overflow the meter. A locked or missing file is ignored and the
                ' last size is kept.
                If fsize < MeterDialogBox.ProgressBar1.Maximum Then
                    MeterDialogBox.SetMeter(CInt(fsize), "", "")
                End If
            Catch ex As Exception

            End Try

        Loop Until fsize >= estSize
    End Sub

    Public Sub CleanupTempFiles()
        'this subroutine deletes every file we temporarily create in the database folder except for the database we're compacting/repairing
        'itself. Also required for compact procedure.
        Dim fn As String = ""
        Try
            ' tempPath is assigned here, and CompactMyDB depends on that.
            tempPath = myFiles.GetAppDataDir & "UI.ForCompacting.mdb"
            fn = tempPath
            If My.Computer.FileSystem.FileExists(fn) Then My.Computer.FileSystem.DeleteFile(fn)
            fn = myFiles.GetAppDataDir & "UI.NewForeclosures.mdb"
            If My.Computer.FileSystem.FileExists(fn) Then My.Computer.FileSystem.DeleteFile(fn)


        Catch ex As Exception
            MsgBox("Error in CleanupTempFiles. Couldn't remove file: " & vbCrLf & fn)
        End Try
    End Sub


End Module
