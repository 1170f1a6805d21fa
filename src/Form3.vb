''' <summary>
''' Builds an SEC EDGAR company search from the text boxes and a three-way ownership option, runs it
''' in the embedded browser, and keeps a history of saved searches. The radio-button handlers keep
''' modes matched to the checked option, starting from "exclude" on load, and both search and save
''' read the current box text and modes. Saving adds a secinfo at infossec(index) and its company
''' name to lsthstr, so list position n lines up with infossec(n). Selecting a list entry copies
''' that record back into the boxes and option.
''' </summary>
Public Class Form3
    ''' <summary>
    ''' Sent unescaped as the owner query value, so it must stay one of the plain words "include",
    ''' "exclude" or "only".
    ''' </summary>
    Dim modes As String
    Dim index As Integer = 0
    ''' <summary>
    ''' Holds 10001 entries, indexes 0 to 10000, until save_Click grows it; index is the next free slot.
    ''' </summary>
    Dim infossec(10000) As secinfo
    ''' <summary>
    ''' Each text field is escaped with Uri.EscapeDataString before Navigate. The loop then pumps
    ''' messages with DoEvents until ReadyState is Complete, so the form stays responsive while this
    ''' call blocks, with a Cross cursor during the wait.
    ''' </summary>
    Private Sub secsearch(ByVal cnnm As String, ByVal filenumber As String, ByVal statenm As String, ByVal countrynm As String, ByVal sicinf As String, ByVal mode As String)
        Try
            wb.Navigate("http://www.sec.gov/cgi-bin/browse-edgar?company=" + Uri.EscapeDataString(cnnm) + "&match=&CIK=&filenum=" + Uri.EscapeDataString(filenumber) + "&State=" + Uri.EscapeDataString(statenm) + "&Country=" + Uri.EscapeDataString(countrynm) + "&SIC=" + Uri.EscapeDataString(sicinf) + "&owner=" + mode + "&Find=Find+Companies&action=getcompany")
            While wb.ReadyState <> WebBrowserReadyState.Complete
                Me.Cursor = Cursors.Cross
                Application.DoEvents()
            End While
            Me.Cursor = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub
    Private Sub search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles search.Click
        secsearch(cnm.Text.Trim(), filenum.Text.Trim(), state.Text.Trim(), country.Text.Trim(), sic.Text.Trim(), modes)


    End Sub

    Private Sub save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save.Click
        ' A record is kept only when the trimmed company name or file number is non-blank; state,
        ' country or SIC alone are not enough.
        If cnm.Text.Trim() <> "" Or filenum.Text.Trim() <> "" Then
            ' Once index passes the upper bound, the array grows to exactly index+1 slots. For
            ' example, index 10001 gives bounds 0..10001, so every later save resizes again.
            If index > UBound(infossec) Then ReDim Preserve infossec(index)
            infossec(index) = New secinfo(cnm.Text.Trim(), filenum.Text.Trim(), state.Text.Trim(), country.Text.Trim(), sic.Text.Trim(), modes)
            lsthstr.Items.Add(infossec(index).comname)
            index = index + 1
        End If
    End Sub

    Private Sub lsthstr_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsthstr.SelectedIndexChanged
        Dim n As Integer = lsthstr.SelectedIndex
        cnm.Text = infossec(n).comname
        filenum.Text = infossec(n).filenum
        country.Text = infossec(n).countrystr
        state.Text = infossec(n).statestr
        sic.Text = infossec(n).sicstr
        ' Checking a radio button fires its CheckedChanged handler, which resets modes. Any stored
        ' mode other than include or exclude restores as only.
        If infossec(n).modes = "include" Then
            include.Checked = True
        ElseIf infossec(n).modes = "exclude" Then
            exclude.Checked = True
        Else
            only.Checked = True
        End If
    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        modes = "exclude"
    End Sub

    Private Sub include_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles include.CheckedChanged
        If include.Checked Then
            modes = "include"
        End If
    End Sub

    Private Sub exclude_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exclude.CheckedChanged
        If exclude.Checked Then
            modes = "exclude"
        End If
    End Sub

    Private Sub only_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles only.CheckedChanged
        If only.Checked Then
            modes = "only"
        End If
    End Sub
End Class
