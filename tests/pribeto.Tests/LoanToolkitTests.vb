<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The assembly attribute above runs all test classes one at a time. They share process-wide state:
''' the current directory, PATH, the default web proxy and Database1.mdb.
''' </summary>
Public Class LoanToolkitTests

    ''' <summary>
    ''' 1000 at 12% a year (1% a month) over 3 payments from 11/24: Pmt 340.0221 rounds up to 340.03;
    ''' interest floors each month (10.00, 6.69, 3.36); the last payment is the 336.63 balance and its interest.
    ''' </summary>
    Private Shared Function OpenSchedule() As loantoolkit
        Dim f As New loantoolkit
        f.Show()
        f.txtla.Text = "1000"
        f.air.Text = "12"
        f.txtnop.Text = "3"
        ' Setting the start month completes the inputs, and the schedule appears without any
        ' button click; every later field change recalculates it the same way.
        f.sm.Text = "11/24"
        Return f
    End Function

    <Fact>
    Public Sub ScheduleIsWorkedOutByHandAcrossTheYearEnd()
        Using f = OpenSchedule()
            Assert.Equal("340.03", f.txtsp.Text)
            ' 10.00 + 6.69 + 3.36 = 20.05.
            Assert.Equal("20.05", f.txtti.Text)
            Dim rows = f.tbpp.Lines.Where(Function(l) l.Trim <> "").ToArray()
            Assert.StartsWith("No.", rows(0))
            Assert.Equal(4, rows.Length)
            ' Columns: number, month, opening balance, scheduled payment, payment, principal,
            ' interest, closing balance, cumulative interest; 340.03 - 10 = 330.03 principal and
            ' 1000 - 330.03 = 669.97.
            Assert.Equal({"01", "11/24", "1000", "340.03", "340.03", "330.03", "10", "669.97", "10"}, Cells(rows(1)))
            ' 669.97 × 1% = 6.6997 floors to 6.69; 340.03 - 6.69 = 333.34 principal.
            Assert.Equal({"02", "12/24", "669.97", "340.03", "340.03", "333.34", "6.69", "336.63", "16.69"}, Cells(rows(2)))
            ' The month rolls over the year end; 336.63 × 1% = 3.3663 floors to 3.36, and 336.63 +
            ' 3.36 = 339.99 clears the balance.
            Assert.Equal({"03", "01/25", "336.63", "340.03", "339.99", "336.63", "3.36", "0", "20.05"}, Cells(rows(3)))
            ' At 7% the first balance is 1000 - 331.40 = 668.60, which must not be floored a cent below.
            f.air.Text = "7"
            rows = f.tbpp.Lines.Where(Function(l) l.Trim <> "").ToArray()
            ' Changing only the rate recalculates: 1000 × 7% / 12 = 5.833 floors to 5.83.
            Assert.Equal({"01", "11/24", "1000", "337.23", "337.23", "331.4", "5.83", "668.6", "5.83"}, Cells(rows(1)))
            Assert.Equal({"03", "01/25", "335.27", "337.23", "337.22", "335.27", "1.95", "0", "11.68"}, Cells(rows(3)))
        End Using
    End Sub

    Private Shared Function Cells(ByVal row As String) As String()
        Return row.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact>
    Public Sub RecalculatesOnlyWhenEveryFieldIsUsable()
        Using f = OpenSchedule()
            Dim plan = f.tbpp.Text
            ' Each change makes a field unusable and none is undone, so the bad values accumulate.
            ' The following change to 4 payments must then leave the schedule untouched.
            For Each change As Action In {Sub() f.sm.Text = "1/25", Sub() f.sm.Text = "01/2025", Sub() f.sm.Text = "01-25", Sub() f.sm.Text = "ab/cd", Sub() f.air.Text = "0", Sub() f.txtnop.Text = "x", Sub() f.txtla.Text = "-5"}
                change()
                f.txtnop.Text = "4"
                Assert.Equal(plan, f.tbpp.Text)
            Next
            f.txtla.Text = "1000"
            ' Restoring the amount alone is not enough, because the rate 0 and the start ab/cd are
            ' still unusable.
            Assert.Equal(plan, f.tbpp.Text)
            f.air.Text = "12"
            f.sm.Text = "02/25"
            Assert.Contains("02/25", f.tbpp.Text)
            ' A header plus 4 rows, since the number of payments is still 4.
            Assert.Equal(5, f.tbpp.Lines.Count(Function(l) l.Trim <> ""))
        End Using
    End Sub

    <Fact>
    Public Sub ExportWritesTheScheduleToExportCsv()
        Dim folder = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(folder)
        Dim before = Environment.CurrentDirectory
        ' Export.csv is written to the current directory, so the test works in an empty temp
        ' folder and restores the directory in Finally.
        Environment.CurrentDirectory = folder
        Try
            ' A stale file shows that the export replaces the content rather than appending to it.
            File.WriteAllText("Export.csv", "old")
            Using f = OpenSchedule()
                f.Button1.PerformClick()
                Dim lines = File.ReadAllLines("Export.csv")
                ' Nine fixed lines of labelled inputs and results come before the schedule.
                Assert.Equal({"Loan Amount:1000", "Anual Interest Rate:12", "Loan period:3", "Start Date of Loan:11/24", "Scheduled Payment:340.03", "Total Interest:20.05", "", "Proposed Payment Plan:", ""}, lines.Take(9).ToArray())
                ' Blank lines are dropped on both sides so only row content is compared.
                Assert.Equal(f.tbpp.Lines.Where(Function(l) l <> "").ToArray(), lines.Skip(9).Where(Function(l) l <> "").ToArray())
            End Using
        Finally
            Environment.CurrentDirectory = before
        End Try
    End Sub
End Class
