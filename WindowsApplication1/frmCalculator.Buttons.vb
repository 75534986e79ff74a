Partial Public Class frmCalculator
    Inherits System.Windows.Forms.Form

#Region "Declarations"
#End Region

#Region "General"

    '-- Here is the Code to the Calculators -------------------------------
#Region "btnDisplacement"
    ''' <summary>
    ''' Every calculator handler follows the same order: set CalcSelect and the status text, hide
    ''' the table, call ClearDisplay, switch on and size the controls this calculator uses, load its
    ''' inputs, calculate, then show the table. All fifteen status texts differ, which is what lets
    ''' the menu test tell the calculators apart.
    ''' </summary>
    Private Sub btnDisplacement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplacement.Click
        ' CalcSelect always equals the first argument of the handler's InitialValue calls, 1 here.
        ' Keep the two equal when adding a calculator.
        CalcSelect = 1
        ToolStripStatusLabel1.Text = "Engine Displacement Calculator"
        TableLayoutPanel1.Visible = False
        ' ClearDisplay runs before any control is switched on, so whatever it resets cannot undo
        ' the visibility and sizes set below.
        ClearDisplay()
        TableLayoutPanel1.Width = 585
        ' Labels pair with boxes by number: Label1 to Label6 name Numeric1 to Numeric6, while
        ' Label9 names txtOutput1, Label8 names txtOutput2 and Label7 names txtOutput3. For bore
        ' 4, stroke 3.48 and 8 cylinders, txtOutput1 gets the 349.8 ci total, txtOutput2 the 1.14
        ' ratio and txtOutput3 the 43.7 ci per cylinder.
        Label1.Visible = True
        Label2.Visible = True
        Label3.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Label9.Visible = True
        Numeric1.Visible = True
        Numeric2.Visible = True
        Numeric3.Visible = True
        txtOutput1.Visible = True
        txtOutput2.Visible = True
        txtOutput3.Visible = True
        ' Three decimal places let the bore and stroke hold values such as 4.030, while the
        ' cylinder count steps in whole numbers.
        Numeric1.Increment = 0.01
        Numeric1.DecimalPlaces = 3
        Numeric2.Increment = 0.01
        Numeric2.DecimalPlaces = 3
        Numeric3.Increment = 1
        Numeric3.DecimalPlaces = 0
        Label1.Text = "Bore (in)"
        Label2.Text = "Stroke (in)"
        Label3.Text = "# of Cylinders"
        ' InitialValue is indexed by calculator number, then input number. The tests expect a
        ' value typed under this calculator, such as a 4.03 bore, to come back here after
        ' switching away and back.
        Numeric1.Value = InitialValue(1, 1)
        Numeric2.Value = InitialValue(1, 2)
        Numeric3.Value = InitialValue(1, 3)
        Label7.Text = "Cylinder (ci)"
        Label8.Text = "Bore/Stroke Ratio"
        Label9.Text = "Displacement (ci)"
        btnCalculate.PerformClick()
        TableLayoutPanel1.Visible = True
    End Sub
#End Region
#Region "btnCompressionRatio"
    ''' <summary>
    ''' This is the only calculator that uses Numeric4 to Numeric6. With bore 4, stroke 3.48, a 64
    ''' cc chamber, a 4.1 in gasket bore and a 0.039 in gasket, a 0 cc dome gives 10.89 and a 5 cc
    ''' dome gives 11.62 in txtOutput1. txtOutput2 and txtOutput3 show the same 1.14 and 349.8 as
    ''' the displacement calculator.
    ''' </summary>
    Private Sub btnCompressionRatio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompressionRatio.Click
        CalcSelect = 2
        ToolStripStatusLabel1.Text = "Compression Ratio Calculator"
        TableLayoutPanel1.Visible = False
        ClearDisplay()
        TableLayoutPanel1.Width = 585
        Label1.Visible = True
        Label2.Visible = True
        Label3.Visible = True
        Label4.Visible = True
        Label5.Visible = True
        Label6.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Label9.Visible = True
        Numeric1.Visible = True
        Numeric2.Visible = True
        Numeric3.Visible = True
        Numeric4.Visible = True
        Numeric5.Visible = True
        Numeric6.Visible = True
        txtOutput1.Visible = True
        txtOutput2.Visible = True
        txtOutput3.Visible = True
        Numeric1.Increment = 0.01
        Numeric1.DecimalPlaces = 3
        Numeric2.Increment = 0.01
        Numeric2.DecimalPlaces = 3
        Numeric3.Increment = 0.1
        Numeric3.DecimalPlaces = 1
        Numeric4.Increment = 0.01
        Numeric4.DecimalPlaces = 3
        ' The gasket thickness steps by a thousandth of an inch, as fine as the deck height in the
        ' compression height calculator.
        Numeric5.Increment = 0.001
        Numeric5.DecimalPlaces = 3
        Numeric6.Increment = 0.1
        Numeric6.DecimalPlaces = 1
        Label1.Text = "Bore (in)"
        Label2.Text = "Stroke (in)"
        Label3.Text = "Chamber (cc)"
        Label4.Text = "Gasket Bore (in)"
        Label5.Text = "Gasket (in)"
        Label6.Text = "Dome (cc)"
        Numeric1.Value = InitialValue(2, 1)
        Numeric2.Value = InitialValue(2, 2)
        Numeric3.Value = InitialValue(2, 3)
        Numeric4.Value = InitialValue(2, 4)
        Numeric5.Value = InitialValue(2, 5)
        Numeric6.Value = InitialValue(2, 6)
        Label7.Text = "8 Cyl (ci)"
        Label8.Text = "Bore/Stroke"
        Label9.Text = "Comp Ratio"
        btnCalculate.PerformClick()
        TableLayoutPanel1.Visible = True
    End Sub
