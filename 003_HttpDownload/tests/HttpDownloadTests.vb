Public Class HttpDownloadTests
    Private server As FileServer
    Private target As String

    <SetUp>
    Public Sub Start()
        server = New FileServer()
        target = Path.Combine(Path.GetTempPath(), "httpdownload-" & Guid.NewGuid().ToString("N"))
    End Sub

    <TearDown>
    Public Sub [Stop]()
        server.Dispose()
        File.Delete(target)
    End Sub

    <Test>
    Public Sub DownloadWritesTheBytesAndReportsTheSizeAsTheyArrive()
        ' Larger than the 1 MB read buffer, so the size is reported more than once.
        Dim data(2500000) As Byte
        Dim random As New Random(7)
        random.NextBytes(data)
        server.Files("/big.bin") = data
        Dim sizes As New List(Of Integer)

        Dim down As New Global.HttpDownload.HttpDownload(server.Url & "/big.bin", target, "1", "", "", "", "")
        AddHandler down.update_download_size, Sub(sz) sizes.Add(sz)
        Assert.AreEqual(data.Length, down.File_Size)
        down.Download()

        Assert.IsTrue(down.Download_complete)
        CollectionAssert.AreEqual(data, File.ReadAllBytes(target))
        Assert.Greater(sizes.Count, 2)
        CollectionAssert.IsOrdered(sizes)
        Assert.AreEqual(data.Length, sizes.Last())
    End Sub

    <Test>
    Public Sub NoProxyZeroSendsTheRequestThroughTheNamedProxy()
        server.Files("/file.txt") = Text.Encoding.ASCII.GetBytes("through the proxy")

        Dim down As New Global.HttpDownload.HttpDownload("http://update.example.invalid/file.txt", target, "0", "http://127.0.0.1", server.Port.ToString(), "user", "pass")
        down.Download()

        Assert.AreEqual("http://update.example.invalid/file.txt", server.Targets.Single())
        Assert.AreEqual("through the proxy", File.ReadAllText(target))
    End Sub

    <Test>
    Public Sub AConnectionDroppedMidwayFailsAndLeavesTheFileFreeForTheNextTry()
        server.Files("/file.txt") = Text.Encoding.ASCII.GetBytes("the whole file")
        server.DroppedAfter("/file.txt") = 5

        Dim down As New Global.HttpDownload.HttpDownload(server.Url & "/file.txt", target, "1", "", "", "", "")
        Assert.Throws(Of Net.WebException)(Sub() down.Download())
        Assert.IsFalse(down.Download_complete)

        server.DroppedAfter.Clear()
        Dim again As New Global.HttpDownload.HttpDownload(server.Url & "/file.txt", target, "1", "", "", "", "")
        again.Download()
        Assert.AreEqual("the whole file", File.ReadAllText(target))
    End Sub

    <Test>
    Public Sub AMissingFileFailsInTheConstructor()
        Dim ex As Net.WebException = Assert.Throws(Of Net.WebException)(Sub()
                                                                                  Dim down As New Global.HttpDownload.HttpDownload(server.Url & "/missing.txt", target, "1", "", "", "", "")
                                                                              End Sub)
        Assert.AreEqual(Net.HttpStatusCode.NotFound, CType(ex.Response, Net.HttpWebResponse).StatusCode)
        Assert.IsFalse(File.Exists(target))
    End Sub
End Class
