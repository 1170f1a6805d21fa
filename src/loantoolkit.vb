' Builds a monthly loan amortization plan on a form and can save it to a file. A change in any of
' the four inputs recalculates once all of them are valid. calculateresult gets the fixed payment
' from Pmt, then steps through the months, carrying each end balance into the next beginning
' balance and filling parallel arrays indexed by month. It appends one text row per month to the
' plan header captured at load. Amounts are rounded to cents up or down by the private Round
' helper, and Button1 writes the inputs, results and plan text to Export.csv.
Imports System.String
Imports System.IO

Public Class loantoolkit
    '
    Dim loan_amount As Double 'amount of loan
    ''' <summary>
    ''' Annual rate as a percent: 6 becomes a monthly rate of 6 / 12 / 100 = 0.005.
    ''' </summary>
    Dim anual_interest As Double
    Dim nop As Double 'number of payments
    Dim datestr(1000) As String 'date string
    Dim scheduled_payment As Double
    Dim total_interest As Double
    '
    Dim beg_bal(1000) As Double
    Dim scheduled_pm(1000) As Double
    Dim total_payment(1000) As Double
    Dim interest(1000) As Double
    Dim principal(1000) As Double
    Dim end_bal(1000) As Double
    ''' <summary>
    ''' Running interest total carried between loop iterations; calculateresult resets it so a
    ''' recalculation starts from zero.
    ''' </summary>
    Dim culmsum As Double = 0
    Dim culm_int(1000) As Double
    ''' <summary>
    ''' Plan box text as it was at load, reused as the header on each recalculation.
    ''' </summary>
    Dim initialstr As String

    ''' <summary>
    ''' With any input empty or invalid nothing is recalculated, and the previous plan stays shown.
    ''' </summary>
    Private Sub payment_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtla.TextChanged, sm.TextChanged, txtnop.TextChanged, air.TextChanged
        If Val(txtla.Text) > 0 Then
            If sm.Text Like "##/##" Then
                If Val(txtnop.Text) > 0 Then
                    If Val(air.Text) > 0 Then
                        calculateresult()
                    End If
                End If
            End If
        End If
    End Sub
    Public Sub calculateresult()
        culmsum = 0
        ' Restarting from the saved header keeps rows from piling up across recalculations.
        tbpp.Text = initialstr & Microsoft.VisualBasic.ControlChars.NewLine
        Dim str As String
        str = tbpp.Text
        loan_amount = Round(Val(txtla.Text), 2, RoundingDirection.Up)
        anual_interest = Val(air.Text)
        nop = Val(txtnop.Text)
        '
        Dim d As String
        Dim nom As Integer 'numb. of month
        Dim noy As Integer 'numb. of year
        d = sm.Text
        ' Pmt returns a negative amount for a positive loan, hence the minus sign; rounding up
        ' keeps payments from falling short. For example, 1000 at 12% over 12 payments gives
        ' 88.849…, which becomes 88.85.
        scheduled_payment = Round(-Pmt(anual_interest / 12 / 100, nop, loan_amount, 0, DueDate.EndOfPeriod), 2, RoundingDirection.Up)
        ' payment_TextChanged calls this only for an "mm/yy" start month, so the split and
        ' conversion succeed.
        nom = CType(d.Split("/")(0), Integer)
        noy = CType(d.Split("/")(1), Integer)
        For i As Integer = 0 To (nop - 1)
            'one loop will compute output of one month
            If i <= 0 Then
                beg_bal(i) = loan_amount
            Else
                beg_bal(i) = end_bal(i - 1)
            End If
            scheduled_pm(i) = scheduled_payment
            ' Interest is rounded down to the cent: a balance of 1000 at 0.01 monthly gives 10.00.
            interest(i) = Round(beg_bal(i) * (anual_interest / 12 / 100), 2, RoundingDirection.Down)
            ' In the last period the balance and its interest can be below the payment, so only
            ' they are paid.
            If scheduled_pm(i) <= beg_bal(i) + interest(i) Then
                total_payment(i) = scheduled_pm(i)
            Else
                total_payment(i) = beg_bal(i) + interest(i)
            End If
            principal(i) = Round(total_payment(i) - interest(i), 2, RoundingDirection.Down)
            ' The same test as the payment choice; after a reduced final payment the balance is
            ' set to exactly 0.
            If scheduled_pm(i) <= beg_bal(i) + interest(i) Then
                end_bal(i) = Round(beg_bal(i) - principal(i), 2, RoundingDirection.Down)
            Else
                end_bal(i) = 0
            End If
            culm_int(i) = Round(culmsum + interest(i), 2, RoundingDirection.Down)
            culmsum = culm_int(i)
            ' Pads single-digit months, so 3 prints as 03.
            If nom < 10 Then
                datestr(i) = "0" & nom & "/" & noy
            Else
                datestr(i) = nom & "/" & noy
            End If
            nom = nom + 1
            ' Rolls the month over after 12: 12/24 is followed by 01/25.
            If nom > 12 Then
                nom = 1
                noy = noy + 1
            End If
            ' Pads row numbers 1 to 9 to two digits so they line up with row 10 onward.
            If i < 9 Then
                str = str & "0" & i + 1 & "            " & datestr(i) & "                            " & beg_bal(i) & "                                    " & scheduled_pm(i) & _
                "                                    " & total_payment(i) & "                           " & principal(i) & "                   " & interest(i) & _
                "                " & end_bal(i) & "                           " & culm_int(i) & Microsoft.VisualBasic.ControlChars.NewLine
            Else
                str = str & i + 1 & "            " & datestr(i) & "                            " & beg_bal(i) & "                                    " & scheduled_pm(i) & _
                "                                    " & total_payment(i) & "                           " & principal(i) & "                   " & interest(i) & _
                "                " & end_bal(i) & "                           " & culm_int(i) & Microsoft.VisualBasic.ControlChars.NewLine
            End If
        Next
        '
        txtsp.Text = scheduled_payment
        ' The last month's cumulative interest is the loan's total interest.
        txtti.Text = culm_int(nop - 1)
        tbpp.Text = str 'update payment plan
    End Sub
    Private Sub loantoolkit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Runs before any input change can trigger calculateresult, so the header is captured
        ' first.
        initialstr = tbpp.Text
    End Sub

    Public Function RoundUp(ByVal value As Double, ByVal precision As Int32) As Double
        Return Round(value, precision, RoundingDirection.Up)
    End Function

    Public Function RoundDown(ByVal value As Double, ByVal precision As Int32) As Double
        Return Round(value, precision, RoundingDirection.Down)
    End Function

    ''' <summary>
    ''' Scales by 10^precision as a Decimal, so that a binary value just off a cent (1.1 is stored as
    ''' 1.100000000000000088) is not moved a whole cent, takes the ceiling or floor, then scales
    ''' back. Example: 2.341 up to 2 places gives 234.1, then 235, then 2.35.
    ''' </summary>
    Private Function Round(ByVal value As Double, ByVal precision As Int32, ByVal roundingDirection As RoundingDirection) As Double
        Dim roundingFunction As RoundingFunction

        ' Up maps to Math.Ceiling and every other value to Math.Floor.
        If roundingDirection = RoundingDirection.Up Then
            roundingFunction = AddressOf System.Math.Ceiling
        Else
            roundingFunction = AddressOf System.Math.Floor
        End If

        value = CDec(value) * CDec(System.Math.Pow(10, precision))
        value = roundingFunction(value)
        Return value / System.Math.Pow(10, precision)

    End Function
    Public Sub exportresults()
        Dim str As String
        str = tbpp.Text
        'create or overwrite file
        If File.Exists("Export.csv") Then
            IO.File.Delete("Export.csv")
        End If
        'write file
        Dim SR As StreamWriter = File.CreateText("Export.csv")
        SR.WriteLine("Loan Amount:" & txtla.Text)
        SR.WriteLine("Anual Interest Rate:" & air.Text)
        SR.WriteLine("Loan period:" & txtnop.Text)
        SR.WriteLine("Start Date of Loan:" & sm.Text)
        SR.WriteLine("Scheduled Payment:" & txtsp.Text)
        SR.WriteLine("Total Interest:" & txtti.Text)
        SR.WriteLine("")
        SR.WriteLine("Proposed Payment Plan:")
        SR.WriteLine("")
        ' The plan is written as the same space-separated text shown in tbpp.
        SR.Write(str)
        SR.Close()
    End Sub
    Private Enum RoundingDirection As Integer
        Up = 0
        Down = 1
    End Enum
    ''' <summary>
    ''' Matches the Double overloads of Math.Ceiling and Math.Floor so Round can choose between
    ''' them.
    ''' </summary>
    Private Delegate Function RoundingFunction(ByVal value As Double) As Double

    ''' <summary>
    ''' Exports whatever the plan box and result boxes currently show.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        exportresults()
    End Sub
End Class
