''' <summary>
''' Holds one address; the constructor stores each argument as given, unchecked.
''' </summary>
Public Class frmainfo
    Public street As String
    Public city As String
    Public state As String
    Public zipcode As String
    Public unit As String

    Public Sub New(ByVal strt As String, ByVal ct As String, ByVal stt As String, ByVal zcode As String, ByVal unt As String)
        street = strt
        city = ct
        state = stt
        zipcode = zcode
        unit = unt
    End Sub
End Class