#End Region
#Region "btnCompressionHeight"
    ''' <summary>
    ''' There is one result, the compression height in txtOutput1. With stroke 3.48, rod 5.7 and
    ''' deck 9.025, the expected 1.58 matches 9.025 − 3.48 / 2 − 5.7 = 1.585; txtOutput2 and
    ''' txtOutput3 stay hidden.
    ''' </summary>
    Private Sub btnCompressionHeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompressionHeight.Click
        CalcSelect = 3
        ToolStripStatusLabel1.Text = "Piston Compression Height Calculator"
        TableLayoutPanel1.Visible = False
        ClearDisplay()
        TableLayoutPanel1.Width = 585
        Label1.Visible = True
        Label2.Visible = True
        Label3.Visible = True
        Label9.Visible = True
        Numeric1.Visible = True
        Numeric2.Visible = True
        Numeric3.Visible = True
        txtOutput1.Visible = True
        Numeric1.Increment = 0.01
        Numeric1.DecimalPlaces = 3
        Numeric2.Increment = 0.01
        Numeric2.DecimalPlaces = 3
        Numeric3.Increment = 0.001
        Numeric3.DecimalPlaces = 3
        Label1.Text = "Stroke (in)"
        Label2.Text = "Rod Length (in)"
        Label3.Text = "Deck Height (in)"
        Numeric1.Value = InitialValue(3, 1)
        Numeric2.Value = InitialValue(3, 2)
        Numeric3.Value = InitialValue(3, 3)
        Label9.Text = "Compression Height (in)"
        btnCalculate.PerformClick()
        TableLayoutPanel1.Visible = True
    End Sub
#End Region
#Region "btnGearing"
    ''' <summary>
    ''' For 6000 RPM, 120 mph and a 28 in tire, txtOutput3 shows 176 ft/s, and txtOutput2 shows
    ''' about 176 × 12 / (28π) ≈ 24.0 tire revolutions per second. txtOutput1 shows the ratio 100 /
    ''' 24.0 ≈ 4.16, and the gauges read 6 and 120.
    ''' </summary>
    Private Sub btnGearing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGearing.Click
        CalcSelect = 4
        ToolStripStatusLabel1.Text = "Rear Gear Ratio Calculator"
        TableLayoutPanel1.Visible = False
        ClearDisplay()
        ' The narrower 385 panel goes with both gauges being shown, here and in the MPH
        ' calculator.
        TableLayoutPanel1.Width = 385
        ' The gear and MPH handlers switch on both gauges, while the horsepower and RPM handlers
        ' use AxCar1 alone and move it to Left 486.
        AxCar1.Visible = True
        AxCar2.Visible = True
        Label1.Visible = True
        Label2.Visible = True
        Label3.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Label9.Visible = True
        Numeric1.Visible = True
        Numeric2.Visible = True
        Numeric3.Visible = True
        txtOutput1.Visible = True
        txtOutput2.Visible = True
        txtOutput3.Visible = True
        Numeric1.Increment = 50
        Numeric1.DecimalPlaces = 0
        Numeric2.Increment = 1
        Numeric2.DecimalPlaces = 0
        Numeric3.Increment = 0.5
        Numeric3.DecimalPlaces = 1
        Label1.Text = "RPM"
        Label2.Text = "Speed (mph)"
        Label3.Text = "Tire Dia (in)"
        Numeric1.Value = InitialValue(4, 1)
        Numeric2.Value = InitialValue(4, 2)
        Numeric3.Value = InitialValue(4, 3)
        Label7.Text = "Speed (ft/sec)"
        Label8.Text = "Tire (rev/sec)"
        Label9.Text = "Gear Ratio"
        btnCalculate.PerformClick()
        TableLayoutPanel1.Visible = True
    End Sub
