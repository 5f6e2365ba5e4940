' Starts the site with the README's start script and talks to it over HTTP on 127.0.0.1, as a browser would.
Public Class SiteFixture
    Implements IDisposable

    Public Const Site As String = "http://127.0.0.1:8092"
    Public Const PagePath As String = "/passwords/templates/add.aspx"
    Public ReadOnly Client As New HttpClient With {.BaseAddress = New Uri(Site)}
    Private ReadOnly server As Process

    Public Sub New()
        Dim root = AppContext.BaseDirectory
        Do Until File.Exists(Path.Combine(root, "start.sh"))
            root = Path.GetDirectoryName(root.TrimEnd("/"c))
        Loop
        server = Process.Start(New ProcessStartInfo("bash", Path.Combine(root, "start.sh")))
        Dim deadline = DateTime.Now.AddMinutes(3)
        Do Until Answers()
            If DateTime.Now > deadline OrElse server.HasExited Then Throw New InvalidOperationException("The site did not start.")
            Threading.Thread.Sleep(1000)
        Loop
    End Sub

    Private Function Answers() As Boolean
        Try
            Return Client.GetAsync(PagePath).Result.IsSuccessStatusCode
        Catch ex As AggregateException
            Return False
        End Try
    End Function

    Public Function GetPage() As String
        Return Client.GetStringAsync(PagePath).Result
    End Function

    ' Posts the form of a rendered page back, with its hidden fields and the given inputs, as a browser
    ' posts what is ticked, typed and chosen.
    Public Function PostBack(ByVal page As String, ByVal inputs As Dictionary(Of String, String)) As HttpResponseMessage
        Dim fields As New Dictionary(Of String, String)(inputs)
        For Each hidden As Match In Regex.Matches(page, "<input type=""hidden"" name=""([^""]+)"" id=""[^""]+"" value=""([^""]*)""")
            fields(hidden.Groups(1).Value) = hidden.Groups(2).Value
        Next
        Return Client.PostAsync(PagePath, New FormUrlEncodedContent(fields)).Result
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill(True)
        server.WaitForExit()
    End Sub
End Class

<CollectionDefinition("site")>
Public Class SiteCollection
    Implements ICollectionFixture(Of SiteFixture)
End Class
