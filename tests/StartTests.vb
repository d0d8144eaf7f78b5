Public Class StartTests

    <Fact>
    Public Sub FirstStartCopiesTheDatabaseAndTemplates()
        FreshInstall()
        For Each shipped In {"UI.Foreclosures.mdb", "UI.ForUpgrading.mdb", "SRVReport.htm", "index.htm", "MapIndex.html"}
            Assert.True(File.Exists(AppDataDir() & shipped), shipped)
        Next
        Assert.False(UpdateDB.DoesDBNeedUpdate())
    End Sub

    ''' <summary>
    ''' On a desktop the window manager makes the main window the active form, and closing an inner
    ''' form selects that window's active control again: no view the menu leaves may still be it.
    ''' </summary>
    <Fact>
    Public Sub MenuMovesBetweenViewsOnTheActiveMainWindow()
        GridRecords.InstallWithRecords()
        ShowMainWindow()
        Dim waited As Integer = 0
        Do While Form.ActiveForm IsNot Forms.MDIForm And waited < 100
            Forms.MDIForm.Activate()
            System.Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(50)
            waited += 1
        Loop
        Assert.Same(Forms.MDIForm, Form.ActiveForm)
        Dim thrown As New List(Of Exception)
        Dim handler As Threading.ThreadExceptionEventHandler = Sub(s, e) thrown.Add(e.Exception)
        AddHandler System.Windows.Forms.Application.ThreadException, handler
        Try
            GridRecords.OpenFromCriteria()
            GridRecords.GoHome()
        Finally
            RemoveHandler System.Windows.Forms.Application.ThreadException, handler
        End Try
        Assert.Empty(thrown)
        Assert.Equal("splashscreen", Forms.MDIForm.formLoadedInForm)
    End Sub

End Class
