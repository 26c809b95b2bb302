''' <summary>
''' Downloads files and text over HTTP with WebClient and shows download state in Form2's title bar.
''' StartDownload begins an asynchronous file download and deletes the target file if it fails. Only
''' the game's swf path also gets handlers that put the percentage or completion time into the
''' title, using the two public prefixes, so those should be set before starting. FetchText fetches
''' a string synchronously.
''' </summary>
Module Downloader
    Public IsDownloading As Boolean = False
    Function EncodeBase64(ByVal text As String) As String
        Return Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(text))
    End Function
    Function DecodeBase64(ByVal text As String) As String
        ' FromBase64String throws on malformed input, and nothing here catches it.
        Dim base64EncodedBytes As Byte() = Convert.FromBase64String(text)
        Return System.Text.Encoding.UTF8.GetString(base64EncodedBytes)
    End Function
    Public CompletedTitlePrefix As String
    Public ProgressTitlePrefix As String
    Public Sub StartDownload(ByVal url As String, ByVal path As String)
        Try
            Dim client As New Net.WebClient
            ' A failed download leaves an empty or partial file, which Play would take for the game's file.
            AddHandler client.DownloadFileCompleted, Sub(sender, args) If args.Error IsNot Nothing Then IO.File.Delete(path)
            ' This is an exact, case-sensitive comparison, so any other spelling of the path
            ' downloads without title updates.
            If path = "C:\Fenravan\TFMClient\Transformice.swf" Then
                AddHandler client.DownloadProgressChanged, AddressOf OnDownloadProgressChanged
                AddHandler client.DownloadFileCompleted, AddressOf OnDownloadCompleted
            End If
            ' This returns at once. The Catch covers only errors raised while starting, such as an
            ' invalid URI.
            client.DownloadFileAsync(New Uri(url), path)
        Catch ex As Exception
            Application.Exit()
        End Try
    End Sub
    Public Sub OnDownloadCompleted(ByVal sender As Object, ByVal args As System.ComponentModel.AsyncCompletedEventArgs)
        If args.Error IsNot Nothing Then
            Form2.Text = "Transformice - " & args.Error.Message
        Else
            ' For example, a download finishing at 14:05 gives the prefix followed by "14:05" in
            ' 24-hour time.
            Form2.Text = "Transformice - " & CompletedTitlePrefix & Date.Now.ToString("HH:mm")
        End If
    End Sub
    Public Sub OnDownloadProgressChanged(ByVal sender As Object, ByVal args As System.ComponentModel.ProgressChangedEventArgs)
        Form2.Text = "Transformice - " & ProgressTitlePrefix & args.ProgressPercentage & "%"
    End Sub
    Function FetchText(ByVal url As String) As String
        Using client As New Net.WebClient
            ' This blocks until the whole response arrives. Using disposes the client even if the
            ' download throws.
            Return client.DownloadString(url)
        End Using
    End Function
End Module
