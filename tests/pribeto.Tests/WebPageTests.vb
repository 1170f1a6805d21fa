''' <summary>
''' Exercises the search screens and the captcha form by setting their fields and clicking their
''' buttons the way a user would, then reading what their browser controls show. The constructor
''' calls UseSites, and because xUnit builds a new instance for every fact, that call runs before
''' each one.
''' </summary>
Public Class WebPageTests

    Public Sub New()
        UseSites()
    End Sub

    <Fact>
    Public Sub SecuritizationSearchSetsTheTipForEachKindOfPage()
        Using f As New Form2
            f.Show()
            ' The key is typed in lower case with surrounding spaces, yet the filings page for the
            ' upper-case symbol is expected, so the search has to accept both.
            f.key.Text = " blrv "
            f.Button1.PerformClick()
            Assert.Equal("Select a document of a specific date", f.lblin.Text)
            Assert.Contains("Blue River Energy Corp (BLRV) - SEC Filings", f.wb.DocumentText)
            f.key.Text = "river"
            f.Button2.PerformClick()
            f.Button1.PerformClick()
            Assert.Equal("Select a company", f.lblin.Text)
            Assert.Contains("Blue River Semiconductor Inc", f.wb.DocumentText)
            f.key.Text = "ACMR"
            f.Button1.PerformClick()
            Assert.Equal("Select a document of a specific date", f.lblin.Text)
            ' Index 0 of the history list yields "river" rather than the later "ACMR", and setting
            ' the selection alone refills both the key and the tip.
            f.lsthstr.SelectedIndex = 0
            Assert.Equal("river", f.key.Text)
            Assert.Equal("Select a company", f.lblin.Text)
            f.key.Text = "no such company"
            f.Button1.PerformClick()
            Assert.Contains("No companies were found", f.wb.DocumentText)
            Assert.Equal("Select a company", f.lblin.Text)
            f.key.Text = "B&R"
            f.Button1.PerformClick()
            ' The ampersand shows up entity-escaped in the page source, and the absence of the
            ' other matches shows that the key was not cut off at the "&".
            Assert.Contains("B&amp;R Holdings Inc (BRHL)", f.wb.DocumentText)
            Assert.DoesNotContain("Blue River", f.wb.DocumentText)
        End Using
    End Sub

    <Fact>
    Public Sub SecSearchReachesThePageForWhatWasTyped()
        Using f As New Form3
            f.Show()
            f.cnm.Text = "blue"
            f.state.Text = "CA"
            f.only.Checked = True
            f.search.PerformClick()
            Assert.Contains("company=blue&", f.wb.Url.ToString)
            Assert.Contains("Ownership reports: only", f.wb.DocumentText)
            Assert.Contains("Blue River Semiconductor Inc", f.wb.DocumentText)
            Assert.DoesNotContain("Blue River Energy Corp", f.wb.DocumentText)
            f.cnm.Text = "B&R"
            f.state.SelectedIndex = -1
            f.search.PerformClick()
            Assert.Contains("B&amp;R Holdings Inc", f.wb.DocumentText)
            Assert.DoesNotContain("Blue River", f.wb.DocumentText)
        End Using
    End Sub

    <Fact>
    Public Sub CaptchaReloadsClearsAndKeepsTheAnswerOnDone()
        Dim captcha = CaptchaManager.Default.frmCaptcha
        captcha.Show()
        Dim answer = Find(Of TextBox)(captcha, "txtCaptcha")
        answer.Text = "typed before"
        captcha.ImageUrl = "http://www.secinfo.com/$/Search.asp?Find=HRTH"
        Assert.Equal("", answer.Text)
        Dim browser = Find(Of WebBrowser)(captcha, "wb")
        ' DocumentText is read only after loading completes, so the loop pumps the message queue
        ' until the ready state reaches Complete.
        While browser.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
        End While
        Assert.Contains("Hearthstone Foods Inc", browser.DocumentText)
        answer.Text = "x7k2"
        Assert.Null(captcha.CaptchaText)
        Find(Of Button)(captcha, "btnDone").PerformClick()
        Assert.Equal("x7k2", captcha.CaptchaText)
        Assert.False(captcha.Visible)
    End Sub
End Class
