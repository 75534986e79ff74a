<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives frmCalculator as a user does: the form is shown, and buttons are clicked.
''' </summary>
Public Class CalculatorTests

    ''' <summary>
    ''' xUnit creates a new instance of this class for every test, so these two writes happen before
    ''' each test, including one that follows a test which saved other factors through the
    ''' calibration panel.
    ''' </summary>
    Public Sub New()
        ' Calculators 10 and 11 read the calibration; start every test from its defaults.
        Global.WindowsApplication1.My.MySettings.Default.ETFactor = 100
        Global.WindowsApplication1.My.MySettings.Default.MPHFactor = 100
    End Sub

    ''' <summary>
    ''' The array order fixes the mapping Calculate relies on: index 0 is Numeric1 and index 5 is
    ''' Numeric6, so the k-th semicolon-separated value goes to input k.
    ''' </summary>
    Private Shared Function Inputs(form As frmCalculator) As NumericUpDown()
        Return {form.Numeric1, form.Numeric2, form.Numeric3, form.Numeric4, form.Numeric5, form.Numeric6}
    End Function

    ''' <summary>Clicks a calculator's button, types the inputs, and returns txtOutput1 to 3 and the gauges.</summary>
    Private Shared Function Calculate(form As frmCalculator, button As String, values As String) As String
        ' Controls.Find with True searches nested containers by Name, so button is a control Name
        ' such as "btnET", and (0) takes the first match. Clicking it loads that calculator's
        ' inputs and result, and the values that follow then replace its inputs in order.
        CType(form.Controls.Find(button, True)(0), Button).PerformClick()
        Dim i As Integer = 0
        ' Val reads "." as the decimal point whatever the current culture, so "3.48" is 3.48
        ' everywhere. Inputs past the last value keep what the calculator loaded; for "102;3500",
        ' Numeric1 gets 102 and Numeric2 gets 3500.
        For Each value As String In values.Split(";"c)
            Inputs(form)(i).Value = CDec(Val(value))
            i += 1
        Next
        ' Empty boxes stay as empty fields, so a calculator that fills only txtOutput2 and
        ' txtOutput3 gives a leading semicolon, as in ";296;348".
        Return form.txtOutput1.Text & ";" & form.txtOutput2.Text & ";" & form.txtOutput3.Text
    End Function

    ''' <summary>
    ''' At 5252 RPM horsepower equals torque, so 400 ft-lb gives "400". AxCar1 is expected to show
    ''' the RPM in thousands, 5.252, compared to three decimal places.
    ''' </summary>
    <Fact>
    Public Sub HorsepowerShowsItsInputsAndResult()
        Using form As New frmCalculator()
            form.Show()
            form.btnHorsepower.PerformClick()
            form.Numeric1.Value = 400
            form.Numeric2.Value = 5252
            Assert.Equal("400", form.txtOutput3.Text)
            Assert.Equal(5.252, form.AxCar1.Value, 3)
            ' And and Or evaluate every operand, so each listed control's visibility is read and
            ' checked in one assertion.
            Assert.True(form.Numeric1.Visible And form.txtOutput3.Visible And form.AxCar1.Visible)
            Assert.False(form.lblIntro.Visible Or form.PictureBoxLogo.Visible Or form.AxCar2.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' A valid pair is entered first so the result is not empty; setting the RPM to zero afterwards
    ''' must clear it rather than leave the earlier 400.
    ''' </summary>
    <Fact>
    Public Sub ResultsEmptyWhenAnInputIsZero()
        Using form As New frmCalculator()
            form.Show()
            form.btnHorsepower.PerformClick()
            form.Numeric1.Value = 400
            form.Numeric2.Value = 5252
            form.Numeric2.Value = 0
            Assert.Equal("", form.txtOutput3.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Each case gives a button Name, the inputs for Numeric1 onward, the expected
    ''' txtOutput1;txtOutput2;txtOutput3, and the expected AxCar1;AxCar2 readings; an empty field
    ''' means that gauge is not checked. For example, 12000 at 6% over 12 months is 1032.8 a month,
    ''' 393.6 in interest and 12393.6 in all, while at 0% it is 12000 / 12 = 1000.
    ''' </summary>
    <Theory>
    <InlineData("btnDisplacement", "4;3.48;8", "349.8;1.14;43.7", "")>
    <InlineData("btnCompressionRatio", "4;3.48;64;4.1;0.039;0", "10.89;1.14;349.8", "")>
    <InlineData("btnCompressionRatio", "4;3.48;64;4.1;0.039;5", "11.62;1.14;349.8", "")>
    <InlineData("btnCompressionHeight", "3.48;5.7;9.025", "1.58;;", "")>
    <InlineData("btnGearing", "6000;120;28", "4.16;24;176", "6;120")>
    <InlineData("btnMPH", "6000;4.11;28", "121.65;24.3;178", "6;121.655")>
    <InlineData("btnPistonSpeed", "3.48;6000", ";3480;58", "")>
    <InlineData("btnHeadFlow", "250;8", ";;515", "")>
    <InlineData("btnRPM", "400;400", ";;5252", "5.252;")>
    <InlineData("btnET", "350;3500", ";13.19 @ 102.11;8.45 @ 81.69", "")>
    <InlineData("btnPowerfromMPH", "102;3500", ";296;348", "")>
    <InlineData("btnFlowCFM", "6500;350;85", "559;;", "")>
    <InlineData("btnInjector", "400;8", ";328;31.25", "")>
    <InlineData("btnPayments", "12000;6;12", "1032.8;393.6;12393.6", "")>
    <InlineData("btnPayments", "12000;0;12", "1000;0;12000", "")>
    <InlineData("btnUnitCoversion", "1;350;5.7", "347.8;5.7;25.4", "")>
    Public Sub EachCalculatorGivesItsResults(button As String, values As String, results As String, gauges As String)
        Using form As New frmCalculator()
            form.Show()
            Assert.Equal(results, Calculate(form, button, values))
            ' Split always yields at least one element, so expected(0) exists even for "", and the
            ' Length check guards the second gauge.
            Dim expected() As String = gauges.Split(";"c)
            ' For doubles, the third argument of Assert.Equal is the number of decimal places
            ' compared, so 121.655 is checked to three places.
            If expected(0) <> "" Then Assert.Equal(CDbl(expected(0)), form.AxCar1.Value, 3)
            If expected.Length > 1 AndAlso expected(1) <> "" Then Assert.Equal(CDbl(expected(1)), form.AxCar2.Value, 3)
        End Using
    End Sub

    ''' <summary>
    ''' Changing an option must redo the shown calculation at once, with no other click. opt18 moves
    ''' the trap-speed result in txtOutput3 from 348 to 681, and optTurbo and optSuper move the
    ''' injector result from 31.25 to 37.5 and then 39.06.
    ''' </summary>
    <Fact>
    Public Sub OptionsRecalculateAtOnce()
        Using form As New frmCalculator()
            form.Show()
            Assert.Equal(";296;348", Calculate(form, "btnPowerfromMPH", "102;3500"))
            form.opt18.PerformClick()
            Assert.Equal("681", form.txtOutput3.Text)
            Assert.Equal(";328;31.25", Calculate(form, "btnInjector", "400;8"))
            form.optTurbo.PerformClick()
            Assert.Equal("37.5", form.txtOutput3.Text)
            form.optSuper.PerformClick()
            Assert.Equal("39.06", form.txtOutput3.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Inputs typed under one calculator come back when it is selected again. The 4.03 bore
    ''' survives a visit to the horsepower calculator, and with stroke 3.48 and 8 cylinders it gives
    ''' π/4 × 4.03² × 3.48 × 8 ≈ 355.1 ci.
    ''' </summary>
    <Fact>
    Public Sub InputsAreKeptPerCalculator()
        Using form As New frmCalculator()
            form.Show()
            Calculate(form, "btnDisplacement", "4.03")
            Calculate(form, "btnHorsepower", "300")
            form.btnDisplacement.PerformClick()
            Assert.Equal(4.03D, form.Numeric1.Value)
            Assert.Equal("355.1", form.txtOutput1.Text)
            form.btnHorsepower.PerformClick()
            Assert.Equal(300D, form.Numeric1.Value)
        End Using
    End Sub

    <Fact>
    Public Sub EveryMenuAndToolbarEntryOpensItsCalculator()
        Using form As New frmCalculator()
            form.Show()
            ' Each entry is paired with the button its handler forwards to, following the Handles
            ' clauses of the menu handlers.
            Dim entries As New Dictionary(Of ToolStripItem, Button) From {
                {form.ToolStripButton1, form.btnDisplacement}, {form.ToolStripButton2, form.btnDisplacement},
                {form.CompressionRatioToolStripMenuItem, form.btnCompressionRatio}, {form.CompressionRatioToolStripMenuItem1, form.btnCompressionRatio},
                {form.ToolStripDropDownButton7, form.btnCompressionRatio},
                {form.CompressionHeightToolStripMenuItem, form.btnCompressionHeight}, {form.CompressionHeightToolStripMenuItem1, form.btnCompressionHeight},
                {form.GearRatioCalculatorToolStripMenuItem, form.btnGearing}, {form.RearGearRatioToolStripMenuItem, form.btnGearing},
                {form.ToolStripDropDownButton9, form.btnGearing},
                {form.MPHCalculatorToolStripMenuItem, form.btnMPH}, {form.MPHCalculatorToolStripMenuItem1, form.btnMPH},
                {form.HorsepowerFromTorqueAndRPMToolStripMenuItem, form.btnHorsepower}, {form.HorsepowerFromEngineTorqueAndRToolStripMenuItem, form.btnHorsepower},
                {form.ToolStripDropDownButton10, form.btnHorsepower},
                {form.ApproximateHorsepowerFromHeadFlowToolStripMenuItem, form.btnHeadFlow}, {form.ApproximateHorsepowerFromCylinderHeadFlowToolStripMenuItem, form.btnHeadFlow},
                {form.RPMCalculatorToolStripMenuItem, form.btnRPM}, {form.RPMCalculatorToolStripMenuItem1, form.btnRPM},
                {form.ETFromHorsepowerToolStripMenuItem, form.btnET}, {form.EstimatedETAndMPHFromEngineHorsepowerToolStripMenuItem, form.btnET},
                {form.ToolStripDropDownButton11, form.btnET},
                {form.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem, form.btnPowerfromMPH}, {form.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem1, form.btnPowerfromMPH},
                {form.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem2, form.btnPowerfromMPH}, {form.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem3, form.btnPowerfromMPH},
                {form.CarburetorFlowCFMToolStripMenuItem, form.btnFlowCFM}, {form.EngineFlowCFMToolStripMenuItem, form.btnFlowCFM},
                {form.ToolStripDropDownButton8, form.btnFlowCFM},
                {form.InjectorSizingToolStripMenuItem, form.btnInjector}, {form.InjectorSizingToolStripMenuItem1, form.btnInjector},
                {form.ToolStripDropDownButton6, form.btnUnitCoversion}, {form.ToolStripButton3, form.btnUnitCoversion}}
            ' Clicking the button first records that calculator's status text. Clearing the label
            ' before the entry's click means a match can only come from the entry itself, since
            ' the previous pair may have left the same text. The entry's Name serves as the
            ' failure message.
            For Each entry In entries
                entry.Value.PerformClick()
                Dim expected As String = form.ToolStripStatusLabel1.Text
                form.ToolStripStatusLabel1.Text = ""
                entry.Key.PerformClick()
                Assert.True(expected = form.ToolStripStatusLabel1.Text, entry.Key.Name)
            Next
        End Using
    End Sub

    ''' <summary>Mono's NumericUpDown raises no Click or MouseClick from its text box; raise them as Windows does.</summary>
    Private Shared Sub ClickInput(input As Control)
        ' OnClick and OnMouseClick are protected on Control, so reflection with Instance and
        ' NonPublic reaches them. Click goes first because the form's Click handlers hide the
        ' floating box and its MouseClick handlers show it again. The MouseEventArgs describe one
        ' left click at (5, 5).
        Dim flags As System.Reflection.BindingFlags = System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic
        GetType(Control).GetMethod("OnClick", flags).Invoke(input, {EventArgs.Empty})
        GetType(Control).GetMethod("OnMouseClick", flags).Invoke(input, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
    End Sub

    ''' <summary>Clicks keypad buttons, letting the keys that SendKeys queues reach the floating box.</summary>
    Private Shared Sub Press(form As frmCalculator, expected As String, ParamArray buttons() As Button)
        For Each key As Button In buttons
            key.PerformClick()
        Next
        ' SendKeys only queues keystrokes, so the loop pumps messages with DoEvents until the
        ' floating box shows the expected text or five seconds pass; after a timeout, the caller's
        ' assertions report the difference.
        Dim until As Date = Now.AddSeconds(5)
        Do While form.txtFloating.Text <> expected And Now < until
            Application.DoEvents()
        Loop
    End Sub

    <Fact>
    Public Sub KeypadEditsTheClickedInput()
        Using form As New frmCalculator()
            form.Show()
            ' SendKeys types into the focused control of the active window, so the form is made
            ' active first.
            form.Activate()
            form.btnDisplacement.PerformClick()
            ClickInput(form.Numeric1)
            Assert.True(form.txtFloating.Visible)
            Assert.Equal("4", form.txtFloating.Text)
            ' CE empties the floating box, and the form is expected to set Numeric1 to 0 and clear
            ' the displacement result. Typing 4.1 then gives π/4 × 4.1² × 3.48 × 8 ≈ 367.56, shown
            ' as "367.5".
            form.btnCE.PerformClick()
            Assert.Equal(0D, form.Numeric1.Value)
            Assert.Equal("", form.txtOutput1.Text)
            Press(form, "4.1", form.btn4, form.btnDecimal, form.btn1)
            Assert.Equal(4.1D, form.Numeric1.Value)
            Assert.Equal("367.5", form.txtOutput1.Text)
            ' The sign key turns 4.1 into -4.1, and a negative bore leaves no result; pressing it
            ' again gives 4.1 back.
            form.btnPlus.PerformClick()
            Assert.Equal(-4.1D, form.Numeric1.Value)
            Assert.Equal("", form.txtOutput1.Text)
            form.btnPlus.PerformClick()
            Assert.Equal(4.1D, form.Numeric1.Value)
            ' A value whose negative lies below the inputs' Minimum (-100) keeps its sign.
            ClickInput(form.Numeric2)
            form.btnCE.PerformClick()
            Press(form, "150", form.btn1, form.btn5, form.btn0)
            form.btnPlus.PerformClick()
            Assert.Equal(150D, form.Numeric2.Value)
            ' Numeric4 is hidden under the displacement calculator, and C zeroes only the visible
            ' inputs, so its value must come through unchanged.
            Dim hidden As Decimal = form.Numeric4.Value
            form.btnC.PerformClick()
            Assert.False(form.txtFloating.Visible)
            Assert.Equal({0D, 0D, 0D, hidden}, {form.Numeric1.Value, form.Numeric2.Value, form.Numeric3.Value, form.Numeric4.Value})
            Assert.Equal("", form.txtOutput1.Text)
            ' The sixth input, the piston dome, opens the box too.
            form.btnCompressionRatio.PerformClick()
            ClickInput(form.Numeric6)
            Assert.True(form.txtFloating.Visible)
            form.btnCE.PerformClick()
            ' The expected 11.62 is the same result the theory case gives with a 5 cc dome.
            Press(form, "5", form.btn5)
            Assert.Equal("11.62", form.txtOutput1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LegendAndBrochureOpenTheirWindows()
        Using form As New frmCalculator()
            form.Show()
            form.btnLegend.PerformClick()
            ' Single requires exactly one open frmLegend, so the window is closed before the next
            ' check. frm_Dyno is closed after each of its two ways of opening, the button and a
            ' click on PictureBox1.
            Assert.True(Application.OpenForms.OfType(Of frmLegend)().Single().Visible)
            Application.OpenForms.OfType(Of frmLegend)().Single().Close()
            For Each opens As Action In {Sub() form.btnMoreInformation.PerformClick(), Sub() ClickInput(form.PictureBox1)}
                opens()
                Assert.True(Application.OpenForms.OfType(Of frm_Dyno)().Single().Visible)
                Application.OpenForms.OfType(Of frm_Dyno)().Single().Close()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CalibrationPreviewsAndKeepsTheFactors()
        Using form As New frmCalculator()
            form.Show()
            ' Running the ET calculator first gives the calibration panel a horsepower, a weight
            ' and a quarter-mile result to start from, as the next assertions check.
            Calculate(form, "btnET", "350;3500")
            form.btnStartCalibration.PerformClick()
            Assert.True(form.Panel4.Visible)
            Assert.False(form.Panel5.Visible Or form.lblIntro.Visible Or form.Numeric1.Visible)
            Assert.Equal({"350", "3500", "13.19 @ 102.11"}, {form.txtCalibrationHP.Text, form.txtCalibrationWeight.Text, form.txtCalibration4.Text})
            ' Moving the track bars recalculates the preview at once with factors 110 and 120,
            ' before anything is saved: 13.19 @ 102.11 becomes 13.69 @ 93.38.
            form.TrackBar1.Value = 110
            form.TrackBar2.Value = 120
            Assert.Equal("13.69 @ 93.38", form.txtCalibration4.Text)
            ' The eighth-mile preview is kept so the test can check that saving copies it to
            ' txtOutput3, just as the quarter-mile preview goes to txtOutput2.
            Dim eighth As String = form.txtCalibration8.Text
            form.btnSaveCalibration.PerformClick()
            Assert.False(form.Panel4.Visible)
            Assert.Equal({"13.69 @ 93.38", eighth}, {form.txtOutput2.Text, form.txtOutput3.Text})
            ' "Calibration" reopens the panel with the stored factors, not the last unsaved move.
            form.btnCalibration.PerformClick()
            form.TrackBar1.Value = 90
            form.btnCalibration.PerformClick()
            Assert.Equal({110, 120}, {form.TrackBar1.Value, form.TrackBar2.Value})
        End Using
    End Sub

    ''' <summary>Clicks a button that opens a file dialog, and answers the dialog by clicking one of its buttons, as a user would.</summary>
    Private Shared Sub Answer(opens As Button, button As String)
        ' A Windows Forms timer ticks on the UI thread, and the modal dialog's message loop keeps
        ' it ticking while PerformClick below waits for the dialog to close. The first tick that
        ' finds a visible modal form only sets seen, so the click comes on a later tick, at least
        ' 300 ms on. End Using disposes the timer once the dialog has returned.
        Using timer As New Timer() With {.Interval = 300}
            ' Mono's dialog lists the folder on another thread; like a user, wait a moment after it shows.
            Dim seen As Boolean = False
            AddHandler timer.Tick,
                Sub()
                    For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal And f.Visible).ToList()
                        ' The dialog's button is matched by its Text, such as "Save", "Open" or
                        ' "Cancel", and First throws if none matches.
                        If seen Then dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                        seen = True
                    Next
                End Sub
            timer.Start()
            opens.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub SaveAndLoadRoundTripTheInputs()
        ' A new folder named by a GUID keeps the file apart from other runs. Presetting FileName
        ' makes the dialog's Save and Open use that path.
        Dim folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        Dim file As String = IO.Path.Combine(folder, "inputs.txt")
        Using form As New frmCalculator()
            form.Show()
            Calculate(form, "btnDisplacement", "4.03")
            Calculate(form, "btnHorsepower", "300")
            form.SaveFileDialog1.FileName = file
            ' Cancelling must write nothing, so the file cannot exist yet; the later Save answer
            ' writes the inputs of both calculators.
            Answer(form.btnSave, "Cancel")
            Assert.False(IO.File.Exists(file))
            Answer(form.btnSave, "Save")
            Calculate(form, "btnHorsepower", "200")
            Calculate(form, "btnDisplacement", "3.5")
            form.OpenFileDialog1.FileName = file
            ' After a cancelled load, the bore typed last, 3.5, stays. Opening the file restores
            ' the saved 4.03 with stroke 3.48 and the result 355.1, and the horsepower calculator
            ' gets its 300 back rather than 200.
            Answer(form.btnLoad, "Cancel")
            Assert.Equal(3.5D, form.Numeric1.Value)
            Answer(form.btnLoad, "Open")
            Assert.Equal({4.03D, 3.48D}, {form.Numeric1.Value, form.Numeric2.Value})
            Assert.Equal("355.1", form.txtOutput1.Text)
            form.btnHorsepower.PerformClick()
            Assert.Equal(300D, form.Numeric1.Value)
        End Using
        ' The recursive delete removes the saved file together with the folder.
        IO.Directory.Delete(folder, True)
    End Sub

End Class
