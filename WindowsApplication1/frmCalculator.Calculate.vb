' Holds the form's calculation logic. btnCalculate_Click reads CalcSelect to pick one of fifteen
' formulas, reads its inputs from Numeric1 to Numeric6, and writes results truncated to a fixed
' number of decimals into txtOutput1 to txtOutput3, in some cases also setting the AxCar1 and
' AxCar2 values. Every Numeric ValueChanged handler stores the new value in InitialValue under the
' current CalcSelect and then calls PerformClick, so any edit recalculates at once. Clicking
' Numeric3 to Numeric6 places txtFloating over that control and tags it with the control's number.
' txtFloating's TextChanged then writes the typed value back, which raises ValueChanged and so
' also recalculates.
Imports System.Math

Partial Public Class frmCalculator
    Inherits System.Windows.Forms.Form

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' Runs before the guards are checked, so it happens even when no branch matches and no
        ' output is written.
        ResetInputs()

        ' Each branch needs its guarded inputs above zero, so a zero or blank input silently skips
        ' the whole calculation.
        If CalcSelect = 1 And Val(Numeric1.Value) > 0 And Val(Numeric2.Value) > 0 And Val(Numeric3.Value) > 0 Then  'cubic inch

            Dim Displacement, BoreStrokeRatio

            ' Bore squared times pi/4 gives the bore area, multiplied by stroke and count; 4, 3.48
            ' and 8 give 349.847.
            Displacement = Val(Numeric1.Value) * Val(Numeric1.Value) * 3.14159 / 4 * Val(Numeric2.Value) * Val(Numeric3.Value)

            ' Int floors, so times 10, Int, divided by 10 keeps one decimal without rounding:
            ' 349.847 shows as 349.8.
            txtOutput1.Text = (Int(Displacement * 10)) / 10

            BoreStrokeRatio = Val(Numeric1.Value) / Val(Numeric2.Value)

            txtOutput2.Text = Int(BoreStrokeRatio * 100) / 100

            ' Per-cylinder volume, e.g. 349.847 / 8 = 43.73, shown as 43.7.
            txtOutput3.Text = Int(((Displacement / Val(Numeric3.Value)) * 10)) / 10

        ElseIf CalcSelect = 2 And Val(Numeric1.Value) > 0 And Val(Numeric2.Value) > 0 And Val(Numeric3.Value) > 0 And Val(Numeric4.Value) > 0 Then

            Dim BoreArea, SweptCI, GasketCI, ChamberCI, CompressionRatio, DomeCI, BoreStrokeRatio

            BoreArea = Val(Numeric1.Value) * Val(Numeric1.Value) * 3.14159 / 4

            SweptCI = BoreArea * Val(Numeric2.Value)

            ' Cylinder volume of the gasket opening from its bore (Numeric4) and thickness
            ' (Numeric5); Numeric5 and Numeric6 are outside the guard, so a zero simply drops that
            ' term.
            GasketCI = Val(Numeric4.Value) * Val(Numeric4.Value) * 3.14159 * Val(Numeric5.Value) / 4

            ' There are 16.387064 cubic centimetres per cubic inch, which puts these inputs in the
            ' same unit as SweptCI.
            ChamberCI = Val(Numeric3.Value) / 16.387064

            DomeCI = Val(Numeric6.Value) / 16.387064

            ' Swept plus clearance over clearance: bore 4, stroke 3.48, gasket 4.1 x 0.04, 64 cc
            ' chamber and no dome give 48.1645 / 4.4336 = 10.86.
            CompressionRatio = (SweptCI + GasketCI + ChamberCI - DomeCI) / (GasketCI + ChamberCI - DomeCI)

            txtOutput1.Text = Int((CompressionRatio * 100)) / 100

            BoreStrokeRatio = Val(Numeric1.Value) / Val(Numeric2.Value)

            txtOutput2.Text = Int((BoreStrokeRatio * 100)) / 100

            ' Times 80 then over 10 is eight times the single-cylinder SweptCI to one decimal,
            ' e.g. 43.7309 gives 349.8.
            txtOutput3.Text = Int((SweptCI * 80)) / 10

        ElseIf CalcSelect = 3 And Val(Numeric1.Value) > 0 And Val(Numeric2.Value) > 0 And Val(Numeric3.Value) > 0 Then

            Dim CompressionHeight

            ' Numeric3 minus half of Numeric1 minus Numeric2, e.g. 9.025 - 1.74 - 5.7 = 1.585,
            ' shown as 1.58.
            CompressionHeight = Val(Numeric3.Value) - (Val(Numeric1.Value) / 2) - Val(Numeric2.Value)

            txtOutput1.Text = Int(CompressionHeight * 100) / 100

        ElseIf CalcSelect = 4 And Val(Numeric1.Value) > 0 And Val(Numeric2.Value) > 0 And Val(Numeric3.Value) > 0 Then

            Dim GearRatio

            ' Numeric1 x Numeric3 / (Numeric2 x 336), e.g. 6000 x 28 / (120 x 336) = 4.1667, shown
            ' as 4.16.
            GearRatio = Val(Numeric1.Value) * Val(Numeric3.Value) / (Val(Numeric2.Value) * 336)

            txtOutput1.Text = Int(GearRatio * 100) / 100

            ' Reads back the truncated text (4.16, not 4.1667): 60000 / 249.6 = 240.38, floored to
            ' 240 and shown as 24.0. The next output turns Numeric2 into feet per second (120
            ' gives 176).
            txtOutput2.Text = Int((Val(Numeric1.Value) * 10) / (60 * CDbl(txtOutput1.Text))) / 10

            ' 1,000, rpm @ 80.6 MPH ET 8.89

            txtOutput3.Text = Int((Val(Numeric2.Value) * 5280) / 3600)

            AxCar1.Value = Numeric1.Value / 1000

            AxCar2.Value = Numeric2.Value

        ElseIf CalcSelect = 5 And Val(Numeric1.Value) > 0 And Val(Numeric2.Value) > 0 And Val(Numeric3.Value) > 0 Then

            ' 1,000 rpm @ 80.6 MPH ET 8.89

            Dim MPH

            ' Same expression as case 4 with Numeric2 as the divisor ratio: 6000 x 28 / (4.1 x
            ' 336) = 121.95.
            MPH = Val(Numeric1.Value) * Val(Numeric3.Value) / (Val(Numeric2.Value) * 336)

            txtOutput1.Text = Int(MPH * 100) / 100

            txtOutput2.Text = Int((Val(Numeric1.Value) * 10) / (60 * Val(Numeric2.Value))) / 10

            ' 1,000, rpm @ 80.6 MPH ET 8.89

            txtOutput3.Text = Int((CDbl(txtOutput1.Text) * 5280) / 3600)

            AxCar1.Value = Numeric1.Value / 1000

            ' The gauge gets the unrounded MPH, while the following text output uses the truncated
            ' value.
            AxCar2.Value = MPH

        ElseIf CalcSelect = 6 And Val(Numeric1.Value) > 0 And Val(Numeric2.Value) > 0 Then

            Dim FeetPerMinute

            ' Numeric1 x Numeric2 / 6, e.g. 3.48 and 6000 give 3480; txtOutput1 is left as
            ' ResetInputs made it.
            FeetPerMinute = Val(Numeric1.Value) * Val(Numeric2.Value) / 6

            txtOutput2.Text = Int((FeetPerMinute))

            ' Floor of a sixth then over 10 is about a sixtieth to one decimal: 3480 gives 58.0.
            txtOutput3.Text = Int(FeetPerMinute / 6) / 10

        ElseIf CalcSelect = 7 And Val(Numeric1.Value) > 0 And Val(Numeric2.Value) > 0 Then

            Dim Horsepower
            ' 400 and 5000 give 2,000,000 / 5252 = 380.8; the gauge shows Numeric2 in thousands.
            Horsepower = Val(Numeric1.Value) * Val(Numeric2.Value) / 5252

            txtOutput3.Text = Int(Horsepower * 10) / 10
            AxCar1.Value = Numeric2.Value / 1000

        ElseIf CalcSelect = 8 And Val(Numeric1.Value) > 0 And Val(Numeric2.Value) > 0 Then

            Dim Horsepower
            ' A fixed factor times both inputs, e.g. 100 and 2 give 51.5.
            Horsepower = 0.2575 * Val(Numeric1.Value) * Val(Numeric2.Value)

            txtOutput3.Text = Int(Horsepower * 10) / 10

        ElseIf CalcSelect = 9 And Val(Numeric1.Value) > 0 And Val(Numeric2.Value) > 0 Then

            Dim RPM
            ' Reverses case 7: 380.8 x 5252 / 400 = 5000, and the gauge shows 5.
            RPM = (Val(Numeric1.Value) * 5252) / Val(Numeric2.Value)

            txtOutput3.Text = Int(RPM)
            AxCar1.Value = RPM / 1000

        ElseIf CalcSelect = 10 And Val(Numeric1.Value) > 0 And Val(Numeric2.Value) > 0 Then

            ' Quarter-mile text goes to txtOutput2 and eighth-mile text goes to txtOutput3, both
            ' using the saved calibration factors.
            EstimateET(Val(Numeric1.Value), Val(Numeric2.Value), My.Settings.ETFactor, My.Settings.MPHFactor, txtOutput2, txtOutput3)

        ElseIf CalcSelect = 11 And Val(Numeric1.Value) > 0 And Val(Numeric2.Value) > 0 Then

            Dim SpeedFactor, CalcA, CalcB, CalcC, HP

            If opt14.Checked Then

                ' Undoes EstimateET's speed step: CalcB below is the ET that EstimateET would have
                ' produced, and CalcA strips the ET factor back to its CalcFactor.
                SpeedFactor = Val(Numeric1.Value) - 25 + (My.Settings.MPHFactor / 4)


                CalcB = 1347.5 / SpeedFactor

                CalcA = CalcB - (My.Settings.ETFactor / 20) + 5

                ' 229.783203125 is 6.125 cubed, so this reverses the cube root in EstimateET. With
                ' factors at 100, a speed of 102.11 and a weight of 3000 give about 300.
                HP = (Val(Numeric2.Value) * 229.783203125) / (CalcA ^ 3)

            Else

                SpeedFactor = Val(Numeric1.Value)

                ' Dividing by 0.8 first reverses the scaling EstimateET applies to its eighth-mile
                ' speed.
                CalcC = SpeedFactor / 0.8
                CalcC = CalcC - 25 + (My.Settings.MPHFactor / 4)
                CalcB = 1347.5 / CalcC
                CalcA = CalcB - (My.Settings.ETFactor / 20) + 5
                HP = (Val(Numeric2.Value) * 229.783203125) / (CalcA ^ 3)

            End If

            ' txtOutput2 gets 85% of the estimate and txtOutput3 gets the full value.
            txtOutput2.Text = Int(HP * 0.85)

            txtOutput3.Text = Int(HP)

        ElseIf CalcSelect = 12 And Val(Numeric1.Value) > 0 And Val(Numeric2.Value) > 0 And Val(Numeric3.Value) > 0 Then

            Dim CFM

            ' 350 x 6000 x 85 / 345600 = 516.49, shown as 516.
            CFM = Val(Numeric1.Value) * Val(Numeric2.Value) * Val(Numeric3.Value) / 345600
            txtOutput1.Text = Int(CFM)

        ElseIf CalcSelect = 13 And (Val(Numeric1.Value) > 0 And Val(Numeric2.Value) > 0) Then

            Dim BSFC, PoundsPerHour, CCPerMinute


            ' Falls back to 0.625 whenever neither optNA nor optTurbo is checked.
            If optNA.Checked = True Then
                BSFC = 0.5
            ElseIf optTurbo.Checked = True Then
                BSFC = 0.6
            Else
                BSFC = 0.625
            End If


            ' Numeric1 x BSFC / (Numeric2 x 0.8); for example 400 with optNA and 8 gives 200 / 6.4
            ' = 31.25, which becomes 328 after the 10.5 factor.
            PoundsPerHour = Val(Numeric1.Value) * BSFC / (Val(Numeric2.Value) * 0.8)

            CCPerMinute = PoundsPerHour * 10.5

            txtOutput3.Text = Int(PoundsPerHour * 100) / 100

            txtOutput2.Text = Int(CCPerMinute)


        ElseIf CalcSelect = 14 And (Val(Numeric1.Value) > 0 And Val(Numeric3.Value) > 0) Then


            Dim LoanAmount, YearlyRate, Months, PaymentsPerYear As Object, MonthlyFactor, Period

            Dim MonthlyPayment As Object

            Dim TotalPaid, InterestPaid, Payment


            LoanAmount = Val(Numeric1.Value)

            YearlyRate = Val(Numeric2.Value) / 100

            Months = Val(Numeric3.Value)

            ' Numeric2 is outside the guard; a zero rate would make MonthlyFactor exactly 1 and
            ' the payment formula 0/0, so it is nudged just above zero.
            If YearlyRate = 0 Then YearlyRate = 0.000001

            PaymentsPerYear = 12

            ' With PaymentsPerYear at 12 the exponent is 1, so MonthlyFactor is 1 plus the yearly rate
            ' over 12, for example 1.005 at 6%.
            MonthlyFactor = (1 + (YearlyRate / PaymentsPerYear)) ^ (PaymentsPerYear / 12)

            ' Annuity payment P x f^n x (f-1) / (f^n - 1), rounded to cents before the loop, so
            ' every total below is a multiple of the rounded payment.
            MonthlyPayment = Round((LoanAmount * (MonthlyFactor ^ Months) * (MonthlyFactor - 1)) / ((MonthlyFactor ^ Months) - 1), 2)


            TotalPaid = 0 : InterestPaid = 0

            For Period = 1 To Months

                Payment = MonthlyPayment - InterestPaid

                ' InterestPaid cancels out, so each pass adds exactly MonthlyPayment. After n
                ' passes TotalPaid is n monthly payments and InterestPaid is that total minus the
                ' principal. For example, 12000 at 6% over 12 gives 1032.80, 393.60 and 12393.60.
                TotalPaid = TotalPaid + InterestPaid + Payment

                InterestPaid = TotalPaid - LoanAmount


            Next Period

            ' MonthlyPayment is already rounded; this only repeats that rounding for display.
            txtOutput1.Text = Round(MonthlyPayment, 2)


            txtOutput2.Text = Round(InterestPaid, 2)

            txtOutput3.Text = Round(TotalPaid, 2)

        ElseIf CalcSelect = 15 Then

            Dim MM, CI, Liters

            ' Case 15 has no positivity guard, so it converts whatever the three inputs hold, zero
            ' included.
            MM = Val(Numeric1.Value) * 25.4

            txtOutput3.Text = Int(MM * 10) / 10

            ' Numeric2 is multiplied by 0.0163871 and Numeric3 is divided by it, e.g. 350 gives
            ' 5.7 and 5.7 gives 347.8.
            Liters = Val(Numeric2.Value) * 0.0163871
            txtOutput2.Text = (Int(Liters * 10)) / 10

            CI = Val(Numeric3.Value) / 0.0163871
            txtOutput1.Text = (Int(CI * 10)) / 10


        End If

    End Sub


    ''' <summary>
    ''' Calculation 10, which the calibration preview shares: the ET and MPH that a horsepower and a
    ''' weight give with the two calibration factors, for the 1/4 mile (Quarter) and 1/8 mile (Eighth).
    ''' </summary>
    Private Sub EstimateET(ByVal Power As Double, ByVal Weight As Double, ByVal ETFactor As Double, ByVal MPHFactor As Double, ByVal Quarter As TextBox, ByVal Eighth As TextBox)

        Dim CalcFactor, CalcA, CalcB, CalcC
        ' Cube root of Weight/Power times 6.125; 3000 and 300 give 13.196.
        CalcFactor = (Weight / Power) ^ 0.333333 * 6.125

        ' With ETFactor at 100 the adjustment is zero, so ET stays 13.196.
        CalcA = ETFactor / 20 - 5 + CalcFactor

        CalcB = 1347.5 / CalcA

        ' With MPHFactor at 100 the offset is zero, leaving 1347.5 / 13.196 = 102.11.
        CalcC = 25 - MPHFactor / 4 + CalcB

        Quarter.Text = Int(CalcA * 100) / 100 & " @ " & Int(CalcC * 100) / 100      'Street ET & MPH Conversion Factor

        ' The eighth-mile figures are 0.641 of the ET and 0.8 of the speed: 8.45 @ 81.69 in the
        ' same example.
        Eighth.Text = Int(CalcA * 100 * 0.641) / 100 & " @ " & Int(CalcC * 0.8 * 100) / 100  'Pro-Street ET & MPH Conversion Factor
    End Sub


    Private Sub txtFloating_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFloating.TextChanged

        ' Tag is set by the MouseClick handlers and routes the typed text to the matching Numeric
        ' control. Writing to Value raises that control's ValueChanged, so each keystroke
        ' recalculates.
        If txtFloating.Tag = "1" Then
            ' Val reads digits with a period decimal and stops at the first other character,
            ' matching the InvariantCulture text the MouseClick handlers write.
            Numeric1.Value = Val(txtFloating.Text)

        ElseIf txtFloating.Tag = "2" Then
            Numeric2.Value = Val(txtFloating.Text)

        ElseIf txtFloating.Tag = "3" Then
            Numeric3.Value = Val(txtFloating.Text)

        ElseIf txtFloating.Tag = "4" Then
            Numeric4.Value = Val(txtFloating.Text)

        ElseIf txtFloating.Tag = "5" Then
            Numeric5.Value = Val(txtFloating.Text)

        ElseIf txtFloating.Tag = "6" Then
            Numeric6.Value = Val(txtFloating.Text)

        End If
    End Sub


    Private Sub Numeric2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numeric2.ValueChanged
        ' Stores the value per calculation, so each CalcSelect keeps its own inputs.
        InitialValue(CalcSelect, 2) = Numeric2.Value
        ' Raises btnCalculate's Click, so the output follows the value without a separate button
        ' press.
        btnCalculate.PerformClick()
    End Sub

    Private Sub Numeric1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numeric1.ValueChanged
        InitialValue(CalcSelect, 1) = Numeric1.Value
        btnCalculate.PerformClick()
    End Sub

    Private Sub Numeric3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numeric3.ValueChanged
        InitialValue(CalcSelect, 3) = Numeric3.Value
        btnCalculate.PerformClick()
    End Sub

    Private Sub Numeric4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numeric4.ValueChanged
        InitialValue(CalcSelect, 4) = Numeric4.Value
        btnCalculate.PerformClick()
    End Sub

    Private Sub Numeric5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numeric5.ValueChanged
        InitialValue(CalcSelect, 5) = Numeric5.Value
        btnCalculate.PerformClick()
    End Sub

    Private Sub Numeric6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numeric6.ValueChanged
        InitialValue(CalcSelect, 6) = Numeric6.Value
        btnCalculate.PerformClick()
    End Sub

    ''' <summary>
    ''' The 1/4 or 1/8 mile and the induction options change the result at once.
    ''' </summary>
    Private Sub opt14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opt14.Click, opt18.Click, optNA.Click, optSuper.Click, optTurbo.Click
        btnCalculate.PerformClick()
    End Sub

    Private Sub Numeric3_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Numeric3.MouseClick
        txtFloating.Tag = "3"
        ' InvariantCulture keeps the decimal point a period, which Val parses back correctly.
        txtFloating.Text = Numeric3.Value.ToString(Globalization.CultureInfo.InvariantCulture)
        txtFloating.Visible = True
        txtFloating.Focus()
        txtFloating.Left = Numeric3.Left + 2
        ' Offsets the box from the control's position by the panel's Top plus 16, so it sits over
        ' the clicked control.
        txtFloating.Top = Numeric3.Top + 44 + TableLayoutPanel1.Top - 28
    End Sub
    Private Sub Numeric4_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Numeric4.MouseClick
        txtFloating.Tag = "4"
        txtFloating.Text = Numeric4.Value.ToString(Globalization.CultureInfo.InvariantCulture)
        txtFloating.Visible = True
        txtFloating.Focus()
        txtFloating.Left = Numeric4.Left + 2
        txtFloating.Top = Numeric4.Top + 44 + TableLayoutPanel1.Top - 28
    End Sub
    Private Sub Numeric5_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Numeric5.MouseClick
        txtFloating.Tag = "5"
        txtFloating.Text = Numeric5.Value.ToString(Globalization.CultureInfo.InvariantCulture)
        txtFloating.Visible = True
        txtFloating.Focus()
        txtFloating.Left = Numeric5.Left + 2
        txtFloating.Top = Numeric5.Top + 44 + TableLayoutPanel1.Top - 28
    End Sub
    Private Sub Numeric6_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Numeric6.MouseClick
        txtFloating.Tag = "6"
        txtFloating.Text = Numeric6.Value.ToString(Globalization.CultureInfo.InvariantCulture)
        txtFloating.Visible = True
        txtFloating.Focus()
        txtFloating.Left = Numeric6.Left + 2
        txtFloating.Top = Numeric6.Top + 44 + TableLayoutPanel1.Top - 28
    End Sub
End Class
