''' <summary>
''' Acts as the container window that every screen opens inside. Each menu click builds a new
''' instance of its screen and hands it to OpenScreen, so clicking the same menu twice opens two
''' independent copies. The two about entries show a modal dialog owned by this window instead. That
''' dialog blocks the window until it is closed.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Every screen opens as a child inside this window.
    ''' </summary>
    Private Sub OpenScreen(ByVal screen As Form)
        ' WinForms throws on this assignment unless this form is an MDI container. It must come
        ' before Show so the screen never appears as a separate top-level window.
        screen.MdiParent = Me
        screen.Show()
    End Sub

    Private Sub LoanMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoanMenu.Click
        OpenScreen(New loantoolkit)
    End Sub

    Private Sub FannieMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FannieMenu.Click
        OpenScreen(New fanimae)
    End Sub

    Private Sub FreddieMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FreddieMenu.Click
        OpenScreen(New fredmac)
    End Sub

    Private Sub SecuritizationMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecuritizationMenu.Click
        OpenScreen(New Form2)
    End Sub

    Private Sub SecMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecMenu.Click
        OpenScreen(New Form3)
    End Sub

    Private Sub EbayMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EbayMenu.Click
        OpenScreen(New eBay)
    End Sub

    Private Sub AboutMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenu.Click
        About.ShowDialog(Me)
    End Sub

    Private Sub AboutBoxMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutBoxMenu.Click
        AboutBox1.ShowDialog(Me)
    End Sub
End Class
