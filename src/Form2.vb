' Runs searches of an online filing site in an embedded browser, keeps saved terms that rerun the
' search when clicked, and sets a hint label from phrases found in each loaded page.
Imports System.Windows.Forms
Imports DevComponents.DotNetBar

Public Class Form2

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Blank terms are not saved; duplicates are.
        If key.Text.Trim <> "" Then
            lsthstr.Items.Add(key.Text.Trim)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        search()
    End Sub
    Private Sub search()
        If key.Text.Trim = "" Then
            MsgBox("Enter a search term!")
            Exit Sub
        End If
        Try
            ' Escaping keeps spaces and symbols intact in the query string.
            wb.Navigate("http://www.secinfo.com/$/Search.asp?Find=" & Uri.EscapeDataString(key.Text.Trim))
            ' Pumps messages with DoEvents until the page reports Complete, so DocumentCompleted
            ' may fire inside this loop.
            Do While wb.ReadyState <> WebBrowserReadyState.Complete
                Me.Cursor = Cursors.Cross
                Application.DoEvents()
            Loop
            Me.Cursor = Cursors.Default

        Catch ex As Exception

        End Try

    End Sub

    Private Sub wb_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wb.DocumentCompleted
        Dim found As Boolean
        ' The ticker phrase wins; if neither phrase appears, the label keeps its previous text.
        found = wb.DocumentText.Contains("based upon Ticker/Symbol")

        If found = True Then

            lblin.Text = "Select a company"
        Else
            found = wb.DocumentText.Contains("SEC Filings")
            If found = True Then
                lblin.Text = "Select a document of a specific date"
            End If
        End If
    End Sub


    Private Sub lsthstr_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsthstr.SelectedIndexChanged
        ' Setting the textbox first makes the search use the clicked term.
        key.Text = lsthstr.SelectedItem.ToString
        search()
    End Sub
End Class
