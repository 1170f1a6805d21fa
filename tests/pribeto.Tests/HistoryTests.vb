''' <summary>
''' Checks the history list on four screens. The save button stores the current fields as one entry,
''' listed by a key field. Selecting an entry writes its stored fields back into the boxes. Each
''' test also saves with its key field or every field blank and expects no new entry. The SEC screen
''' still keeps an entry that has only a file number, listed under an empty name.
''' </summary>
Public Class HistoryTests

    <Fact>
    Public Sub FannieMaeSavesAnAddressAndPicksItBack()
        Using f As New fanimae
            f.Show()
            ' The spaces around the street are trimmed in both the list and the restored field.
            f.txtstrt.Text = "  12 Oak St "
            f.txtct.Text = "Austin"
            f.txtstate.Text = "TX"
            f.txtzip.Text = "73301"
            f.txtunit.Text = "4B"
            f.Button2.PerformClick()
            f.txtstrt.Text = ""
            ' The street is blank while city, state, zip and unit are still filled, and no entry
            ' is added, so the street is required.
            f.Button2.PerformClick()
            f.txtstrt.Text = "9 Elm Rd"
            f.txtct.Text = "Reno"
            f.Button2.PerformClick()
            Assert.Equal({"12 Oak St", "9 Elm Rd"}, f.lsthstr.Items.Cast(Of String).ToArray())
            f.lsthstr.SelectedIndex = 0
            ' Entry 0 brings back all five fields of the first save, although the boxes now hold 9
            ' Elm Rd and Reno.
            Assert.Equal({"12 Oak St", "Austin", "TX", "73301", "4B"}, {f.txtstrt.Text, f.txtct.Text, f.txtstate.Text, f.txtzip.Text, f.txtunit.Text})
        End Using
    End Sub

    <Fact>
    Public Sub FreddieMacSavesAPersonAndPicksItBack()
        Using f As New fredmac
            f.Show()
            Dim boxes = {f.txtfirst, f.txtlast, f.txthnum, f.txtstreet, f.txtcity, f.txtstate, f.txtzip, f.txtsnum}
            Dim values = {"Ann", "Lee", "12", "Oak St", "Austin", "TX", "73301", "123-45-6789"}
            For i = 0 To boxes.Length - 1
                boxes(i).Text = values(i)
            Next
            f.Button2.PerformClick()
            For Each box In boxes
                box.Text = ""
            Next
            f.Button2.PerformClick()
            f.txtfirst.Text = "Bob"
            f.Button2.PerformClick()
            ' The list shows first names only.
            Assert.Equal({"Ann", "Bob"}, f.lsthstr.Items.Cast(Of String).ToArray())
            f.lsthstr.SelectedIndex = 0
            Assert.Equal(values, boxes.Select(Function(b) b.Text).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub SecuritizationSearchSavesTrimmedTermsOnly()
        Using f As New Form2
            f.Show()
            f.key.Text = " ACMR "
            f.Button2.PerformClick()
            f.key.Text = "   "
            f.Button2.PerformClick()
            Assert.Equal({"ACMR"}, f.lsthstr.Items.Cast(Of String).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub SecSearchSavesEachEntryWithItsMode()
        Using f As New Form3
            f.Show()
            f.cnm.Text = "Blue River"
            f.state.Text = "CA"
            f.country.Text = "US"
            f.sic.Text = "3674"
            ' The mode option checked at save time is stored with the entry and restored with it.
            f.only.Checked = True
            f.save.PerformClick()
            f.cnm.Text = ""
            f.filenum.Text = "001-14402"
            f.include.Checked = True
            f.save.PerformClick()
            f.filenum.Text = ""
            ' Every field is blank here and nothing is saved, whereas the previous save, with only
            ' a file number, was kept.
            f.save.PerformClick()
            Assert.Equal({"Blue River", ""}, f.lsthstr.Items.Cast(Of String).ToArray())
            f.lsthstr.SelectedIndex = 0
            ' The file number comes back empty because it was empty when entry 0 was saved.
            Assert.Equal({"Blue River", "", "CA", "US", "3674"}, {f.cnm.Text, f.filenum.Text, f.state.Text, f.country.Text, f.sic.Text})
            Assert.True(f.only.Checked)
            f.lsthstr.SelectedIndex = 1
            Assert.Equal("001-14402", f.filenum.Text)
            Assert.True(f.include.Checked)
        End Using
    End Sub
End Class