#End Region
#Region "btnMPH"
    ''' <summary>
    ''' This reverses the gear calculator. 6000 RPM through a 4.11 ratio turns a 28 in tire 100 /
    ''' 4.11 ≈ 24.3 times a second, about 178 ft/s in txtOutput3, which is ≈ 121.6 mph in
    ''' txtOutput1. AxCar1 is expected at 6 and AxCar2 at 121.655.
    ''' </summary>
    Private Sub btnMPH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMPH.Click
        CalcSelect = 5
        ToolStripStatusLabel1.Text = "MPH Calculator"
        ' The panel stays hidden while controls are switched on, sized and relabeled, and is shown
        ' again only after the calculation, so the partly built layout is not drawn.
        TableLayoutPanel1.Visible = False
        ClearDisplay()
        TableLayoutPanel1.Width = 385
        AxCar1.Visible = True
        AxCar2.Visible = True
        Label1.Visible = True
        Label2.Visible = True
        Label3.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Label9.Visible = True
        Numeric1.Visible = True
        Numeric2.Visible = True
        Numeric3.Visible = True
        txtOutput1.Visible = True
        txtOutput2.Visible = True
        txtOutput3.Visible = True
        Numeric1.Increment = 50
        Numeric1.DecimalPlaces = 0
        ' Two decimal places fit axle ratios such as 4.11.
        Numeric2.Increment = 0.01
        Numeric2.DecimalPlaces = 2
        Numeric3.Increment = 0.5
        Numeric3.DecimalPlaces = 1
        Label1.Text = "RPM"
        Label2.Text = "Gear Ratio"
        Label3.Text = "Tire Dia (in)"
        ' The Double converts to Decimal for Value. A default outside the control's Minimum to
        ' Maximum range throws ArgumentOutOfRangeException, so InitialValue entries must fit the
        ' ranges set on the controls. Increment and DecimalPlaces above change only stepping and
        ' display, not the stored Value.
        Numeric1.Value = InitialValue(5, 1)
        Numeric2.Value = InitialValue(5, 2)
        Numeric3.Value = InitialValue(5, 3)
        Label7.Text = "Speed (ft/sec)"
        Label8.Text = "Tire (rev/sec)"
        Label9.Text = "Speed (mph)"
        ' PerformClick raises btnCalculate's Click only when the button can be selected, meaning
        ' it and every parent are visible and enabled, and validation of the active control is not
        ' cancelled. Otherwise this line does nothing. It comes after CalcSelect and every input
        ' value are set, so a Click handler that reads them sees this calculator's state.
        btnCalculate.PerformClick()
        TableLayoutPanel1.Visible = True
    End Sub
#End Region
#Region "btnPistonSpeed"
    ''' <summary>
    ''' With a 3.48 in stroke at 6000 RPM, txtOutput2 gets 2 × 3.48 × 6000 / 12 = 3480 ft/min and
    ''' txtOutput3 gets 3480 / 60 = 58 ft/s. txtOutput1 stays hidden.
    ''' </summary>
    Private Sub btnPistonSpeed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPistonSpeed.Click
        CalcSelect = 6
        ToolStripStatusLabel1.Text = "Average Piston Speed Calculator"
        TableLayoutPanel1.Visible = False
        ClearDisplay()
        ' Only the piston speed, horsepower, head flow and RPM handlers set Top to 43; the others
        ' leave it as it is. The floating box placement reads this Top on every click.
        TableLayoutPanel1.Width = 585 : TableLayoutPanel1.Top = 43
        Label1.Visible = True
        Label2.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Numeric1.Visible = True
        Numeric2.Visible = True
        txtOutput2.Visible = True
        txtOutput3.Visible = True
        Numeric1.Increment = 0.01
        Numeric1.DecimalPlaces = 2
        Numeric2.Increment = 100
        Numeric2.DecimalPlaces = 0
        ' Leading spaces in these label texts are part of Text, so trimming them changes what is
        ' drawn.
        Label1.Text = "   Crank Stroke (inches)"
        Label2.Text = "Engine Speed (RPM)"
        Numeric1.Value = InitialValue(6, 1)
        Numeric2.Value = InitialValue(6, 2)
        Label7.Text = "Avg Piston Speed (feet/sec)"
        Label8.Text = "Avg Piston Speed (feet/min)"
        btnCalculate.PerformClick()
        TableLayoutPanel1.Visible = True
    End Sub
#End Region
#Region "btnHorsepower"
    ''' <summary>
    ''' AxCar1 is the only gauge here. The tests expect 400 ft-lb at 5252 RPM to give 400 in
    ''' txtOutput3, with AxCar1 showing the RPM in thousands, 5.252.
    ''' </summary>
    Private Sub btnHorsepower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHorsepower.Click
        CalcSelect = 7
        ToolStripStatusLabel1.Text = "Horsepower from Engine RPM and Torque"
        TableLayoutPanel1.Visible = False
        ClearDisplay()
        ' 486 is one past the 485-pixel panel width set below. Keep the two in step when either is
        ' changed.
        AxCar1.Left = 486
        AxCar1.Visible = True
        TableLayoutPanel1.Width = 485 : TableLayoutPanel1.Top = 43
        Label1.Visible = True
        Label2.Visible = True
        Label7.Visible = True
        Numeric1.Visible = True
        Numeric2.Visible = True
        txtOutput3.Visible = True
        Numeric1.Increment = 1
        Numeric1.DecimalPlaces = 1
        Numeric2.Increment = 100
        Numeric2.DecimalPlaces = 0
        Label1.Text = "  Torque (ft-lb)"
        Label2.Text = "Engine RPM"
        Numeric1.Value = InitialValue(7, 1)
        Numeric2.Value = InitialValue(7, 2)
        Label7.Text = "Calculated Horsepower"
        btnCalculate.PerformClick()
        TableLayoutPanel1.Visible = True
    End Sub
#End Region
#Region "btnHeadFlow"
    ''' <summary>
    ''' There is one result box, txtOutput3. The tests expect 250 CFM over 8 cylinders to give 515.
    ''' </summary>
    Private Sub btnHeadFlow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHeadFlow.Click
        CalcSelect = 8
        ToolStripStatusLabel1.Text = "Estimated Horsepower from Cylinder Head Flow Bench Data"
        TableLayoutPanel1.Visible = False
        ClearDisplay()
        TableLayoutPanel1.Width = 585 : TableLayoutPanel1.Top = 43
        Label1.Visible = True
        Label2.Visible = True
        Label7.Visible = True
        Numeric1.Visible = True
        Numeric2.Visible = True
        txtOutput3.Visible = True
        Numeric1.Increment = 1
        Numeric1.DecimalPlaces = 1
        Numeric2.Increment = 1
        Numeric2.DecimalPlaces = 0
        Label1.Text = "         Head Flow (CFM)"
        Label2.Text = "         # of Cylinders"
        Numeric1.Value = InitialValue(8, 1)
        Numeric2.Value = InitialValue(8, 2)
        Label7.Text = "         Horsepower Potential"
        btnCalculate.PerformClick()
        TableLayoutPanel1.Visible = True
    End Sub
