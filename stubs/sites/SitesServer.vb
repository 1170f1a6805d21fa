' Stand-in for www.secinfo.com, www.sec.gov and the Want It Now search: a local HTTP server reached through http_proxy.
Public Class SitesServer

    Shared Sub Main(ByVal args As String())
        Dim port As Integer = 8321
        If args.Length > 0 Then port = CInt(args(0))
        Start(port)
        Console.WriteLine("sites listening on http://127.0.0.1:" & port & "/ (use it as http_proxy)")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Starts answering on http://+:port/ on a background thread; Stop the returned listener to end it.
    ''' </summary>
    Public Shared Function Start(ByVal port As Integer) As HttpListener
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://+:" & port & "/")
        listener.Start()
        Dim t As New Threading.Thread(Sub() Serve(listener))
        t.IsBackground = True
        t.Start()
        Return listener
    End Function

    Private Shared Sub Serve(ByVal listener As HttpListener)
        While listener.IsListening
            Dim ctx As HttpListenerContext
            Try
                ctx = listener.GetContext()
            Catch
                Exit While
            End Try
            Dim page As String = Nothing
            Try
                page = Answer(ctx.Request.Url.Host.ToLower(), ctx.Request.Url.AbsolutePath, ctx.Request.QueryString)
            Catch ex As Exception
                Console.WriteLine(ex.ToString())
            End Try
            If page Is Nothing Then
                ctx.Response.StatusCode = 404
                page = "<html><body>Not Found</body></html>"
            End If
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(page)
            ctx.Response.ContentType = "text/html; charset=utf-8"
            ctx.Response.ContentLength64 = bytes.Length
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            ctx.Response.Close()
        End While
    End Sub

    ''' <summary>
    ''' The page for a host, path and query, or Nothing for 404.
    ''' </summary>
    Private Shared Function Answer(ByVal host As String, ByVal path As String, ByVal q As Specialized.NameValueCollection) As String
        If host = "www.secinfo.com" AndAlso path = "/$/Search.asp" Then
            Return SecInfo(If(q("Find"), "").Trim())
        ElseIf host = "www.sec.gov" AndAlso path = "/cgi-bin/browse-edgar" AndAlso q("action") = "getcompany" Then
            Return Edgar(q)
        ElseIf host = "wantitnow-search-desc.ebay.com" AndAlso path = "/ws/search/WantItNowSearch" Then
            Dim pg As Integer = 1
            If q("pg") <> "" Then pg = CInt(q("pg"))
            Return WantItNow(If(q("satitle"), "").Trim(), pg)
        End If
        ' Any other host or path gets a 404 here, whereas the real sites serve many more pages;
        ' only these three searches are imitated.
        Return Nothing
    End Function

    ''' <summary>
    ''' The non-empty, non-comment lines of a data file beside the program, split on |.
    ''' </summary>
    Private Shared Function Rows(ByVal name As String) As List(Of String())
        ' Answers are built from companies.txt and posts.txt beside the program, not from the live
        ' sites, so a search's result changes only when those files do.
        Return File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)).Where(Function(l) l.Trim() <> "" AndAlso Not l.StartsWith("#")).Select(Function(l) l.Split("|"c)).ToList()
    End Function

    Private Shared Function H(ByVal s As String) As String
        Return WebUtility.HtmlEncode(s)
    End Function

    Private Shared Function Page(ByVal title As String, ByVal body As String) As String
        Return "<html><head><title>" & H(title) & "</title></head><body>" & vbLf & body & "</body></html>" & vbLf
    End Function

    ' Company rows: 0 ticker, 1 name, 2 file number, 3 state, 4 country, 5 SIC, 6 filings.
    Private Shared Function SecInfo(ByVal term As String) As String
        Dim all As List(Of String()) = Rows("companies.txt")
        Dim c As String() = all.FirstOrDefault(Function(r) String.Equals(r(0), term, StringComparison.OrdinalIgnoreCase))
        Dim sb As New StringBuilder()
        If c IsNot Nothing Then
            sb.Append("<h1>" & H(c(1)) & " (" & H(c(0)) & ") - SEC Filings</h1>" & vbLf & "<table><tr><th>Date</th><th>Form</th></tr>" & vbLf)
            For Each f As String In c(6).Split(";"c)
                Dim parts As String() = f.Split(":"c)
                sb.Append("<tr><td>" & H(parts(0)) & "</td><td>" & H(parts(1)) & "</td></tr>" & vbLf)
            Next
            sb.Append("</table>" & vbLf)
            Return Page(c(1) & " (" & c(0) & ") SEC Filings", sb.ToString())
        End If
        Dim found As List(Of String()) = all.Where(Function(r) r(0).IndexOf(term, StringComparison.OrdinalIgnoreCase) >= 0 OrElse r(1).IndexOf(term, StringComparison.OrdinalIgnoreCase) >= 0).ToList()
        If found.Count = 0 Then
            Return Page("Search Results", "<p>No companies were found for " & H(term) & ".</p>" & vbLf)
        End If
        sb.Append("<p>Companies found based upon Ticker/Symbol or name for " & H(term) & " (" & found.Count & "):</p>" & vbLf & "<ul>" & vbLf)
        For Each r As String() In found
            sb.Append("<li><a href=""/$/Search.asp?Find=" & H(r(0)) & """>" & H(r(1)) & " (" & H(r(0)) & ")</a></li>" & vbLf)
        Next
        sb.Append("</ul>" & vbLf)
        Return Page("Search Results", sb.ToString())
    End Function

    Private Shared Function Edgar(ByVal q As Specialized.NameValueCollection) As String
        Dim company As String = If(q("company"), "").Trim()
        Dim filenum As String = If(q("filenum"), "").Trim()
        Dim state As String = If(q("State"), "").Trim()
        Dim country As String = If(q("Country"), "").Trim()
        Dim sic As String = If(q("SIC"), "").Trim()
        Dim found As List(Of String()) = Rows("companies.txt").Where(Function(r) _
            (company = "" OrElse r(1).IndexOf(company, StringComparison.OrdinalIgnoreCase) >= 0) AndAlso
            (filenum = "" OrElse r(2) = filenum) AndAlso
            (state = "" OrElse String.Equals(r(3), state, StringComparison.OrdinalIgnoreCase)) AndAlso
            (country = "" OrElse String.Equals(r(4), country, StringComparison.OrdinalIgnoreCase)) AndAlso
            (sic = "" OrElse r(5) = sic)).ToList()
        Dim sb As New StringBuilder()
        sb.Append("<h1>EDGAR Company Search Results</h1>" & vbLf & "<p>Ownership reports: " & H(q("owner")) & "</p>" & vbLf)
        If found.Count = 0 Then
            sb.Append("<p>No matching companies.</p>" & vbLf)
        Else
            sb.Append("<table><tr><th>Company</th><th>File Number</th><th>State</th><th>Country</th><th>SIC</th></tr>" & vbLf)
            For Each r As String() In found
                sb.Append("<tr><td>" & H(r(1)) & "</td><td>" & H(r(2)) & "</td><td>" & H(r(3)) & "</td><td>" & H(r(4)) & "</td><td>" & H(r(5)) & "</td></tr>" & vbLf)
            Next
            sb.Append("</table>" & vbLf)
        End If
        Return Page("EDGAR Company Search", sb.ToString())
    End Function

    ' Post rows: 0 id, 1 title. Three posts a page; pg counts from 1.
    Private Shared Function WantItNow(ByVal keyword As String, ByVal pg As Integer) As String
        Dim found As List(Of String()) = Rows("posts.txt").Where(Function(r) keyword <> "" AndAlso r(1).IndexOf(keyword, StringComparison.OrdinalIgnoreCase) >= 0).ToList()
        Dim sb As New StringBuilder()
        sb.Append("<h1>Want It Now: " & H(keyword) & "</h1>" & vbLf & "<p>" & found.Count & " posts found</p>" & vbLf)
        For Each r As String() In found.Skip((pg - 1) * 3).Take(3)
            sb.Append("<p><a href=""http://wantitnow.ebay.com/post/" & H(r(0)) & """>" & H(r(1)) & "</a></p>" & vbLf)
        Next
        If pg * 3 < found.Count Then
            sb.Append("<a class=""next"" href=""/ws/search/WantItNowSearch?satitle=" & Uri.EscapeDataString(keyword) & "&pg=" & (pg + 1) & """>Next</a>" & vbLf)
        End If
        Return Page("Want It Now search", sb.ToString())
    End Function
End Class
