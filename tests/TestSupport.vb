<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a fresh first-run install in the user's app-data folder, and a way to
''' answer the program's modal dialogs the way a user clicks them.
''' </summary>
Module TestSupport

    Function AppDataDir() As String
        Return myFiles.GetAppDataDir().Replace("\", "/")
    End Function

    ''' <summary>Removes the app-data folder and runs the program's first-run setup.</summary>
    Sub FreshInstall()
        mydb.CloseOleDBConnection()
        If Directory.Exists(AppDataDir()) Then Directory.Delete(AppDataDir(), True)
        mydb.initMyDatabase()
        UpdateOnInstall.IsUserInstalled()
    End Sub

End Module
