Public Class fredmac
    Dim hdoc As HtmlDocument
    Dim helem As HtmlElement
    Dim index As Integer = 0

    ''' <summary>
    ''' Loads the lookup page in wb2, fills its fields by element id, submits it, then copies the
    ''' result page into wb.
    ''' </summary>
    Private Sub search(ByVal fnm As String, ByVal lnm As String, ByVal hn As String, ByVal strt As String, ByVal ct As String, ByVal statst As String, ByVal zipst As String, ByVal secn As String)

        wb2.Navigate("https://ww3.freddiemac.com/corporate/")
        ' Waits for the previous page's Complete state to clear, so the next loop cannot exit
        ' before the new page starts loading.
        While wb2.ReadyState = WebBrowserReadyState.Complete
            Me.Cursor = Cursors.Cross
            Application.DoEvents()
        End While
        While wb2.ReadyState <> WebBrowserReadyState.Complete
            Me.Cursor = Cursors.Cross
            Application.DoEvents()
        End While
        Me.Cursor = Cursors.Default

        hdoc = wb2.Document

        helem = hdoc.GetElementById("FName")
        helem.SetAttribute("value", fnm)
        helem = hdoc.GetElementById("LName")
        helem.SetAttribute("value", lnm)

        helem = hdoc.GetElementById("address_num")
        helem.SetAttribute("value", hn)
        helem = hdoc.GetElementById("address")
        helem.SetAttribute("value", strt)
        helem = hdoc.GetElementById("city")
        helem.SetAttribute("value", ct)
        helem = hdoc.GetElementById("State")
        helem.SetAttribute("value", statst)
        helem = hdoc.GetElementById("zip")
        helem.SetAttribute("value", zipst)
        helem = hdoc.GetElementById("SSN")
        helem.SetAttribute("value", secn)

        helem = hdoc.GetElementById("Verify")
        helem.SetAttribute("checked", "true")

        Dim hel As Windows.Forms.HtmlElementCollection = hdoc.All
        For Each helmt As HtmlElement In hel
            ' Clicks only the first element whose value contains "Submit"; the match is
            ' case-sensitive.
            If helmt.GetAttribute("value").Contains("Submit") Then
                helmt.Focus()
                helmt.InvokeMember("click")
                Exit For
            End If
        Next

        ' Same two-stage wait as before, here for the page loaded by the submit click; the first
        ' stage gives up after 6000 ms, as when no Submit element was found or clicking it did not
        ' navigate.
        Dim waited As Stopwatch = Stopwatch.StartNew()
        While wb2.ReadyState = WebBrowserReadyState.Complete AndAlso waited.ElapsedMilliseconds < 6000
            Me.Cursor = Cursors.Cross
            Application.DoEvents()
        End While
        While wb2.ReadyState <> WebBrowserReadyState.Complete
            Me.Cursor = Cursors.Cross
            Application.DoEvents()
        End While
        Me.Cursor = Cursors.Default
        wb.DocumentText = wb2.DocumentText
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        search(txtfirst.Text.Trim, txtlast.Text.Trim, txthnum.Text.Trim, txtstreet.Text.Trim, txtcity.Text.Trim, txtstate.Text.Trim, txtzip.Text.Trim, txtsnum.Text.Trim)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If txtfirst.Text.Trim <> "" Then
            ' Array slot and list position advance together, so list item i always maps to
            ' infofmac(i); the array grows when full.
            If index > UBound(infofmac) Then ReDim Preserve infofmac(index)
            infofmac(index) = New fmacinfo(txtfirst.Text.Trim, txtlast.Text.Trim, txthnum.Text.Trim, txtstreet.Text.Trim, txtcity.Text.Trim, txtstate.Text.Trim, txtzip.Text.Trim, txtsnum.Text.Trim)

            lsthstr.Items.Add(infofmac(index).firstname)
            index += 1
        End If
    End Sub

    ''' <summary>
    ''' Upper bound 1000 gives slots 0 to 1000, 1001 entries, until Button2_Click grows it.
    ''' </summary>
    Dim infofmac(1000) As fmacinfo
    Private Sub lsthstr_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsthstr.SelectedIndexChanged
        Dim sindex As Integer = lsthstr.SelectedIndex
        txtfirst.Text = infofmac(sindex).firstname
        txtlast.Text = infofmac(sindex).lastname
        txtcity.Text = infofmac(sindex).city
        txtstate.Text = infofmac(sindex).state
        txthnum.Text = infofmac(sindex).house
        txtstreet.Text = infofmac(sindex).street
        txtzip.Text = infofmac(sindex).zipcode
        txtsnum.Text = infofmac(sindex).securitynum
    End Sub

End Class
