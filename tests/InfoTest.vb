Public Class InfoTest
    <Fact>
    Public Sub VersionOhneManifest()
        Formen.Info.Show()
        Assert.Equal("Version 1.0.0", Formen.Info.Label2.Text)
        Formen.Info.Close()
    End Sub
End Class
