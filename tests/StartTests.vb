Public Class StartTests

    <Fact>
    Public Sub FirstStartCopiesTheDatabaseAndTemplates()
        FreshInstall()
        For Each shipped In {"UI.Foreclosures.mdb", "UI.ForUpgrading.mdb", "SRVReport.htm", "index.htm", "MapIndex.html"}
            Assert.True(File.Exists(AppDataDir() & shipped), shipped)
        Next
        Assert.False(UpdateDB.DoesDBNeedUpdate())
    End Sub

End Class
