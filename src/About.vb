''' <summary>
''' Form whose three link labels each open a fixed web address when clicked. Each handler builds a
''' new Process, sets the address as its file name and starts it. The Click events do the work, not
''' LinkClicked.
''' </summary>
Public Class About

    Private Sub LinkLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel1.Click
        Dim browser = New Process
        browser.StartInfo.FileName = "http://www.first-partner.example"
        ' Start uses the file name set just above, and the Process object is then dropped without
        ' being kept or waited on.
        browser.Start()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
    End Sub

    Private Sub LinkLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel2.Click
        Dim browser = New Process
        browser.StartInfo.FileName = "http://www.second-partner.example"
        browser.Start()
    End Sub

    Private Sub LinkLabel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel3.Click
        Dim browser = New Process
        browser.StartInfo.FileName = "http://www.third-partner.example"
        browser.Start()
    End Sub

End Class
