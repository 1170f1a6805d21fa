Friend Module FormTesting

    ''' <summary>
    ''' Runs the click while a timer closes the modal box that it opens; returns that box.
    ''' </summary>
    Friend Function CloseDialogOf(ByVal click As Action) As Form
        Dim box As Form = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Modal)
                                   If box IsNot Nothing Then
                                       timer.Stop()
                                       box.Close()
                                   End If
                               End Sub
        timer.Start()
        click()
        timer.Dispose()
        Return box
    End Function

    ''' <summary>
    ''' The text of a message box that CloseDialogOf returned (Mono's message box keeps it in msgbox_text).
    ''' </summary>
    Friend Function MessageOf(ByVal box As Form) As String
        Return box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
    End Function

    Private sites As Net.HttpListener

    ''' <summary>
    ''' Starts the sites' stand-in once and sends the program's web requests to it, as http_proxy does;
    ''' web browsers made after this load pages through the stand-in browser engine.
    ''' </summary>
    Friend Sub UseSites()
        If sites Is Nothing Then
            Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
            Dim port = New Random().Next(20000, 40000)
            sites = Global.sites.SitesServer.Start(port)
            Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & port)
        End If
    End Sub

    Friend Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return form.Controls.Find(name, True).Single()
    End Function
End Module
