' Automates a loan lookup web page from a form. The address fields fill the page's inputs, and the
' page's captcha image is downloaded for the user to read and type in. The page is then submitted
' and its answer text shown. Each wait spins Application.DoEvents until a timer tick or the
' download-completed handler clears a flag. A separate history array and list box store entered
' addresses for reuse.
Imports System.ComponentModel
Imports System.Net
Imports System.IO

Public Class fanimae

    '------ Main(declaration) Code : ------------

#Region "Variables"

    Private hdoc As HtmlDocument
    Private helem As HtmlElement
    ''' <summary>
    ''' Next free slot in infofmae, which is also the count of saved addresses.
    ''' </summary>
    Dim index As Integer = 0
    Dim infofmae(1000) As frmainfo

    Public WithEvents wc As New WebClient
    ''' <summary>
    ''' Set after an async download starts; cleared only by wc_DownloadFileCompleted, which ends the
    ''' wait loop in search.
    ''' </summary>
    Dim isdloading As Boolean = False

#End Region

    '------ Form Code : ----------------

#Region "Form Code ------------"

#Region "Form Load and File Menu stuffs..."

    Private Sub search(ByVal strt As String, ByVal ct As String, ByVal stt As String, ByVal zcode As String, ByVal unt As String)

        'navigate to Fannie Mae site...
        wb2.Navigate("http://www.fanniemae.com/loanlookup/")
        tmrload.Enabled = True

        ' Spins the message loop until tmrload ticks after 14000 ms, so wb2 keeps loading, and
        ' then on until the page has finished loading.
        While tmrload.Enabled OrElse wb2.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
        End While


        Cursor = Cursors.Default


        hdoc = wb2.Document

        ' Each of these ids must exist on the loaded page, because SetAttribute is called on the
        ' result without a check.
        helem = hdoc.GetElementById("streetAddr")
        helem.SetAttribute("value", strt)

        helem = hdoc.GetElementById("unit")
        helem.SetAttribute("value", unt)

        helem = hdoc.GetElementById("city")
        helem.SetAttribute("value", ct)
        helem = hdoc.GetElementById("stateDD")
        helem.SetAttribute("value", stt)

        helem = hdoc.GetElementById("zip")
        helem.SetAttribute("value", zcode)

        helem = hdoc.GetElementById("confirm")
        helem.SetAttribute("checked", "true")

        helem = hdoc.GetElementById("recaptcha_image")

        If helem = Nothing Then
            MsgBox(System.DateTime.Now & " ----> An error occured, recaptcha image not found, going to error handler...")
            Exit Sub
        End If

        Dim txt As String = helem.InnerHtml

        If txt <> "" Then

            ' Skips past "src=" and the opening quote. For txt = <img src="abc">, IndexOf gives 5,
            ' so srcstart is 10 and the next quote at 13 yields "abc".
            Dim srcstart As Integer = txt.IndexOf("src=") + "src=".Length + 1
            Dim srcstop As Integer = txt.IndexOf(Chr(34), srcstart)

            Dim srcurl As String = txt.Substring(srcstart, srcstop - srcstart)

            Dim words() As String = txt.Split(" ")

            ' Falls back to an empty string when the HTML has fewer than four space-separated
            ' words. The result is only written to debug output.
            Dim srcWord As String = If(words.Length > 3, words(3), "")

            Dim quotedSrc As String = srcWord.Replace("src=", "")

            Dim unquotedSrc As String = quotedSrc.Replace(Chr(34), "")

            Debug.WriteLine(srcurl)
            Debug.WriteLine(srcWord)
            Debug.WriteLine(unquotedSrc)

            ' Removes the previous captcha so it cannot be shown in place of the new one.
            If System.IO.File.Exists("image.jpg") Then
                System.IO.File.Delete("image.jpg")
            End If

            Try

                ' A new client is needed each time, because the completion handler sets wc to
                ' Nothing. Assigning the WithEvents field re-attaches the handler.
                wc = New WebClient
                wc.DownloadFileAsync(New Uri(srcurl), "image.jpg")
                ' Setting the flag after the call still works, because the completion event is
                ' posted to this UI thread and runs only inside DoEvents.
                isdloading = True

                While isdloading
                    System.Windows.Forms.Application.DoEvents()
                End While

            Catch ex As Exception
                MsgBox(System.DateTime.Now & " ----> An error occured, captcha image not downloaded: " & ex.Message)
                Exit Sub
            End Try


            ' The download wrote to the working directory, so this path shows the new image only
            ' when that folder is the startup folder.
            pb.ImageLocation = Application.StartupPath & "\" & "image.jpg"

            ' InputBox returns an empty string on Cancel, and that empty value is still submitted.
            Dim genCpt As String = InputBox("Enter the captcha displayed in the captcha box")

            helem = hdoc.GetElementById("recaptcha_response_field")

            helem.SetAttribute("value", genCpt)

            helem = hdoc.GetElementById("search")

            helem.Focus()

            helem.InvokeMember("click")

            ' A fixed delay stands in for waiting on the result page. tmrwait_Tick disables the
            ' timer to end the loop.
            tmrwait.Enabled = True

            While tmrwait.Enabled
                Application.DoEvents()
            End While

            ' The click loaded the answer page, so the document is read again.
            hdoc = wb2.Document
            helem = hdoc.GetElementById("TheAnswer")

            wb.DocumentText = helem.InnerText

        End If


    End Sub

    Private Sub fanimae_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Shows any captcha image left from an earlier run.
        pb.ImageLocation = Application.StartupPath & "\" & "image.jpg"

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        search(txtstrt.Text.Trim, txtct.Text.Trim, txtstate.Text.Trim, txtzip.Text.Trim, txtunit.Text.Trim)
    End Sub

    Private Sub wc_DownloadFileCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles wc.DownloadFileCompleted
        wc = Nothing
        isdloading = False
    End Sub

    Private Sub tmrwait_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrwait.Tick
        ' Acts as a one-shot timer, since the wait loop in search watches Enabled.
        tmrwait.Enabled = False
    End Sub


    Private Sub tmrload_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrload.Tick
        tmrload.Enabled = False
    End Sub

#End Region

#Region "Button 2 functions..."
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If txtstrt.Text.Trim <> "" Then
            ' The array starts with slots 0 to 1000 and grows when full, and index only grows. List
            ' items are added only here and in the same order, so list position equals array index.
            If index > UBound(infofmae) Then ReDim Preserve infofmae(index)
            infofmae(index) = New frmainfo(txtstrt.Text.Trim, txtct.Text.Trim, txtstate.Text.Trim, txtzip.Text.Trim, txtunit.Text.Trim)
            lsthstr.Items.Add(infofmae(index).street)
            index = index + 1
        End If
    End Sub


    Private Sub lsthstr_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsthstr.SelectedIndexChanged
        Dim inumber As Integer = lsthstr.SelectedIndex
        ' Copies the saved address back into the text boxes so Button1 can search it again.
        txtstrt.Text = infofmae(inumber).street
        txtct.Text = infofmae(inumber).city
        txtstate.Text = infofmae(inumber).state
        txtunit.Text = infofmae(inumber).unit
        txtzip.Text = infofmae(inumber).zipcode
    End Sub

#End Region

#End Region

End Class
