' Stand-in for Internet Explorer, a host program that is not rebuilt: it only shows the address it was given.
Module iexplore
    Sub Main(ByVal args As String())
        System.Windows.Forms.MessageBox.Show(String.Join(" ", args), "iexplore")
    End Sub
End Module
