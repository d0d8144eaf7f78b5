''' <summary>
''' First-run setup, called from the main form's Load: the user's app-data folder gets what the
''' program's DataFiles folder ships and it still lacks (the database on the first run, the
''' upgrading database and the page templates), then the database is upgraded when it is old.
''' </summary>
Module UpdateOnInstall

    Public Sub EnsureUserInstalled()
        My.Computer.FileSystem.CreateDirectory(GetAppDataDir())
        For Each shippedFile As String In My.Computer.FileSystem.GetFiles(GetDataStorageDir())
            Dim userFile As String = GetAppDataDir() & System.IO.Path.GetFileName(shippedFile)
            If Not My.Computer.FileSystem.FileExists(userFile) Then My.Computer.FileSystem.CopyFile(shippedFile, userFile)
        Next
        UpdateDB.UpdateDBOnInstall()
    End Sub

End Module
