''' <summary>
''' Starts lighttpd, retries fetching Default.aspx once a second for up to 60 attempts, stops the
''' server, then returns 0 only if the page links both News and About.
''' </summary>
Module Program
    Function Main() As Integer
        Dim server = Process.Start("lighttpd", "-D -f lighttpd.conf")
        Dim page = ""
        For i = 1 To 60
            Try
                page = New Net.Http.HttpClient().GetStringAsync("http://localhost:8080/Default.aspx").Result
                Exit For
            Catch
                Threading.Thread.Sleep(1000)
            End Try
        Next
        server.Kill(True)
        ' If every attempt failed, page stays empty, so both checks fail and the exit code is 1.
        Dim failed = If(page.Contains("?news"">News<") AndAlso page.Contains("?about"">About<"), 0, 1)
        Console.WriteLine($"{1 - failed} passed, {failed} failed")
        Return failed
    End Function
End Module
