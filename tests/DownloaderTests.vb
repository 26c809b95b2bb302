''' <summary>
''' Checks the Downloader against the local server. Base64 round-trips non-ASCII text and rejects
''' invalid input, and FetchText returns the raw body. StartDownload writes the file but changes
''' Form2's title only for Transformice.swf, and puts an HTTP 404 in the title.
''' </summary>
Public Class DownloaderTests

    <Fact>
    Sub Base64_KeepsNonAsciiText_AndRefusesWhatIsNotBase64()
        Assert.Equal("Türkçe Русский", Downloader.DecodeBase64(Downloader.EncodeBase64("Türkçe Русский")))
        Assert.Throws(Of FormatException)(Function() Downloader.DecodeBase64("not base64!"))
    End Sub

    <Fact>
    Sub FetchText_ReturnsTheBodyTheServerSent()
        Dim list As String = Downloader.FetchText(Url & "servers/list.json")
        Assert.StartsWith("{", list.Trim())
        Assert.Contains("""name"": ""Transformice""", list)
    End Sub

    <Fact>
    Sub StartDownload_WritesTheTitleOnlyForTransformiceSwf()
        Run(Sub()
                ' Form2's default instance is per thread, so this is the instance the download
                ' callbacks update.
                Dim game As Form2 = My.MyProject.Forms.Form2
                game.Show()
                IO.Directory.CreateDirectory("C:\Fenravan\TFMClient")
                Downloader.StartDownload(Url & "swf/ChargeurTransformice.swf", "C:\Fenravan\TFMClient\ChargeurTransformice.swf")
                Assert.True(WaitFor(Function() IO.File.Exists("C:\Fenravan\TFMClient\ChargeurTransformice.swf")))
                ' Pumping lets any callback of the finished download run before the unchanged
                ' title is checked.
                Pump()
                Assert.Equal("Form2", game.Text)
                Downloader.StartDownload(Url & "swf/Transformice.swf", "C:\Fenravan\TFMClient\Transformice.swf")
                Assert.True(WaitFor(Function() game.Text.StartsWith("Transformice - ")))
                ' The previous download wrote this path, so the last assertion shows a failed
                ' download leaves no file there.
                Downloader.StartDownload(Url & "swf/Missing.swf", "C:\Fenravan\TFMClient\Transformice.swf")
                Assert.True(WaitFor(Function() game.Text.Contains("404")))
                Assert.False(IO.File.Exists("C:\Fenravan\TFMClient\Transformice.swf"))
            End Sub)
    End Sub
End Class