#End Region
#Region "btnRPM"
    ''' <summary>
    ''' This is the inverse of the horsepower calculator. 400 hp at 400 ft-lb is expected to give
    ''' 5252 RPM in txtOutput3, with AxCar1 at 5.252; both inputs take one decimal place.
    ''' </summary>
    Private Sub btnRPM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRPM.Click
        CalcSelect = 9
        ToolStripStatusLabel1.Text = "RPM from Engine Horsepower and Torque"
        TableLayoutPanel1.Visible = False
        ClearDisplay()
        ' Same 486 and 485 pairing as the horsepower calculator.
        AxCar1.Left = 486
        AxCar1.Visible = True
        TableLayoutPanel1.Width = 485 : TableLayoutPanel1.Top = 43
        Label1.Visible = True
        Label2.Visible = True
        Label7.Visible = True
        Numeric1.Visible = True
        Numeric2.Visible = True
        txtOutput3.Visible = True
        Numeric1.Increment = 1
        Numeric1.DecimalPlaces = 1
        Numeric2.Increment = 1
        Numeric2.DecimalPlaces = 1
        Label1.Text = "   Horsepower"
        Label2.Text = "Torque"
        Numeric1.Value = InitialValue(9, 1)
        Numeric2.Value = InitialValue(9, 2)
        Label7.Text = "   Engine Speed (RPM)"
        btnCalculate.PerformClick()
        TableLayoutPanel1.Visible = True
    End Sub
#End Region
#Region "btnET"
    ''' <summary>
    ''' With the default factors, 350 hp and 3500 lb are expected to give 13.19 @ 102.11 for the
    ''' quarter mile in txtOutput2 and 8.45 @ 81.69 for the eighth mile in txtOutput3.
    ''' </summary>
    Private Sub btnET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnET.Click
        CalcSelect = 10
        ToolStripStatusLabel1.Text = "Estimated ET and MPH from Engine Horsepower and Vehicle + Driver Weight"
        TableLayoutPanel1.Visible = False
        ClearDisplay()
        ' Panel5 is shown only here and by the trap-speed calculator, the two calculators the
        ' tests reset ETFactor and MPHFactor for. The calibration view hides Panel5 again.
        Panel5.Visible = True
        TableLayoutPanel1.Width = 585
        Label1.Visible = True
        Label2.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Numeric1.Visible = True
        Numeric2.Visible = True
        txtOutput2.Visible = True
        txtOutput3.Visible = True
        ' Only the ET and payment calculators set these widths, 140 here and 120 for payments.
        txtOutput2.Width = 140
        txtOutput3.Width = 140
        Numeric1.Increment = 1
        Numeric1.DecimalPlaces = 1
        Numeric2.Increment = 25
        Numeric2.DecimalPlaces = 0
        Label1.Text = "   Flywheel Horsepower"
        Label2.Text = "Vehicle+Driver (lbs)"
        Numeric1.Value = InitialValue(10, 1)
        Numeric2.Value = InitialValue(10, 2)
        Label7.Text = "Est ET/MPH (1/8)"
        Label8.Text = "Est ET/MPH (1/4)"
        btnCalculate.PerformClick()
        TableLayoutPanel1.Visible = True
    End Sub
