Public Class BuildTests

    <Fact>
    Public Sub ConnectionStringNamesTheDataFile()
        Assert.Contains("SFData.mdb", SimpleFakt.My.MySettings.Default.SFDataConnectionString)
    End Sub

End Class
