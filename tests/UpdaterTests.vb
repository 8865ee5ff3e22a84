Imports Newtonsoft.Json
Imports Xunit

Public Class UpdaterTests
    <Fact>
    Public Sub ManifestBindsToVersionInfo()
        ' Deserializes one manifest whose four snake_case keys each carry a distinct value, so a
        ' key bound to the wrong member fails an assertion below.
        Dim info = JsonConvert.DeserializeObject(Of VersionInfo)(
            "{""latest_version"":""2.1"",""release_date"":""2026-12-01"",""download_url"":""https://example.com/a.zip"",""changelog"":""Fixes""}")
        Assert.Equal("2.1", info.latest_version)
        ' The release date is compared as the same text, not as a parsed date.
        Assert.Equal("2026-12-01", info.release_date)
        Assert.Equal("https://example.com/a.zip", info.download_url)
        Assert.Equal("Fixes", info.changelog)
    End Sub
End Class