#End Region
#Region "btnPowerfromMPH"
    ''' <summary>
    ''' For 102 mph at 3500 lb, the tests expect 348 flywheel horsepower in txtOutput3 and 296
    ''' rear-wheel horsepower in txtOutput2. Choosing opt18 recalculates txtOutput3 to 681 at once.
    ''' </summary>
    Private Sub btnPowerfromMPH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPowerfromMPH.Click
        CalcSelect = 11
        ToolStripStatusLabel1.Text = "Estimated Crankshaft Horsepower from Vehicle Weight and Trap Speed"
        TableLayoutPanel1.Visible = False
        ClearDisplay()
        Panel5.Visible = True
        TableLayoutPanel1.Width = 585
        Label1.Visible = True
        Label2.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Numeric1.Visible = True
        Numeric2.Visible = True
        txtOutput2.Visible = True
        txtOutput3.Visible = True
        Numeric1.Increment = 1
        Numeric1.DecimalPlaces = 0
        Numeric2.Increment = 25
        Numeric2.DecimalPlaces = 0
        Label1.Text = "Trap Speed (mph)"
        Label2.Text = "Vehicle+Driver (lbs)"
        Numeric1.Value = InitialValue(11, 1)
        Numeric2.Value = InitialValue(11, 2)
        Label7.Text = "Approx Flywheel Horsepower"
        Label8.Text = "Approx Rear Wheel Horsepower"
        btnCalculate.PerformClick()
        TableLayoutPanel1.Visible = True
        ' This handler is the only one that switches Panel2 on, and it does so after the table is
        ' shown again.
        Panel2.Visible = True
    End Sub
