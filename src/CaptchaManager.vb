''' <summary>
''' Exposes one shared instance through Default; each instance, shared or not, gets its own
''' frmcaptcha.
''' </summary>
Public Class CaptchaManager
    Private Shared defaultInstance As CaptchaManager = New CaptchaManager()
    Public Shared ReadOnly Property [Default] As CaptchaManager
        Get
            Return defaultInstance
        End Get
    End Property

    ''' <summary>
    ''' Public, so callers can still create instances separate from the one Default returns.
    ''' </summary>
    Public Sub New()
    End Sub

    Public frmCaptcha As New frmcaptcha
End Class
