''' <summary>
''' Groups a name, address and security number as eight public string fields, all set in one step by
''' the constructor.
''' </summary>
Public Class fmacinfo
    Public firstname, lastname, house, street, city, state, zipcode, securitynum As String
    ''' <summary>
    ''' Every parameter is a String, so arguments passed in the wrong order still compile and land
    ''' in the wrong fields.
    ''' </summary>
    Public Sub New(ByVal fnm As String, ByVal lnm As String, ByVal hn As String, ByVal strt As String, ByVal ct As String, ByVal statst As String, ByVal zipst As String, ByVal secn As String)
        firstname = fnm
        lastname = lnm
        house = hn
        street = strt
        city = ct
        state = statst
        zipcode = zipst
        securitynum = secn
    End Sub
End Class