#End Region
#Region "btnFlowCFM"
    ''' <summary>
    ''' For 6500 RPM, 350 ci and 85% VE, the tests expect 559 CFM in txtOutput1.
    ''' </summary>
    Private Sub btnFlowCFM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFlowCFM.Click
        CalcSelect = 12
        ToolStripStatusLabel1.Text = "Intake and Carburetor Flow CFM (Cubic Feet per Minute), VE = Engine Volumetric Efficiency Rating"
        TableLayoutPanel1.Visible = False
        ClearDisplay()
        TableLayoutPanel1.Width = 585
        Label1.Visible = True
        Label2.Visible = True
        Label3.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Label9.Visible = True
        Numeric1.Visible = True
        Numeric2.Visible = True
        Numeric3.Visible = True
        txtOutput1.Visible = True
        Numeric1.Increment = 100
        Numeric1.DecimalPlaces = 0
        Numeric2.Increment = 1
        Numeric2.DecimalPlaces = 1
        Numeric3.Increment = 1
        Numeric3.DecimalPlaces = 1
        Label1.Text = "Max RPM"
        Label2.Text = "    Cubic Inches"
        Label3.Text = "VE (%)"
        Numeric1.Value = InitialValue(12, 1)
        Numeric2.Value = InitialValue(12, 2)
        Numeric3.Value = InitialValue(12, 3)
        ' Label7 and Label8 carry VE guidance text here instead of naming outputs. The only result
        ' box shown is txtOutput1, labeled by Label9.
        Label7.Text = "Typical Stock Engine VE=85,"
        Label8.Text = "  Modified=90 to 95, Race=95 to 100+"
        Label9.Text = "Engine Flow (CFM)"
        btnCalculate.PerformClick()
        TableLayoutPanel1.Visible = True
    End Sub
#End Region
#Region "btnInjector"
    ''' <summary>
    ''' For 400 hp on 8 injectors, the tests expect 31.25 lb/hour in txtOutput3 and 328 cc/min in
    ''' txtOutput2. The optTurbo and optSuper choices raise txtOutput3 to 37.5 and 39.06 at once.
    ''' </summary>
    Private Sub btnInjector_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInjector.Click
        CalcSelect = 13
        ToolStripStatusLabel1.Text = "Injector Size Calculator"
        TableLayoutPanel1.Visible = False
        ClearDisplay()
        TableLayoutPanel1.Width = 585
        Label1.Visible = True
        Label2.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Numeric1.Visible = True
        Numeric2.Visible = True
        txtOutput2.Visible = True
        txtOutput3.Visible = True
        Numeric1.Increment = 1
        Numeric1.DecimalPlaces = 1
        Numeric2.Increment = 1
        Numeric2.DecimalPlaces = 0
        Label1.Text = "    Engine Horsepower"
        Label2.Text = "Number of Injectors"
        Numeric1.Value = InitialValue(13, 1)
        Numeric2.Value = InitialValue(13, 2)
        Label7.Text = "            Injector Size (#/hour)"
        Label8.Text = "Injector Size (cc/min)"
        ' No other handler shows Panel3.
        Panel3.Visible = True
        ' The options lie under the lowest row of the table, which is empty here: bring them over it.
        Panel3.BringToFront()
        btnCalculate.PerformClick()
        TableLayoutPanel1.Visible = True
    End Sub
#End Region
#Region "btnPayments"
    ''' <summary>
    ''' For 12000 at 6% over 12 months, txtOutput1 shows 1032.8 a month, txtOutput2 393.6 interest
    ''' and txtOutput3 12393.6 in all. At 0%, the tests expect 1000, 0 and 12000.
    ''' </summary>
    Private Sub btnPayments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayments.Click
        CalcSelect = 14
        ToolStripStatusLabel1.Text = "Loan Payment Calculator"
        TableLayoutPanel1.Visible = False
        ClearDisplay()
        TableLayoutPanel1.Width = 585
        Label1.Visible = True
        Label2.Visible = True
        Label3.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Label9.Visible = True
        Numeric1.Visible = True
        Numeric2.Visible = True
        Numeric3.Visible = True
        txtOutput1.Visible = True
        txtOutput2.Visible = True
        txtOutput3.Visible = True
        txtOutput1.Width = 120 : txtOutput2.Width = 120 : txtOutput3.Width = 120
        Numeric1.Increment = 100
        Numeric1.DecimalPlaces = 0
        ' Two decimal places let the rate hold values such as 6.25.
        Numeric2.Increment = 0.01
        Numeric2.DecimalPlaces = 2
        Numeric3.Increment = 1
        Numeric3.DecimalPlaces = 0
        Label1.Text = "    Loan Amount ($)"
        Label2.Text = "Interest Rate (%)"
        Label3.Text = "# of Months"
        Numeric1.Value = InitialValue(14, 1)
        Numeric2.Value = InitialValue(14, 2)
        Numeric3.Value = InitialValue(14, 3)
        Label7.Text = "   Total Amount Paid ($)"
        Label8.Text = "Total Interest Paid ($)"
        Label9.Text = "Monthly Payment ($)"
        btnCalculate.PerformClick()
        TableLayoutPanel1.Visible = True
    End Sub
#End Region
#Region "btnUnitCoversion"
    ''' <summary>
    ''' Each result converts one input. Numeric1 inches become millimetres in txtOutput3 (1 → 25.4),
    ''' Numeric2 cubic inches become litres in txtOutput2 (350 → 5.7), and Numeric3 litres become
    ''' cubic inches in txtOutput1 (5.7 → 347.8).
    ''' </summary>
    Private Sub btnUnitCoversion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnitCoversion.Click
        CalcSelect = 15
        ToolStripStatusLabel1.Text = "Unit Coversion Calculator"
        TableLayoutPanel1.Visible = False
        ClearDisplay()
        TableLayoutPanel1.Width = 585
        Label1.Visible = True
        Label2.Visible = True
        Label3.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Label9.Visible = True
        Numeric1.Visible = True
        Numeric2.Visible = True
        Numeric3.Visible = True
        txtOutput1.Visible = True
        txtOutput2.Visible = True
        txtOutput3.Visible = True
        Numeric1.Increment = 0.01
        Numeric1.DecimalPlaces = 2
        Numeric2.Increment = 1
        Numeric2.DecimalPlaces = 1
        Numeric3.Increment = 0.1
        Numeric3.DecimalPlaces = 2
        Label1.Text = "Length (inch)"
        Label2.Text = "    Volume (cubic inches)"
        Label3.Text = "Volume (liters)"
        Numeric1.Value = InitialValue(15, 1)
        Numeric2.Value = InitialValue(15, 2)
        Numeric3.Value = InitialValue(15, 3)
        Label7.Text = "Length (mm)"
        Label8.Text = "Volume (liters)"
        Label9.Text = "    Volume (cubic inches)"
        btnCalculate.PerformClick()
        TableLayoutPanel1.Visible = True
    End Sub
