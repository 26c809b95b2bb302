''' <summary>
''' Provides the machine name used as the hwid and reads a URL's whole body as UTF-8 text.
''' </summary>
Module firstform
    Public hwid As String = Environment.MachineName

    Function ReadStringFromURL(ByVal url As String, ByVal timeout As Integer) As String
        Dim request As Net.HttpWebRequest = Net.WebRequest.Create(url)
        ' Timeout bounds getting the response and ReadWriteTimeout each stream read, both in
        ' milliseconds.
        request.Timeout = timeout
        request.ReadWriteTimeout = timeout
        Using response As Net.WebResponse = request.GetResponse()
            Using reader As New IO.StreamReader(response.GetResponseStream(), System.Text.Encoding.UTF8)
                Return reader.ReadToEnd()
            End Using
        End Using
    End Function
End Module
