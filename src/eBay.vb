''' <summary>
''' Searches eBay Want It Now posts for each entered keyword, lists each post as a checked tree
''' node, and answers checked posts through the embedded browser with an item number. Each confirmed
''' answer is recorded in a local Access database. Load opens the browser on the sign-in page and
''' opens a database connection that stays open for the form's life; responding refuses to start
''' while the browser is still on that page. Each node keeps the post URL in Tag and its title in
''' Text; Tag drives the browser button, the database lookup and the respond navigation. Both long
''' operations run on the UI thread, pumping messages with DoEvents, and end when either stop button
''' clears the shared Active flag.
''' </summary>
Public Class eBay
    Dim GlobalConn As OleDb.OleDbConnection
    Dim Active As Boolean
    Dim resultsFound As Integer
    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Private Sub frmEbay_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        wb.Navigate("https://signin.ebay.com")
        GlobalConn = New System.Data.OleDb.OleDbConnection
        ' The Jet 4.0 provider opens the .mdb file beside the executable; btnRespond_Click reuses
        ' this open connection.
        GlobalConn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & Application.StartupPath & "\Database1.mdb"
        GlobalConn.Open()
    End Sub
    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSearch.Click
        ' The second test rejects the placeholder hint text, so an untouched box counts as empty.
        If txtKeyword.Text.Trim = String.Empty OrElse txtKeyword.Text = "You may enter multiple keywords one per line" Then
            MessageBox.Show("Please enter a keyword to search", "No Keyword", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Return
        End If
        resultsFound = 0
        Dim http As New MSXML2.XMLHTTP
        ' Splitting on LF leaves a trailing CR on every line but the last; the log lines and the
        ' query strip it.
        Dim keywords As String() = txtKeyword.Text.Split(ControlChars.Lf)
        Dim keyword As String

        btnSearch.Enabled = False
        btnStop.Enabled = True
        Active = True
        txtLog.Clear()
        For Each keyword In keywords
            txtLog.Text &= "-- [" & Date.Now.TimeOfDay.ToString() & "] Starting Search for '" & keyword.Replace(vbCr, "") & "'" & vbCrLf
            stlbl.Text = "Currently searching for '" & keyword & "'."
            If Active Then
                ' DoEvents lets a Stop click run between requests and set Active to False.
                Application.DoEvents()
                ' The third argument False makes the request synchronous, so the form is frozen
                ' until the response arrives.
                http.open("GET", "http://" + "wantitnow-search-desc.ebay.com/ws/search/WantItNowSearch?sofocus=bs&sbrftog=1&fwts=2&satitle=" + Uri.EscapeDataString(keyword.Replace(vbCr, "")) + "&sacat=-1%26catref%3DC6&fts=2&sargn=-1%26saslc%3D2&fgtp=", False)
                http.send()
                Dim res As String = http.responseText
                Application.DoEvents()
                Dim start, endpos As Integer
                Do
                    Try
                        start = res.IndexOf("http://" + "wantitnow.ebay.com/")
                        ' IndexOf returns -1 when no further result link exists, which ends the
                        ' scan of this page.
                        While start > 0
                            ' Tag becomes the link text up to its closing quote, i.e. the post
                            ' URL.
                            endpos = res.IndexOf("""", start)
                            Dim nt As New TreeNode()
                            nt.Tag = res.Substring(start, endpos - start)
                            ' The title is the text between the next '>' and the following '<'.
                            start = res.IndexOf(">", start) + 1
                            endpos = res.IndexOf("<", start)
                            nt.Text = res.Substring(start, endpos - start)
                            ' An empty title means the link wraps another tag. For example, with a
                            ' bold tag inside the link, the first run between '>' and '<' is
                            ' empty, so the next run, which holds the title, is taken instead.
                            If nt.Text = String.Empty Then
                                start = res.IndexOf(">", endpos) + 1
                                endpos = res.IndexOf("<", start)
                                nt.Text = res.Substring(start, endpos - start)
                            End If
                            nt.Checked = True
                            nt.ForeColor = Color.Green
                            trvResults.Nodes.Add(nt)
                            resultsFound += 1
                            stlbl.Text = "Results found: " & resultsFound & "."
                            ' Searching from endpos keeps the same link from being matched again.
                            start = res.IndexOf("http://" + "wantitnow.ebay.com/", endpos)
                        End While
                    Catch exc As Exception
                    End Try

                    ' A quoted next marker is taken as the pager link; without it the keyword is
                    ' finished.
                    start = res.IndexOf("""" & "next" & """")
                    If start <= 0 Then
                        txtLog.Text &= "-- [" & Date.Now.TimeOfDay.ToString() & "] Finished Search for '" & keyword.Replace(vbCr, "") & "'" & vbCrLf
                        ' Continue For moves to the next keyword and also skips the Exit For
                        ' below.
                        Continue For
                    End If
                    ' Adding 6 skips the six characters of href=" so start lands on the link's
                    ' first character.
                    start = res.IndexOf("href=", start) + 6
                    endpos = res.IndexOf("""", start)
                    If Not Active Then Exit Do
                    Application.DoEvents()
                    ' The href value is a path, so the search host is prepended before it is
                    ' fetched.
                    http.open("GET", "http://" + "wantitnow-search-desc.ebay.com" + res.Substring(start, endpos - start), False)
                    http.send()
                    res = http.responseText
                    Application.DoEvents()
                Loop While Active
            End If
            ' Reached only when Active is False, through the check above, Exit Do or the Loop
            ' condition. A stop therefore abandons the remaining keywords.
            Exit For
        Next keyword
        If Not Active Then
            MessageBox.Show("Stopped Searching. Found " & resultsFound & " Want it now requests")
        Else
            MessageBox.Show("Finished Searching. Found " & resultsFound & " Want it now requests")
        End If

        btnSearch.Enabled = True
        btnStop.Enabled = False
        stlbl.Text = ""
    End Sub
    Private Sub btnBrowser_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBrowser.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim proc As New System.Diagnostics.Process()
            proc.EnableRaisingEvents = False
            proc.StartInfo.FileName = "iexplore"
            ' Quotes are stripped from the URL and then wrapped around it so it reaches the
            ' browser as one argument. A missing selection throws here, and the Catch ignores it.
            proc.StartInfo.Arguments = """" & trvResults.SelectedNode.Tag.ToString.Replace("""", "") & """"
            proc.Start()
        Catch
        End Try
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub chkSelectAll_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSelectAll.CheckedChanged
        ' Only top-level nodes exist, because search adds every result at the root.
        For i As Integer = 0 To trvResults.Nodes.Count - 1
            trvResults.Nodes(i).Checked = Me.chkSelectAll.Checked
        Next i
    End Sub
    Private Sub btnRemove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRemove.Click
        Dim i As Integer = 0
        ' Count is read on each pass because removals shrink it.
        While i < trvResults.Nodes.Count
            If trvResults.Nodes(i).Checked Then
                trvResults.Nodes(i).Remove()
                ' After a removal the next node shifts into index i. Stepping back cancels the
                ' increment so that node is checked too. For example, removing index 2 moves the
                ' old index 3 to index 2, and the next pass tests index 2 again.
                i -= 1
            End If
            i += 1
        End While
    End Sub
    Private Sub btnRespond_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRespond.Click
        ' A browser still on the sign-in page means no session exists to post responses with.
        If wb.Url.ToString.Contains("signin.ebay.com") = True Then
            MessageBox.Show("Please login to your eBay Account")
            Return
        End If
        If drpItemNumbers.Text.Trim = "" Then
            MessageBox.Show("Please enter the item number you have to send as response to selected want it now ads")
            Return
        End If
        Dim pageHtml As String = String.Empty
        Dim responded As Integer = 0
        ' One command is reused for both the lookup and the insert.
        Dim cmd As New System.Data.OleDb.OleDbCommand
        cmd.Connection = GlobalConn
        btnStopFollowing.Enabled = True
        btnSearch.Enabled = False
        btnRespond.Enabled = False
        Active = True
        txtLog.Clear()
        txtLog.Text += "-- Starting Responding Selected Results...." & vbCrLf
        For Each n As TreeNode In trvResults.Nodes
            If n.Checked = True Then

                Try
                    ' The post is only looked up here, and any lookup failure is read as already
                    ' answered. It is recorded once its response is confirmed below, so a post whose
                    ' response fails or is stopped is tried again on later runs.
                    cmd.CommandText = "select count(*) from EB_Listings where Listing = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@listing", n.Tag.ToString())
                    If cmd.ExecuteScalar() > 0 Then Throw New ConstraintException()
                Catch
                    txtLog.Text += "-- Skipps " & n.Tag.ToString() & " because it has already been responded before" & vbCrLf
                    Continue For
                End Try
                txtLog.Text += "-- Responding " & n.Tag.ToString() & vbCrLf
                wb.Navigate(n.Tag.ToString())
                ' The loop pumps messages until the post page has loaded. A stop jumps to FINISH,
                ' which skips the Finished message but still re-enables the buttons.
                While wb.ReadyState <> WebBrowserReadyState.Complete
                    Windows.Forms.Application.DoEvents()
                    If Active = False Then GoTo FINISH
                End While
                Dim doc As HtmlDocument = wb.Document
                Dim elems As HtmlElementCollection = doc.GetElementsByTagName("input")
                Dim respondBtn As HtmlElement = Nothing
                ' The first input whose value matches the button caption is used.
                For Each button As HtmlElement In elems
                    If button.GetAttribute("value") = "Respond >" Then
                        respondBtn = button
                        Exit For
                    End If
                Next
                If respondBtn IsNot Nothing Then
                    ' After the click, the loop spins while the state is still Complete. It ends
                    ' when the navigation starts or when the page already shows the item-number
                    ' prompt.
                    respondBtn.InvokeMember("click")
                    While wb.ReadyState = WebBrowserReadyState.Complete
                        Windows.Forms.Application.DoEvents()
                        If Active = False Then GoTo FINISH
                        doc = wb.Document
                        elems = doc.All
                        pageHtml = elems.Item(0).InnerHtml
                        ' If pageHtml is Nothing, the text counts as not found. Only a match at a
                        ' position above 0 exits the loop.
                        If Not CBool(IIf(pageHtml Is Nothing, True, pageHtml.IndexOf("Enter the item number of an item that is already listed for sale on eBay", 0, StringComparison.InvariantCultureIgnoreCase) <= 0)) Then Exit While
                    End While
                    ' The loop then waits for the new page to finish loading before its inputs are
                    ' read.
                    While wb.ReadyState <> WebBrowserReadyState.Complete
                        Windows.Forms.Application.DoEvents()
                        If Active = False Then GoTo FINISH
                    End While
                    doc = wb.Document
                    respondBtn = doc.GetElementById("ItemId")
                    ' The item number is set by element id here and again by name in the loop
                    ' below, so either form of the field receives it.
                    If respondBtn IsNot Nothing Then respondBtn.SetAttribute("value", drpItemNumbers.Text)
                    elems = doc.GetElementsByTagName("input")
                    respondBtn = Nothing

                    For Each button As HtmlElement In elems
                        ' There is no Exit For, so the last matching button wins, and every ItemId
                        ' input is still filled.
                        If button.GetAttribute("value") = "Respond To Post >" Then
                            respondBtn = button
                        End If
                        If button.Name = "ItemId" Then
                            button.SetAttribute("value", drpItemNumbers.Text)
                            button.InnerText = drpItemNumbers.Text
                        End If
                    Next
                    If respondBtn IsNot Nothing Then
                        respondBtn.InvokeMember("click")
                        While wb.ReadyState = WebBrowserReadyState.Complete
                            Windows.Forms.Application.DoEvents()
                            If Active = False Then GoTo FINISH
                            doc = wb.Document
                            elems = doc.All
                            pageHtml = elems.Item(0).InnerHtml
                            If Not CBool(IIf(pageHtml Is Nothing, True, pageHtml.IndexOf("Congratulations,", 0, StringComparison.InvariantCultureIgnoreCase) <= 0)) Then Exit While
                        End While
                        While wb.ReadyState <> WebBrowserReadyState.Complete
                            Windows.Forms.Application.DoEvents()
                            If Active = False Then GoTo FINISH
                        End While
                        doc = wb.Document
                        elems = doc.All
                        pageHtml = elems.Item(0).InnerHtml
                        ' Success is judged only by the confirmation phrase in the final page.
                        ' Without it the post is logged as an error and not recorded, so a later
                        ' run tries it again.
                        If Not CBool(IIf(pageHtml Is Nothing, True, pageHtml.IndexOf("Congratulations,", 0, StringComparison.InvariantCultureIgnoreCase) <= 0)) Then
                            responded += 1
                            ' The parameter still holds this post.
                            cmd.CommandText = "insert into EB_Listings values(?)"
                            cmd.ExecuteNonQuery()
                        Else
                            txtLog.Text += "-- Some Error while Responding " & n.Tag.ToString() & vbCrLf
                        End If
                    Else
                        txtLog.Text += "-- Error while Responding " & n.Tag.ToString() & ". No Respond To Post Button found" & vbCrLf
                    End If
                Else
                    txtLog.Text += "-- Error while Responding " & n.Tag.ToString() & ". No Respond Button found" & vbCrLf
                End If
                ' Selecting the last character and scrolling to the caret keeps the newest log
                ' line visible.
                txtLog.Select(txtLog.Text.Length - 1, 1)
                txtLog.ScrollToCaret()
            End If
        Next n
        MessageBox.Show("Finished")
FINISH:
        btnStopFollowing.Enabled = False
        btnSearch.Enabled = True
        btnRespond.Enabled = True

    End Sub
    Private Sub btnStopFollowing_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStopFollowing.Click
        ' This only clears the flag. The responding loop notices it at its next DoEvents check and
        ' jumps to FINISH.
        Active = False
    End Sub
    Private Sub btnStop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStop.Click
        ' Search reads the flag between requests and pages. A request already in progress still
        ' finishes first.
        Active = False
    End Sub
    Private Sub txtadr_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
End Class
