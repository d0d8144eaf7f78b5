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
        UpdateOnInstall.EnsureUserInstalled()
    End Sub

    ''' <summary>
    ''' Shows the main window. Its first Load imports the command line, here the test runner's, and
    ''' alerts that it is no .ion file: that alert is answered.
    ''' </summary>
    Sub ShowMainWindow()
        If Not Forms.MDIForm.Created Then AnswerNextDialog("Ok")
        Forms.MDIForm.Show()
    End Sub

    ''' <summary>
    ''' Clicks the button showing buttonText on the next modal dialog (CustomDialogBox, a message
    ''' box) that opens on this thread, and returns the texts that dialog showed.
    ''' </summary>
    Function AnswerNextDialog(ByVal buttonText As String) As List(Of String)
        Dim seen As New List(Of String)
        Dim clicker As New Timer With {.Interval = 50}
        AddHandler clicker.Tick,
            Sub()
                For Each dialog As Form In System.Windows.Forms.Application.OpenForms
                    If Not dialog.Modal Then Continue For
                    Dim button As Button = FindButton(dialog, buttonText)
                    If button Is Nothing Then Continue For
                    clicker.Stop()
                    CollectTexts(dialog, seen)
                    button.PerformClick()
                    Return
                Next
            End Sub
        clicker.Start()
        Return seen
    End Function

    Private Function FindButton(ByVal parent As Control, ByVal buttonText As String) As Button
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Visible AndAlso child.Text.Replace("&", "") = buttonText Then Return child
            Dim inner As Button = FindButton(child, buttonText)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Private Sub CollectTexts(ByVal parent As Control, ByVal texts As List(Of String))
        texts.Add(parent.Text)
        For Each child As Control In parent.Controls
            CollectTexts(child, texts)
        Next
    End Sub

End Module
