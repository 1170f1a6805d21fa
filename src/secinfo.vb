''' <summary>
''' Holds one SEC company search; the constructor stores each argument as given, unchecked.
''' </summary>
Public Class secinfo
    Public comname, filenum, statestr, countrystr, sicstr, modes As String

    Public Sub New(ByVal cnm As String, ByVal fnm As String, ByVal stt As String, ByVal cntry As String, ByVal sc As String, ByVal md As String)
        comname = cnm
        filenum = fnm
        statestr = stt
        countrystr = cntry
        sicstr = sc
        modes = md
    End Sub
End Class
