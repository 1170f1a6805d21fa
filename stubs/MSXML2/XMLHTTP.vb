' Stand-in for the MSXML2 COM library's XMLHTTP: makes the request for real with .NET's WebRequest, synchronously.
Namespace MSXML2
    Public Class XMLHTTP
        Private request As System.Net.WebRequest

        Public Property responseText As String

        ''' <summary>
        ''' Prepares the request; it is sent synchronously, as the program asks with async False.
        ''' </summary>
        Public Sub open(ByVal method As String, ByVal url As String, Optional ByVal async As Object = False)
            request = System.Net.WebRequest.Create(url)
            request.Method = method
        End Sub

        ''' <summary>
        ''' As with XMLHTTP, an HTTP error status still gives its page as the response text.
        ''' </summary>
        Public Sub send(Optional ByVal body As Object = Nothing)
            Dim response As System.Net.WebResponse
            Try
                response = request.GetResponse()
            Catch ex As System.Net.WebException When ex.Response IsNot Nothing
                response = ex.Response
            End Try
            Using reader As New System.IO.StreamReader(response.GetResponseStream())
                responseText = reader.ReadToEnd()
            End Using
            response.Close()
        End Sub
    End Class
End Namespace
