''' <summary>
''' Drives the main form's menu and the about box as xUnit facts, each creating its form in a Using
''' block so it is disposed when the fact ends. Clicking menu items opens child windows, which the
''' first fact checks by caption, and the second fact reads the about box's labels directly.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub MenuOpensEachScreenInsideTheMainWindow()
        Using f As New Form1
            f.Show()
            For Each item In {f.LoanMenu, f.FannieMenu, f.FreddieMenu, f.SecuritizationMenu, f.SecMenu}
                item.PerformClick()
            Next
            ' MdiChildren is compared as an ordered array, so the captions must appear in the same
            ' order in which the menu items were clicked.
            Assert.Equal({"Loan Amortization Schedule Pro", "Fannie Mae Loan Lookup", "Freddie Mac Loan Lookup", "Securization Search", "Search SEC"}, f.MdiChildren.Select(Function(c) c.Text).ToArray())
            Assert.Equal("About Loan Ammortization Schedule Pro", CloseDialogOf(AddressOf f.AboutMenu.PerformClick).Text)
            Assert.Equal("About Loan Ammortization Schedule Pro", CloseDialogOf(AddressOf f.AboutBoxMenu.PerformClick).Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTheAssemblysFacts()
        Using f As New AboutBox1
            f.Show()
            Assert.Equal("About Loan Ammortization Schedule Pro", f.Text)
            Assert.Equal("Loan Ammortization Schedule Pro", f.LabelProductName.Text)
            Assert.Equal("Version 1.0.0.0", f.LabelVersion.Text)
            Assert.Equal("Copyright (C) 2010-11, all rights reserved.", f.LabelCopyright.Text)
            Assert.StartsWith("The Loan Ammortization Schedule Pro software is licensed", f.TextBoxDescription.Text)
        End Using
    End Sub
End Class
