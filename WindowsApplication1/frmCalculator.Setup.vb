Partial Public Class frmCalculator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each calculator starts with typical inputs; the intro shows until a calculator is picked.
    ''' </summary>
    Private Sub frmCalculator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Virtual Engine Calculator"
        ToolStripStatusLabel1.Text = "Pick a calculator below or from the toolbar"
        InitialValue(1, 1) = 4 : InitialValue(1, 2) = 3.48 : InitialValue(1, 3) = 8
        InitialValue(2, 1) = 4 : InitialValue(2, 2) = 3.48 : InitialValue(2, 3) = 64 : InitialValue(2, 4) = 4.1 : InitialValue(2, 5) = 0.039 : InitialValue(2, 6) = 0
        InitialValue(3, 1) = 3.48 : InitialValue(3, 2) = 5.7 : InitialValue(3, 3) = 9.025
        InitialValue(4, 1) = 6000 : InitialValue(4, 2) = 120 : InitialValue(4, 3) = 28
        InitialValue(5, 1) = 6000 : InitialValue(5, 2) = 4.11 : InitialValue(5, 3) = 28
        InitialValue(6, 1) = 3.48 : InitialValue(6, 2) = 6000
        InitialValue(7, 1) = 400 : InitialValue(7, 2) = 5252
        InitialValue(8, 1) = 250 : InitialValue(8, 2) = 8
        InitialValue(9, 1) = 400 : InitialValue(9, 2) = 400
        InitialValue(10, 1) = 350 : InitialValue(10, 2) = 3500
        InitialValue(11, 1) = 102 : InitialValue(11, 2) = 3500
        InitialValue(12, 1) = 6500 : InitialValue(12, 2) = 350 : InitialValue(12, 3) = 85
        InitialValue(13, 1) = 400 : InitialValue(13, 2) = 8
        InitialValue(14, 1) = 12000 : InitialValue(14, 2) = 6 : InitialValue(14, 3) = 12
        InitialValue(15, 1) = 1 : InitialValue(15, 2) = 350 : InitialValue(15, 3) = 5.7
    End Sub

    ''' <summary>
    ''' Hides every part that a calculator or the calibration shows, and the intro over the display,
    ''' and puts back what single calculators move. Input values are left alone: their ValueChanged
    ''' would store them under the new CalcSelect.
    ''' </summary>
    Private Sub ClearDisplay()
        For Each part As Control In New Control() {Label1, Label2, Label3, Label4, Label5, Label6, Label7, Label8, Label9, _
                Numeric1, Numeric2, Numeric3, Numeric4, Numeric5, Numeric6, txtOutput1, txtOutput2, txtOutput3, _
                AxCar1, AxCar2, Panel2, Panel3, Panel4, Panel5, txtFloating, lblIntro, PictureBoxLogo}
            part.Visible = False
        Next
        TableLayoutPanel1.Top = 28
        AxCar1.Left = 388
        txtOutput1.Width = 60 : txtOutput2.Width = 60 : txtOutput3.Width = 60
    End Sub

    ''' <summary>
    ''' Empties the results, so that a calculation whose inputs are not all positive shows none.
    ''' </summary>
    Private Sub ResetInputs()
        txtOutput1.Text = "" : txtOutput2.Text = "" : txtOutput3.Text = ""
    End Sub

    ''' <summary>
    ''' Brings back the calculator that CalcSelect names, with its inputs and results, or the intro.
    ''' </summary>
    Private Sub ShowCalculator()
        If CalcSelect = 0 Then
            lblIntro.Visible = True : PictureBoxLogo.Visible = True
        Else
            CType(New Button() {Nothing, btnDisplacement, btnCompressionRatio, btnCompressionHeight, btnGearing, btnMPH, btnPistonSpeed, btnHorsepower, _
                btnHeadFlow, btnRPM, btnET, btnPowerfromMPH, btnFlowCFM, btnInjector, btnPayments, btnUnitCoversion}(CalcSelect), Button).PerformClick()
        End If
    End Sub

    Private Sub btnLegend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLegend.Click
        frmLegend.Show()
    End Sub

    Private Sub btnMoreInformation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoreInformation.Click, PictureBox1.Click
        frm_Dyno.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Process.Start(myTargetOrder)
    End Sub

    ''' <summary>
    ''' "Calibration" and "Go" open the calibration panel alone, with the stored factors and the ET
    ''' calculator's horsepower and weight.
    ''' </summary>
    Private Sub btnCalibration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration.Click, btnStartCalibration.Click
        ClearDisplay()
        TrackBar1.Value = My.Settings.ETFactor
        TrackBar2.Value = My.Settings.MPHFactor
        txtCalibrationHP.Text = InitialValue(10, 1)
        txtCalibrationWeight.Text = InitialValue(10, 2)
        Panel4.Visible = True
    End Sub

    Private Sub CalibrationPreview(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged, TrackBar2.ValueChanged, txtCalibrationHP.TextChanged, txtCalibrationWeight.TextChanged
        txtCalibration4.Text = "" : txtCalibration8.Text = ""
        If Val(txtCalibrationHP.Text) > 0 And Val(txtCalibrationWeight.Text) > 0 Then
            EstimateET(Val(txtCalibrationHP.Text), Val(txtCalibrationWeight.Text), TrackBar1.Value, TrackBar2.Value, txtCalibration4, txtCalibration8)
        End If
    End Sub

    ''' <summary>
    ''' "Finished" keeps the factors; My.Application saves them when the program closes.
    ''' </summary>
    Private Sub btnSaveCalibration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveCalibration.Click
        My.Settings.ETFactor = TrackBar1.Value
        My.Settings.MPHFactor = TrackBar2.Value
        Panel4.Visible = False
        ShowCalculator()
    End Sub

    ''' <summary>
    ''' "Save" writes the InitialValue table as plain text, one value a line, row by row.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim Lines As New List(Of String)
            For Each Value As Double In InitialValue
                Lines.Add(Trim(Str(Value)))
            Next
            IO.File.WriteAllLines(SaveFileDialog1.FileName, Lines)
        End If
    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim Lines() As String = IO.File.ReadAllLines(OpenFileDialog1.FileName)
            For i As Integer = 0 To 15
                For j As Integer = 0 To 6
                    InitialValue(i, j) = Val(Lines(i * 7 + j))
                Next
            Next
            If CalcSelect > 0 Then ShowCalculator()
        End If
    End Sub

End Class
