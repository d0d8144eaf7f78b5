' Holds the program's file-system helpers: folder paths built from the local application-data,
' program-files, documents and temp locations, file creation dates, a download wrapper, opening a
' document with its desktop handler, 30-second polling loops that wait on a file, and a plain-text
' log. Most path functions return strings ending in a backslash, so callers append a file name
' directly. GetDataStorageDir and getHTMLPath build on GetApplicationDir and GetAppDataDir. The
' two log writers share the current function name kept in module state, so LogIt writes a new
' header only when that name changes.
Option Explicit On


Imports System.Data.OleDb
Imports System.IO



Module myFiles


    ''' <summary>
    ''' Win32 download routine from urlmon; the zero caller, reserved and callback arguments mean no
    ''' progress callback is used.
    ''' </summary>
    Private Declare Function URLDownloadToFile Lib "urlmon" Alias "URLDownloadToFileA" (ByVal pCaller As Int32, ByVal szURL As String, ByVal szFileName As String, ByVal dwReserved As Int32, ByVal lpfnCB As Int32) As Int32

    ''' <summary>
    ''' Downloads fileURL into filePath; the API's status code is not passed back, so callers learn
    ''' the outcome only by checking whether the file exists, for instance with wait_FileExists.
    ''' </summary>
    Public Sub GetFile(ByRef filePath As String, ByRef fileURL As String)
        URLDownloadToFile(0, fileURL, filePath, 0, 0)
    End Sub


    Private Declare Function GetUserName Lib "advapi32.dll" Alias "GetUserNameA" (ByVal lpBuffer As String, ByVal nSize As Long) As Long

    Private Declare Function GetTempPath Lib "kernel32" Alias "GetTempPathA" (ByVal nBufferLength As Long, ByVal lpBuffer As String) As Long

    ''' <summary>
    ''' Folder name appended to the local application-data path by GetAppDataDir; the log file and
    ''' HTML pages live there.
    ''' </summary>
    Public cDataFolderDir = "Foreclosure Update Pro"
    ''' <summary>
    ''' Subfolder name under the application directory, used by GetDataStorageDir.
    ''' </summary>
    Public cDataStoredFiles = "DataFiles"


    ' use to retreive the file creation attributes
    Public Function GetFileCreateDate(ByVal filePath As String) As Date
        Dim fDetails As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(filePath)
        GetFileCreateDate = fDetails.CreationTime
        fDetails = Nothing
    End Function


    'use this function to reset the creation attribute
    Public Sub SetFileCreateDate(ByVal filePath As String, ByVal newDate As Date)
        'use this function to reset the creation attribute
        Dim fDetails As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(filePath)
        fDetails.CreationTime = newDate
        fDetails = Nothing
    End Sub



    ''' <summary>
    ''' The result follows GetApplicationDir, so under a debugger it points into the installed
    ''' program's folder rather than the build output.
    ''' </summary>
    Public Function GetDataStorageDir() As String
        ' returns directory where the data files are stored
        Return GetApplicationDir() & cDataStoredFiles & "\"
    End Function

    Public Function GetAppDataDir() As String
        ' returns directory where the program resources are stored
        Return Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\" & cDataFolderDir & "\"
    End Function


    ''' <summary>
    ''' A path containing "\Debug\" or an attached debugger redirects to a fixed install folder
    ''' under the 32-bit program-files directory, so a development run reads the same data as an
    ''' installed copy; otherwise the executable's own folder is returned, with a trailing
    ''' backslash.
    ''' </summary>
    Public Function GetApplicationDir() As String
        ' returns application meta directory folder
        Dim Path As String = My.Application.Info.DirectoryPath & "\"
        ' check if in a debug environment
        If InStr(Path, "\Debug\") > 0 Or System.Diagnostics.Debugger.IsAttached Then
            Return getProgramFilesDir() & "VelriTix\Foreclosure Update Pro\"
        Else
            Return Path
        End If
    End Function


    Public Function getHTMLPath(Optional ByVal fileName As String = "Index.htm") As String
        Return GetAppDataDir() & fileName
    End Function


    Public Function getProgramFilesDir() As String
        ' An 8-byte IntPtr means a 64-bit process, and PROCESSOR_ARCHITEW6432 is set for a 32-bit
        ' process on 64-bit Windows; either way the ProgramFiles(x86) variable is used. On 32-bit
        ' Windows the regular folder is returned.
        If (IntPtr.Size = 8) OrElse (Not [String].IsNullOrEmpty(Environment.GetEnvironmentVariable("PROCESSOR_ARCHITEW6432"))) Then
            Return Environment.GetEnvironmentVariable("ProgramFiles(x86)") & "\"
        End If
        Return Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) & "\"
    End Function

    Public Sub printAll_Environment()
        Dim environmentVariables As System.Collections.IDictionary = Environment.GetEnvironmentVariables()


        For Each de As DictionaryEntry In environmentVariables

        Next
        environmentVariables = Nothing
    End Sub

    Public Function getMyDocumentsDir() As String
        Return Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\"
    End Function

    Public Function GetTempDir() As String
        Return System.IO.Path.GetTempPath()
    End Function

    ''' <summary>
    ''' With flagRandom, only a random file name is returned, with no folder, and nothing is
    ''' created; otherwise GetTempFileName creates an empty .tmp file in the temp folder and returns
    ''' its full path.
    ''' </summary>
    Public Function GetTempFilePath(ByVal flagRandom As Boolean)
        'flagRandom = true meaning the file is totally random
        'false = get standard random file w/ .tmp extension
        If flagRandom Then
            Return System.IO.Path.GetRandomFileName()
        Else
            Return System.IO.Path.GetTempFileName()
        End If
    End Function
    Public Function getTempFolderPath() As String
        Return My.Computer.FileSystem.SpecialDirectories.Temp & "\" & "VelriTix's Foreclosure Report" & "\"
    End Function


    ''' <summary>
    ''' Returns False when starting the process throws, for example when the file is missing or no
    ''' program is associated with it.
    ''' </summary>
    Function OpenDocument(ByVal DocName As String) As Boolean
        Try
            ' Mono does not pass a document on to the desktop's opener (it reports Access denied),
            ' so there the opener, xdg-open, is started with the file itself.
            If Type.GetType("Mono.Runtime") IsNot Nothing Then Process.Start("xdg-open", """" & DocName.Replace("\", "/") & """") Else Process.Start(DocName)
            OpenDocument = True
        Catch
            OpenDocument = False
        End Try
    End Function
    Function wait_FileDeleted(ByVal filepath As String) As Boolean
        Dim bStopLoop As Boolean = False
        ' Sets a deadline 30 seconds from now; the loop keeps retrying the delete until the file
        ' is gone or the deadline passes.
        Dim dateExit As Date = DateAdd(Microsoft.VisualBasic.DateInterval.Second, 30, Now())

        Do Until bStopLoop
            If Now() > dateExit Then
                Return True
            End If
            If My.Computer.FileSystem.FileExists(filepath) = True Then
                Try
                    My.Computer.FileSystem.DeleteFile(filepath)
                    ' DoEvents lets the UI process messages while the loop spins, and a failed
                    ' delete, such as on a locked file, is simply tried again on the next pass.
                    Application.DoEvents()
                Catch ex As Exception
                    Application.DoEvents()
                End Try

            Else
                bStopLoop = True
            End If
        Loop

        ' The loop ends normally only once the file is gone, so this usually falls through and the
        ' function yields its default False; True mostly means the 30 seconds ran out.
        If My.Computer.FileSystem.FileExists(filepath) = True Then
            Return True
        End If
    End Function

    Public Function wait_FileExists(ByVal filepath As String, Optional ByVal flagFileExists As Boolean = True) As Boolean
        Dim bStopLoop As Boolean = False
        Dim dateExit As Date = DateAdd(Microsoft.VisualBasic.DateInterval.Second, 30, Now())

        ' By VB precedence this reads Not (bStopLoop = False), so the loop runs until bStopLoop is
        ' True.
        Do Until Not bStopLoop = False
            Application.DoEvents()
            If Now() > dateExit Then
                Return True
            End If
            ' Passing flagFileExists as False makes this wait for the file to disappear instead.
            ' The function returns True only on timeout, otherwise its default False.
            If My.Computer.FileSystem.FileExists(filepath) = flagFileExists Then
                bStopLoop = True
            End If
        Loop


    End Function

    Public Function wait_FileBusy(ByVal filePath As String) As Boolean
        Dim bStopLoop As Boolean = False
        Dim dateExit As Date = DateAdd(Microsoft.VisualBasic.DateInterval.Second, 30, Now())

        Do Until bStopLoop
            Try

                If Now() > dateExit Then
                    Return True
                End If
                If Not My.Computer.FileSystem.FileExists(filePath) Then
                    Return True
                End If


                ' Opening as text succeeds only once no other process holds the file exclusively;
                ' each failure is caught and retried. The result is False when the file opened,
                ' and True when it was missing or 30 seconds passed.
                Using sr As StreamReader = File.OpenText(filePath)
                    bStopLoop = True
                    sr.Close()
                End Using

            Catch ex As Exception
                Application.DoEvents()
            End Try
        Loop

    End Function


    Public Function IsDebugging() As Boolean

        Dim sPath As String = My.Application.Info.DirectoryPath & "\debug.txt"
        ' debug flagfile
        ' If isdebugging turn it on
        If InStr(My.Application.Info.DirectoryPath, "\Debug") > 0 And My.Settings.prefDebuggingMode = True Then
            Return True
        Else
            If (My.Computer.FileSystem.FileExists(sPath)) Then
                Return True
            End If
        End If
    End Function






Private cLogFile As String = "FUP_Log.txt"
''' <summary>
''' Function name from the last header written; LogIt compares against it to decide whether a new
''' header is needed.
''' </summary>
Private sCurrLogFuncName As String = "Unknown"

''' <summary>
''' Writes the header line "[funcName]  &lt;timestamp&gt;"; clearLog True opens the writer without
''' append, so the log is truncated first. Any I/O error is swallowed, so logging never interrupts
''' the caller.
''' </summary>
Public Sub LogNewEntry(ByVal funcName As String, Optional ByVal clearLog As Boolean = False)
    Try
        sCurrLogFuncName = funcName
        Dim path As String = GetAppDataDir() & cLogFile
        Dim writer As New System.IO.StreamWriter(path, Not clearLog)
        writer.WriteLine("[" & funcName & "]  " & Now)
        writer.Close()
        writer.Dispose()
        writer = Nothing
    Catch ex As Exception
    End Try
End Sub

Public Sub LogIt(ByVal lineTag As String, Optional ByVal xtraComment As String = "", Optional ByVal funcName As String = "")
    Try
        ' For strings, funcName > "" is True for any non-empty name. With the current name
        ' "Unknown", LogIt("A", "B", "Load") writes "[Load]  <time>", then "  A" with "    B" on
        ' the next line; a second call with "Load" adds no header.
        If funcName > "" And funcName <> sCurrLogFuncName Then
            LogNewEntry(funcName)
        End If
        Dim msg As String = "  " & lineTag
        ' An empty lineTag with an xtraComment makes the message start with the line break, so a
        ' blank line comes before the indented comment.
        If lineTag = "" Then
            msg = ""
        End If
        If xtraComment > "" Then
            msg = msg & vbCrLf & "    " & xtraComment
        End If
        Dim path As String = GetAppDataDir() & cLogFile
        Dim writer As New System.IO.StreamWriter(path, True)
        writer.WriteLine(msg)
        writer.Close()
        writer = Nothing
    Catch ex As Exception
    End Try
End Sub


End Module