#End Region
#Region "Menu Items"
    ''' <summary>
    ''' Menu entries only forward to the matching button, so each calculator is set up in one place.
    ''' As with any PerformClick, nothing happens while that button is hidden or disabled.
    ''' </summary>
    Private Sub CarburetorFlowCFMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CarburetorFlowCFMToolStripMenuItem.Click, EngineFlowCFMToolStripMenuItem.Click, ToolStripDropDownButton8.Click
        btnFlowCFM.PerformClick()
    End Sub
    ''' <summary>
    ''' Each handler's Handles clause lists every menu item and drop-down button that shares it, so
    ''' a new entry for an existing calculator only needs adding there.
    ''' </summary>
    Private Sub CompressionRatioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompressionRatioToolStripMenuItem.Click, CompressionRatioToolStripMenuItem1.Click, ToolStripDropDownButton7.Click
        btnCompressionRatio.PerformClick()
    End Sub
    Private Sub CompressionHeightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompressionHeightToolStripMenuItem.Click, CompressionHeightToolStripMenuItem1.Click
        btnCompressionHeight.PerformClick()
    End Sub
    Private Sub InjectorSizingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InjectorSizingToolStripMenuItem.Click, InjectorSizingToolStripMenuItem1.Click
        btnInjector.PerformClick()
    End Sub
    Private Sub GearRatioCalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GearRatioCalculatorToolStripMenuItem.Click, RearGearRatioToolStripMenuItem.Click, ToolStripDropDownButton9.Click
        btnGearing.PerformClick()
    End Sub
    Private Sub MPHCalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MPHCalculatorToolStripMenuItem.Click, MPHCalculatorToolStripMenuItem1.Click
        btnMPH.PerformClick()
    End Sub
    Private Sub RPMCalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RPMCalculatorToolStripMenuItem.Click, RPMCalculatorToolStripMenuItem1.Click
        btnRPM.PerformClick()
    End Sub
    Private Sub ApproximateHorsepowerFromHeadFlowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApproximateHorsepowerFromHeadFlowToolStripMenuItem.Click, ApproximateHorsepowerFromCylinderHeadFlowToolStripMenuItem.Click
        btnHeadFlow.PerformClick()
    End Sub
    ''' <summary>
    ''' Both trap-speed menu entries open the same calculator through btnPowerfromMPH.
    ''' </summary>
    Private Sub ApproximateHorsepowerFromTrapSpeedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApproximateHorsepowerFromTrapSpeedToolStripMenuItem.Click, ApproximateHorsepowerFromTrapSpeedToolStripMenuItem2.Click
        btnPowerfromMPH.PerformClick()
    End Sub
    Private Sub HorsepowerFromTorqueAndRPMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HorsepowerFromTorqueAndRPMToolStripMenuItem.Click, HorsepowerFromEngineTorqueAndRToolStripMenuItem.Click, ToolStripDropDownButton10.Click
        btnHorsepower.PerformClick()
    End Sub
    Private Sub ETFromHorsepowerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ETFromHorsepowerToolStripMenuItem.Click, EstimatedETAndMPHFromEngineHorsepowerToolStripMenuItem.Click, ToolStripDropDownButton11.Click
        btnET.PerformClick()
    End Sub
    ''' <summary>
    ''' These are the other two trap-speed entries, so all four reach btnPowerfromMPH through two
    ''' handlers.
    ''' </summary>
    Private Sub ApproximateHorsepowerFromTrapSpeedToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApproximateHorsepowerFromTrapSpeedToolStripMenuItem1.Click, ApproximateHorsepowerFromTrapSpeedToolStripMenuItem3.Click
        btnPowerfromMPH.PerformClick()
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click, ToolStripButton2.Click
        ' Both toolbar buttons open the displacement calculator.
        btnDisplacement.PerformClick()
    End Sub
    ''' <summary>
    ''' The drop-down button opens the unit conversion calculator.
    ''' </summary>
    Private Sub ToolStripDropDownButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButton6.Click, ToolStripButton3.Click
        btnUnitCoversion.PerformClick()
    End Sub
#End Region

