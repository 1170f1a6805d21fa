''' <summary>
''' Shows a captcha image and collects the typed answer: setting ImageUrl loads the image into the
''' browser control and empties the text box, and Done copies the box into CaptchaText and closes,
''' so callers read CaptchaText after the form closes.
''' </summary>
Public Class frmcaptcha

#Region "Declaration"
    Public _imageurl As String
    Public _captchatext As String
#End Region

#Region "New Method"
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub
#End Region

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        ' CaptchaText is assigned only here, so closing the form any other way leaves its earlier
        ' value in place.
        CaptchaText = txtCaptcha.Text
        Me.Close()
    End Sub

    Public Property ImageUrl() As String
        Get
            Return _imageurl
        End Get
        Set(ByVal Value As String)
            _imageurl = Value
            wb.Navigate(_imageurl)
            txtCaptcha.Text = ""
        End Set
    End Property

    Public Property CaptchaText() As String
        Get
            Return _captchatext
        End Get
        Set(ByVal Value As String)
            _captchatext = Value
        End Set
    End Property

End Class