#Region "Display Floating TextBox"
    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click
        ' Focus must come before SendKeys, because SendKeys types into whichever control has
        ' focus. A hidden txtFloating cannot take focus, so the digit then goes to the control
        ' that still has it. Digits and "." have no special meaning to SendKeys and are sent as
        ' typed.
        txtFloating.Focus()
        SendKeys.Send("0")
    End Sub
    Private Sub Numeric1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numeric1.Click
        ' Numeric1.Tag is set to 1 on every click, and nothing here clears it.
        SelectedInput = 1
        Numeric1.Tag = 1
        txtFloating.Visible = False
    End Sub
    ''' <summary>
    ''' Windows Forms raises Click before MouseClick, so Numeric1_Click first hides txtFloating and
    ''' this handler then shows it again over Numeric1. Numeric2 to Numeric6 do the same in their own
    ''' MouseClick handlers.
    ''' </summary>
    Private Sub Numeric1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Numeric1.MouseClick
        ' Tag holds the input number as the String "1", while Numeric1.Tag and SelectedInput hold
        ' Integers. Compare it as text or convert it first.
        txtFloating.Tag = "1"
        ' Invariant culture writes "." as the decimal point, as in 3.48 and never 3,48, matching
        ' the "." that btnDecimal sends.
        txtFloating.Text = Numeric1.Value.ToString(Globalization.CultureInfo.InvariantCulture)
        ' Text is set before the box is shown, so the box never appears with the previous input's
        ' value.
        txtFloating.Visible = True
        ' Focus follows Visible because a hidden box cannot take it; keypad digits then land here.
        txtFloating.Focus()
        ' Top works out to Numeric1.Top + TableLayoutPanel1.Top + 16. With the panel at Top 43 and
        ' Numeric1.Top at 3, that is 3 + 44 + 43 - 28 = 62. The panel's Top differs between
        ' calculators, so the position is recomputed on every click.
        txtFloating.Left = Numeric1.Left + 2 : txtFloating.Top = Numeric1.Top + 44 + TableLayoutPanel1.Top - 28
    End Sub
    ''' <summary>
    ''' Numeric2 to Numeric6 repeat Numeric1's Click steps with their own number, so SelectedInput
    ''' holds the number of the input clicked last.
    ''' </summary>
    Private Sub Numeric2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numeric2.Click
        SelectedInput = 2
        Numeric2.Tag = 1
        txtFloating.Visible = False
    End Sub
    Private Sub Numeric3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numeric3.Click
        SelectedInput = 3
        Numeric3.Tag = 1
        txtFloating.Visible = False
    End Sub
    Private Sub Numeric4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numeric4.Click
        SelectedInput = 4
        Numeric4.Tag = 1
        txtFloating.Visible = False
    End Sub
    Private Sub Numeric5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numeric5.Click
        SelectedInput = 5
        Numeric5.Tag = 1
        txtFloating.Visible = False
    End Sub
    Private Sub Numeric6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Numeric6.Click
        SelectedInput = 6
        Numeric6.Tag = 1
        txtFloating.Visible = False
    End Sub
    ''' <summary>
    ''' This is the same focus-then-send step as btn0. SendKeys.Send queues the key and returns, so
    ''' txtFloating's Text changes only once the message loop handles it, and code that reads the
    ''' text right after the click still sees the old value.
    ''' </summary>
    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        txtFloating.Focus()
        SendKeys.Send("1")
    End Sub
    Private Sub btnDecimal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecimal.Click
        txtFloating.Focus()
        SendKeys.Send(".")
    End Sub
    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        txtFloating.Focus()
        SendKeys.Send("2")
    End Sub
    ''' <summary>
    ''' These are the same steps as Numeric1_MouseClick, with Tag "2" and Numeric2's position, so
    ''' the box is drawn over whichever input was clicked.
    ''' </summary>
    Private Sub Numeric2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Numeric2.MouseClick
        txtFloating.Tag = "2"
        txtFloating.Text = Numeric2.Value.ToString(Globalization.CultureInfo.InvariantCulture)
        txtFloating.Visible = True
        txtFloating.Focus()
        txtFloating.Left = Numeric2.Left + 2 : txtFloating.Top = Numeric2.Top + 44 + TableLayoutPanel1.Top - 28
    End Sub
    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        txtFloating.Focus()
        SendKeys.Send("3")
    End Sub
    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        txtFloating.Focus()
        SendKeys.Send("4")
    End Sub
    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        txtFloating.Focus()
        SendKeys.Send("5")
    End Sub
    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        txtFloating.Focus()
        SendKeys.Send("6")
    End Sub
    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click
        txtFloating.Focus()
        SendKeys.Send("7")
    End Sub
    Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click
        txtFloating.Focus()
        SendKeys.Send("8")
    End Sub
    Private Sub btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click
        txtFloating.Focus()
        SendKeys.Send("9")
    End Sub
    ''' <summary>
    ''' CE clears the entry by emptying the text. The tests expect the edited input to become 0 and
    ''' its result to be emptied. Focus returns to the box so the next digit lands there.
    ''' </summary>
    Private Sub btnCE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCE.Click
        txtFloating.Text = ""
        txtFloating.Focus()
    End Sub
    ''' <summary>
    ''' Val reads the text with "." as the decimal point. 4.1 flips to -4.1 and back again, while
    ''' 150 stays 150 because -150 is below -100. Numeric1.Minimum is the bound used whichever input
    ''' is being edited.
    ''' </summary>
    Private Sub btnPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlus.Click
        ' Every input has the designer's Minimum of -100; a value whose negative lies below it stays.
        If -Val(txtFloating.Text) >= Numeric1.Minimum Then txtFloating.Text = (-Val(txtFloating.Text)).ToString(Globalization.CultureInfo.InvariantCulture)
        ' Focus goes back so further digits append to the changed text.
        txtFloating.Focus()
    End Sub
    ''' <summary>
    ''' C ends editing: the box is hidden first, then each visible input is set to 0. The tests
    ''' expect the displacement result to be empty afterwards.
    ''' </summary>
    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        txtFloating.Visible = False
        ' Visible is read per input, so which inputs are zeroed depends on the calculator chosen
        ' last. Inputs it hides, such as Numeric4 under the displacement calculator, keep their
        ' values.
        For Each input As NumericUpDown In New NumericUpDown() {Numeric1, Numeric2, Numeric3, Numeric4, Numeric5, Numeric6}
            If input.Visible Then input.Value = 0
        Next
    End Sub
#End Region

#End Region

End Class
