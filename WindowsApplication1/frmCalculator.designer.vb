Partial Class frmCalculator
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalculator))
        Me.btnUnitCoversion = New System.Windows.Forms.Button()
        Me.btnPayments = New System.Windows.Forms.Button()
        Me.btnInjector = New System.Windows.Forms.Button()
        Me.btnFlowCFM = New System.Windows.Forms.Button()
        Me.btnPowerfromMPH = New System.Windows.Forms.Button()
        Me.btnET = New System.Windows.Forms.Button()
        Me.btnRPM = New System.Windows.Forms.Button()
        Me.btnHeadFlow = New System.Windows.Forms.Button()
        Me.btnHorsepower = New System.Windows.Forms.Button()
        Me.btnMPH = New System.Windows.Forms.Button()
        Me.btnGearing = New System.Windows.Forms.Button()
        Me.btnCompressionRatio = New System.Windows.Forms.Button()
        Me.btnPistonSpeed = New System.Windows.Forms.Button()
        Me.btnCompressionHeight = New System.Windows.Forms.Button()
        Me.btnDisplacement = New System.Windows.Forms.Button()
        Me.btnLegend = New System.Windows.Forms.Button()
        Me.btnCalibration = New System.Windows.Forms.Button()
        Me.btnLoad = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCE = New System.Windows.Forms.Button()
        Me.btnC = New System.Windows.Forms.Button()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.btnDecimal = New System.Windows.Forms.Button()
        Me.btnPlus = New System.Windows.Forms.Button()
        Me.btn0 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.btn6 = New System.Windows.Forms.Button()
        Me.btn5 = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn9 = New System.Windows.Forms.Button()
        Me.btn8 = New System.Windows.Forms.Button()
        Me.btn7 = New System.Windows.Forms.Button()
        Me.btnMoreInformation = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.txtFloating = New System.Windows.Forms.TextBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.lblIntro = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblCalibration = New System.Windows.Forms.Label()
        Me.btnStartCalibration = New System.Windows.Forms.Button()
        Me.PictureBoxLogo = New System.Windows.Forms.PictureBox()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton7 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.CompressionRatioToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompressionHeightToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton8 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.EngineFlowCFMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InjectorSizingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton9 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.RearGearRatioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RPMCalculatorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPHCalculatorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton10 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ApproximateHorsepowerFromCylinderHeadFlowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HorsepowerFromEngineTorqueAndRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton11 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.EstimatedETAndMPHFromEngineHorsepowerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.opt18 = New System.Windows.Forms.RadioButton()
        Me.opt14 = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtCalibration4 = New System.Windows.Forms.TextBox()
        Me.lblCalibrationET4 = New System.Windows.Forms.Label()
        Me.txtCalibration8 = New System.Windows.Forms.TextBox()
        Me.lblCalibrationET8 = New System.Windows.Forms.Label()
        Me.txtCalibrationWeight = New System.Windows.Forms.TextBox()
        Me.lblCalibrationWeight = New System.Windows.Forms.Label()
        Me.txtCalibrationHP = New System.Windows.Forms.TextBox()
        Me.lblCalibrationHP = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.btnSaveCalibration = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Numeric3 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtOutput3 = New System.Windows.Forms.TextBox()
        Me.txtOutput2 = New System.Windows.Forms.TextBox()
        Me.txtOutput1 = New System.Windows.Forms.TextBox()
        Me.Numeric1 = New System.Windows.Forms.NumericUpDown()
        Me.Numeric2 = New System.Windows.Forms.NumericUpDown()
        Me.Numeric4 = New System.Windows.Forms.NumericUpDown()
        Me.Numeric5 = New System.Windows.Forms.NumericUpDown()
        Me.Numeric6 = New System.Windows.Forms.NumericUpDown()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.optNA = New System.Windows.Forms.RadioButton()
        Me.optSuper = New System.Windows.Forms.RadioButton()
        Me.optTurbo = New System.Windows.Forms.RadioButton()
        Me.AxCar1 = New AxCARLib.AxCar()
        Me.AxCar2 = New AxCARLib.AxCar()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.CompressionRatioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompressionHeightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.CarburetorFlowCFMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InjectorSizingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.GearRatioCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPHCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RPMCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton4 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ApproximateHorsepowerFromHeadFlowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HorsepowerFromTorqueAndRPMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton5 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ETFromHorsepowerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.Numeric3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeric1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeric2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeric4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeric5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeric6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.AxCar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxCar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnUnitCoversion
        '
        Me.btnUnitCoversion.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnUnitCoversion.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnUnitCoversion.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnUnitCoversion.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnUnitCoversion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUnitCoversion.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUnitCoversion.Location = New System.Drawing.Point(252, 293)
        Me.btnUnitCoversion.Margin = New System.Windows.Forms.Padding(1)
        Me.btnUnitCoversion.Name = "btnUnitCoversion"
        Me.btnUnitCoversion.Size = New System.Drawing.Size(119, 32)
        Me.btnUnitCoversion.TabIndex = 62
        Me.btnUnitCoversion.Text = "Unit Conversion"
        Me.btnUnitCoversion.UseVisualStyleBackColor = True
        '
        'btnPayments
        '
        Me.btnPayments.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnPayments.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnPayments.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnPayments.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnPayments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPayments.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPayments.Location = New System.Drawing.Point(252, 259)
        Me.btnPayments.Margin = New System.Windows.Forms.Padding(1)
        Me.btnPayments.Name = "btnPayments"
        Me.btnPayments.Size = New System.Drawing.Size(119, 32)
        Me.btnPayments.TabIndex = 61
        Me.btnPayments.Text = "Loan Payments"
        Me.btnPayments.UseVisualStyleBackColor = True
        '
        'btnInjector
        '
        Me.btnInjector.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnInjector.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnInjector.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnInjector.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnInjector.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInjector.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnInjector.Location = New System.Drawing.Point(252, 225)
        Me.btnInjector.Margin = New System.Windows.Forms.Padding(1)
        Me.btnInjector.Name = "btnInjector"
        Me.btnInjector.Size = New System.Drawing.Size(119, 32)
        Me.btnInjector.TabIndex = 60
        Me.btnInjector.Text = "Injector Sizing"
        Me.btnInjector.UseVisualStyleBackColor = True
        '
        'btnFlowCFM
        '
        Me.btnFlowCFM.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnFlowCFM.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnFlowCFM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnFlowCFM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnFlowCFM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFlowCFM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFlowCFM.Location = New System.Drawing.Point(252, 191)
        Me.btnFlowCFM.Margin = New System.Windows.Forms.Padding(1)
        Me.btnFlowCFM.Name = "btnFlowCFM"
        Me.btnFlowCFM.Size = New System.Drawing.Size(119, 32)
        Me.btnFlowCFM.TabIndex = 59
        Me.btnFlowCFM.Text = "Engine Flow CFM"
        Me.btnFlowCFM.UseVisualStyleBackColor = True
        '
        'btnPowerfromMPH
        '
        Me.btnPowerfromMPH.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnPowerfromMPH.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnPowerfromMPH.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnPowerfromMPH.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnPowerfromMPH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPowerfromMPH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPowerfromMPH.Location = New System.Drawing.Point(252, 157)
        Me.btnPowerfromMPH.Margin = New System.Windows.Forms.Padding(1)
        Me.btnPowerfromMPH.Name = "btnPowerfromMPH"
        Me.btnPowerfromMPH.Size = New System.Drawing.Size(119, 32)
        Me.btnPowerfromMPH.TabIndex = 58
        Me.btnPowerfromMPH.Text = "Power from MPH"
        Me.btnPowerfromMPH.UseVisualStyleBackColor = True
        '
        'btnET
        '
        Me.btnET.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnET.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnET.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnET.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnET.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnET.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnET.Location = New System.Drawing.Point(131, 293)
        Me.btnET.Margin = New System.Windows.Forms.Padding(1)
        Me.btnET.Name = "btnET"
        Me.btnET.Size = New System.Drawing.Size(119, 32)
        Me.btnET.TabIndex = 57
        Me.btnET.Text = "ET from Power"
        Me.btnET.UseVisualStyleBackColor = True
        '
        'btnRPM
        '
        Me.btnRPM.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnRPM.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRPM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnRPM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRPM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRPM.Location = New System.Drawing.Point(131, 259)
        Me.btnRPM.Margin = New System.Windows.Forms.Padding(1)
        Me.btnRPM.Name = "btnRPM"
        Me.btnRPM.Size = New System.Drawing.Size(119, 32)
        Me.btnRPM.TabIndex = 56
        Me.btnRPM.Text = "Horsepower to RPM"
        Me.btnRPM.UseVisualStyleBackColor = True
        '
        'btnHeadFlow
        '
        Me.btnHeadFlow.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnHeadFlow.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnHeadFlow.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnHeadFlow.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnHeadFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHeadFlow.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnHeadFlow.Location = New System.Drawing.Point(131, 225)
        Me.btnHeadFlow.Margin = New System.Windows.Forms.Padding(1)
        Me.btnHeadFlow.Name = "btnHeadFlow"
        Me.btnHeadFlow.Size = New System.Drawing.Size(119, 32)
        Me.btnHeadFlow.TabIndex = 55
        Me.btnHeadFlow.Text = "HP from Head Flow"
        Me.btnHeadFlow.UseVisualStyleBackColor = True
        '
        'btnHorsepower
        '
        Me.btnHorsepower.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnHorsepower.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnHorsepower.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnHorsepower.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnHorsepower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHorsepower.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnHorsepower.Location = New System.Drawing.Point(131, 191)
        Me.btnHorsepower.Margin = New System.Windows.Forms.Padding(1)
        Me.btnHorsepower.Name = "btnHorsepower"
        Me.btnHorsepower.Size = New System.Drawing.Size(119, 32)
        Me.btnHorsepower.TabIndex = 54
        Me.btnHorsepower.Text = "Horsepower"
        Me.btnHorsepower.UseVisualStyleBackColor = True
        '
        'btnMPH
        '
        Me.btnMPH.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnMPH.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMPH.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnMPH.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnMPH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMPH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMPH.Location = New System.Drawing.Point(10, 293)
        Me.btnMPH.Margin = New System.Windows.Forms.Padding(1)
        Me.btnMPH.Name = "btnMPH"
        Me.btnMPH.Size = New System.Drawing.Size(119, 32)
        Me.btnMPH.TabIndex = 52
        Me.btnMPH.Text = "Gear-RPM to MPH"
        Me.btnMPH.UseVisualStyleBackColor = True
        '
        'btnGearing
        '
        Me.btnGearing.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnGearing.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnGearing.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnGearing.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnGearing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGearing.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGearing.Location = New System.Drawing.Point(10, 259)
        Me.btnGearing.Margin = New System.Windows.Forms.Padding(1)
        Me.btnGearing.Name = "btnGearing"
        Me.btnGearing.Size = New System.Drawing.Size(119, 32)
        Me.btnGearing.TabIndex = 51
        Me.btnGearing.Text = "Rear Gear Ratio"
        Me.btnGearing.UseVisualStyleBackColor = True
        '
        'btnCompressionRatio
        '
        Me.btnCompressionRatio.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCompressionRatio.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCompressionRatio.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnCompressionRatio.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnCompressionRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompressionRatio.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCompressionRatio.Location = New System.Drawing.Point(10, 191)
        Me.btnCompressionRatio.Margin = New System.Windows.Forms.Padding(1)
        Me.btnCompressionRatio.Name = "btnCompressionRatio"
        Me.btnCompressionRatio.Size = New System.Drawing.Size(119, 32)
        Me.btnCompressionRatio.TabIndex = 49
        Me.btnCompressionRatio.Text = "Compression Ratio"
        Me.btnCompressionRatio.UseVisualStyleBackColor = True
        '
        'btnPistonSpeed
        '
        Me.btnPistonSpeed.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnPistonSpeed.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnPistonSpeed.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnPistonSpeed.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnPistonSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPistonSpeed.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPistonSpeed.Location = New System.Drawing.Point(131, 157)
        Me.btnPistonSpeed.Margin = New System.Windows.Forms.Padding(1)
        Me.btnPistonSpeed.Name = "btnPistonSpeed"
        Me.btnPistonSpeed.Size = New System.Drawing.Size(119, 32)
        Me.btnPistonSpeed.TabIndex = 53
        Me.btnPistonSpeed.Text = "Piston Speed"
        Me.btnPistonSpeed.UseVisualStyleBackColor = True
        '
        'btnCompressionHeight
        '
        Me.btnCompressionHeight.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCompressionHeight.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCompressionHeight.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnCompressionHeight.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnCompressionHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompressionHeight.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCompressionHeight.Location = New System.Drawing.Point(10, 225)
        Me.btnCompressionHeight.Margin = New System.Windows.Forms.Padding(1)
        Me.btnCompressionHeight.Name = "btnCompressionHeight"
        Me.btnCompressionHeight.Size = New System.Drawing.Size(119, 32)
        Me.btnCompressionHeight.TabIndex = 50
        Me.btnCompressionHeight.Text = "Compression Height"
        Me.btnCompressionHeight.UseVisualStyleBackColor = True
        '
        'btnDisplacement
        '
        Me.btnDisplacement.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnDisplacement.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDisplacement.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnDisplacement.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnDisplacement.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDisplacement.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDisplacement.Location = New System.Drawing.Point(10, 157)
        Me.btnDisplacement.Margin = New System.Windows.Forms.Padding(1)
        Me.btnDisplacement.Name = "btnDisplacement"
        Me.btnDisplacement.Size = New System.Drawing.Size(119, 32)
        Me.btnDisplacement.TabIndex = 48
        Me.btnDisplacement.Text = "Displacement"
        Me.btnDisplacement.UseVisualStyleBackColor = True
        '
        'btnLegend
        '
        Me.btnLegend.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnLegend.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnLegend.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnLegend.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnLegend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLegend.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLegend.Location = New System.Drawing.Point(501, 259)
        Me.btnLegend.Margin = New System.Windows.Forms.Padding(1)
        Me.btnLegend.Name = "btnLegend"
        Me.btnLegend.Size = New System.Drawing.Size(79, 32)
        Me.btnLegend.TabIndex = 77
        Me.btnLegend.Text = "Legend"
        Me.btnLegend.UseVisualStyleBackColor = True
        '
        'btnCalibration
        '
        Me.btnCalibration.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCalibration.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCalibration.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnCalibration.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnCalibration.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCalibration.Location = New System.Drawing.Point(501, 293)
        Me.btnCalibration.Margin = New System.Windows.Forms.Padding(1)
        Me.btnCalibration.Name = "btnCalibration"
        Me.btnCalibration.Size = New System.Drawing.Size(79, 32)
        Me.btnCalibration.TabIndex = 81
        Me.btnCalibration.Text = "Calibration"
        Me.btnCalibration.UseVisualStyleBackColor = True
        '
        'btnLoad
        '
        Me.btnLoad.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnLoad.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnLoad.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnLoad.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnLoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLoad.Location = New System.Drawing.Point(501, 225)
        Me.btnLoad.Margin = New System.Windows.Forms.Padding(1)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(79, 32)
        Me.btnLoad.TabIndex = 73
        Me.btnLoad.Text = "Load"
        Me.btnLoad.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnSave.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSave.Location = New System.Drawing.Point(501, 191)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(1)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(79, 32)
        Me.btnSave.TabIndex = 69
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCE
        '
        Me.btnCE.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCE.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCE.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnCE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnCE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCE.Location = New System.Drawing.Point(534, 157)
        Me.btnCE.Margin = New System.Windows.Forms.Padding(1)
        Me.btnCE.Name = "btnCE"
        Me.btnCE.Size = New System.Drawing.Size(46, 32)
        Me.btnCE.TabIndex = 65
        Me.btnCE.Text = "CE"
        Me.btnCE.UseVisualStyleBackColor = True
        '
        'btnC
        '
        Me.btnC.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnC.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnC.Location = New System.Drawing.Point(501, 157)
        Me.btnC.Margin = New System.Windows.Forms.Padding(1)
        Me.btnC.Name = "btnC"
        Me.btnC.Size = New System.Drawing.Size(31, 32)
        Me.btnC.TabIndex = 64
        Me.btnC.Text = "C"
        Me.btnC.UseVisualStyleBackColor = True
        '
        'btnCalculate
        '
        Me.btnCalculate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnCalculate.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCalculate.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnCalculate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnCalculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCalculate.Location = New System.Drawing.Point(387, 157)
        Me.btnCalculate.Margin = New System.Windows.Forms.Padding(1)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(112, 32)
        Me.btnCalculate.TabIndex = 63
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'btnDecimal
        '
        Me.btnDecimal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnDecimal.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDecimal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnDecimal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnDecimal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDecimal.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDecimal.Location = New System.Drawing.Point(463, 293)
        Me.btnDecimal.Margin = New System.Windows.Forms.Padding(1)
        Me.btnDecimal.Name = "btnDecimal"
        Me.btnDecimal.Size = New System.Drawing.Size(36, 32)
        Me.btnDecimal.TabIndex = 80
        Me.btnDecimal.Text = "."
        Me.btnDecimal.UseVisualStyleBackColor = True
        '
        'btnPlus
        '
        Me.btnPlus.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnPlus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnPlus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btnPlus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlus.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPlus.Location = New System.Drawing.Point(425, 293)
        Me.btnPlus.Margin = New System.Windows.Forms.Padding(1)
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.Size = New System.Drawing.Size(36, 32)
        Me.btnPlus.TabIndex = 79
        Me.btnPlus.Text = "+/-"
        Me.btnPlus.UseVisualStyleBackColor = True
        '
        'btn0
        '
        Me.btn0.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn0.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn0.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn0.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn0.Location = New System.Drawing.Point(387, 293)
        Me.btn0.Margin = New System.Windows.Forms.Padding(1)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(36, 32)
        Me.btn0.TabIndex = 78
        Me.btn0.Text = "0"
        Me.btn0.UseVisualStyleBackColor = True
        '
        'btn3
        '
        Me.btn3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn3.Location = New System.Drawing.Point(463, 259)
        Me.btn3.Margin = New System.Windows.Forms.Padding(1)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(36, 32)
        Me.btn3.TabIndex = 76
        Me.btn3.Text = "3"
        Me.btn3.UseVisualStyleBackColor = True
        '
        'btn2
        '
        Me.btn2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn2.Location = New System.Drawing.Point(425, 259)
        Me.btn2.Margin = New System.Windows.Forms.Padding(1)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(36, 32)
        Me.btn2.TabIndex = 75
        Me.btn2.Text = "2"
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btn1
        '
        Me.btn1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn1.Location = New System.Drawing.Point(387, 259)
        Me.btn1.Margin = New System.Windows.Forms.Padding(1)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(36, 32)
        Me.btn1.TabIndex = 74
        Me.btn1.Text = "1"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'btn6
        '
        Me.btn6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn6.Location = New System.Drawing.Point(463, 225)
        Me.btn6.Margin = New System.Windows.Forms.Padding(1)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(36, 32)
        Me.btn6.TabIndex = 72
        Me.btn6.Text = "6"
        Me.btn6.UseVisualStyleBackColor = True
        '
        'btn5
        '
        Me.btn5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn5.Location = New System.Drawing.Point(425, 225)
        Me.btn5.Margin = New System.Windows.Forms.Padding(1)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(36, 32)
        Me.btn5.TabIndex = 71
        Me.btn5.Text = "5"
        Me.btn5.UseVisualStyleBackColor = True
        '
        'btn4
        '
        Me.btn4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn4.Location = New System.Drawing.Point(387, 225)
        Me.btn4.Margin = New System.Windows.Forms.Padding(1)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(36, 32)
        Me.btn4.TabIndex = 70
        Me.btn4.Text = "4"
        Me.btn4.UseVisualStyleBackColor = True
        '
        'btn9
        '
        Me.btn9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn9.Location = New System.Drawing.Point(463, 191)
        Me.btn9.Margin = New System.Windows.Forms.Padding(1)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(36, 32)
        Me.btn9.TabIndex = 68
        Me.btn9.Text = "9"
        Me.btn9.UseVisualStyleBackColor = True
        '
        'btn8
        '
        Me.btn8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn8.Location = New System.Drawing.Point(425, 191)
        Me.btn8.Margin = New System.Windows.Forms.Padding(1)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(36, 32)
        Me.btn8.TabIndex = 67
        Me.btn8.Text = "8"
        Me.btn8.UseVisualStyleBackColor = True
        '
        'btn7
        '
        Me.btn7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.btn7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btn7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn7.Location = New System.Drawing.Point(387, 191)
        Me.btn7.Margin = New System.Windows.Forms.Padding(1)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(36, 32)
        Me.btn7.TabIndex = 66
        Me.btn7.Text = "7"
        Me.btn7.UseVisualStyleBackColor = True
        '
        'btnMoreInformation
        '
        Me.btnMoreInformation.Location = New System.Drawing.Point(267, 480)
        Me.btnMoreInformation.Name = "btnMoreInformation"
        Me.btnMoreInformation.Size = New System.Drawing.Size(107, 26)
        Me.btnMoreInformation.TabIndex = 83
        Me.btnMoreInformation.Text = "More Information"
        Me.btnMoreInformation.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(386, 480)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(179, 26)
        Me.Button5.TabIndex = 85
        Me.Button5.Text = "Online Purchase and Download"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripDropDownButton7, Me.ToolStripSeparator2, Me.ToolStripDropDownButton8, Me.ToolStripSeparator3, Me.ToolStripDropDownButton9, Me.ToolStripSeparator4, Me.ToolStripDropDownButton10, Me.ToolStripSeparator5, Me.ToolStripDropDownButton11, Me.ToolStripSeparator6, Me.ToolStripButton3})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(592, 25)
        Me.ToolStrip1.TabIndex = 86
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 516)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(592, 22)
        Me.StatusStrip1.TabIndex = 87
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'txtFloating
        '
        Me.txtFloating.BackColor = System.Drawing.Color.Black
        Me.txtFloating.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFloating.ForeColor = System.Drawing.Color.Lavender
        Me.txtFloating.Location = New System.Drawing.Point(275, 174)
        Me.txtFloating.Name = "txtFloating"
        Me.txtFloating.Size = New System.Drawing.Size(57, 26)
        Me.txtFloating.TabIndex = 91
        Me.txtFloating.Text = "11"
        Me.txtFloating.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFloating.Visible = False
        '
        'lblIntro
        '
        Me.lblIntro.BackColor = System.Drawing.Color.Black
        Me.lblIntro.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntro.ForeColor = System.Drawing.Color.Lavender
        Me.lblIntro.Location = New System.Drawing.Point(190, 39)
        Me.lblIntro.Name = "lblIntro"
        Me.lblIntro.Size = New System.Drawing.Size(393, 104)
        Me.lblIntro.TabIndex = 89
        Me.lblIntro.Text = "Welcome to Virtual Engine Calculator" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Select Any Calculation Button Below to Begin"
        Me.lblIntro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Controls.Add(Me.lblCalibration)
        Me.Panel5.Controls.Add(Me.btnStartCalibration)
        Me.Panel5.Location = New System.Drawing.Point(206, 110)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(378, 34)
        Me.Panel5.TabIndex = 92
        '
        'lblCalibration
        '
        Me.lblCalibration.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblCalibration.AutoSize = True
        Me.lblCalibration.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalibration.ForeColor = System.Drawing.Color.Lavender
        Me.lblCalibration.Location = New System.Drawing.Point(1, 8)
        Me.lblCalibration.Name = "lblCalibration"
        Me.lblCalibration.Size = New System.Drawing.Size(306, 16)
        Me.lblCalibration.TabIndex = 101
        Me.lblCalibration.Text = "Vehicle Setup and Calibration Adjustments"
        Me.lblCalibration.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnStartCalibration
        '
        Me.btnStartCalibration.Location = New System.Drawing.Point(308, 5)
        Me.btnStartCalibration.Name = "btnStartCalibration"
        Me.btnStartCalibration.Size = New System.Drawing.Size(40, 21)
        Me.btnStartCalibration.TabIndex = 0
        Me.btnStartCalibration.Text = "Go"
        Me.btnStartCalibration.UseVisualStyleBackColor = True
        '
        'PictureBoxLogo
        '
        Me.PictureBoxLogo.BackColor = System.Drawing.Color.Black
        Me.PictureBoxLogo.BackgroundImage = My.Resources.Resources.V21_blk
        Me.PictureBoxLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBoxLogo.Location = New System.Drawing.Point(9, 42)
        Me.PictureBoxLogo.Name = "PictureBoxLogo"
        Me.PictureBoxLogo.Size = New System.Drawing.Size(192, 101)
        Me.PictureBoxLogo.TabIndex = 104
        Me.PictureBoxLogo.TabStop = False
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(74, 22)
        Me.ToolStripButton2.Text = "Displacement"
        '
        'ToolStripDropDownButton7
        '
        Me.ToolStripDropDownButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CompressionRatioToolStripMenuItem1, Me.CompressionHeightToolStripMenuItem1})
        Me.ToolStripDropDownButton7.Image = CType(resources.GetObject("ToolStripDropDownButton7.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton7.Name = "ToolStripDropDownButton7"
        Me.ToolStripDropDownButton7.Size = New System.Drawing.Size(81, 22)
        Me.ToolStripDropDownButton7.Text = "Compression"
        '
        'CompressionRatioToolStripMenuItem1
        '
        Me.CompressionRatioToolStripMenuItem1.Name = "CompressionRatioToolStripMenuItem1"
        Me.CompressionRatioToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.CompressionRatioToolStripMenuItem1.Text = "Compression Ratio"
        '
        'CompressionHeightToolStripMenuItem1
        '
        Me.CompressionHeightToolStripMenuItem1.Name = "CompressionHeightToolStripMenuItem1"
        Me.CompressionHeightToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.CompressionHeightToolStripMenuItem1.Text = "Compression Height"
        '
        'ToolStripDropDownButton8
        '
        Me.ToolStripDropDownButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EngineFlowCFMToolStripMenuItem, Me.InjectorSizingToolStripMenuItem1})
        Me.ToolStripDropDownButton8.Image = CType(resources.GetObject("ToolStripDropDownButton8.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton8.Name = "ToolStripDropDownButton8"
        Me.ToolStripDropDownButton8.Size = New System.Drawing.Size(65, 22)
        Me.ToolStripDropDownButton8.Text = "Induction"
        '
        'EngineFlowCFMToolStripMenuItem
        '
        Me.EngineFlowCFMToolStripMenuItem.Name = "EngineFlowCFMToolStripMenuItem"
        Me.EngineFlowCFMToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.EngineFlowCFMToolStripMenuItem.Text = "Engine Flow CFM"
        '
        'InjectorSizingToolStripMenuItem1
        '
        Me.InjectorSizingToolStripMenuItem1.Name = "InjectorSizingToolStripMenuItem1"
        Me.InjectorSizingToolStripMenuItem1.Size = New System.Drawing.Size(166, 22)
        Me.InjectorSizingToolStripMenuItem1.Text = "Injector Sizing"
        '
        'ToolStripDropDownButton9
        '
        Me.ToolStripDropDownButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RearGearRatioToolStripMenuItem, Me.RPMCalculatorToolStripMenuItem1, Me.MPHCalculatorToolStripMenuItem1})
        Me.ToolStripDropDownButton9.Image = CType(resources.GetObject("ToolStripDropDownButton9.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton9.Name = "ToolStripDropDownButton9"
        Me.ToolStripDropDownButton9.Size = New System.Drawing.Size(57, 22)
        Me.ToolStripDropDownButton9.Text = "Gearing"
        '
        'RearGearRatioToolStripMenuItem
        '
        Me.RearGearRatioToolStripMenuItem.Name = "RearGearRatioToolStripMenuItem"
        Me.RearGearRatioToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.RearGearRatioToolStripMenuItem.Text = "Rear Gear Ratio"
        '
        'RPMCalculatorToolStripMenuItem1
        '
        Me.RPMCalculatorToolStripMenuItem1.Name = "RPMCalculatorToolStripMenuItem1"
        Me.RPMCalculatorToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.RPMCalculatorToolStripMenuItem1.Text = "RPM Calculator"
        '
        'MPHCalculatorToolStripMenuItem1
        '
        Me.MPHCalculatorToolStripMenuItem1.Name = "MPHCalculatorToolStripMenuItem1"
        Me.MPHCalculatorToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.MPHCalculatorToolStripMenuItem1.Text = "MPH Calculator"
        '
        'ToolStripDropDownButton10
        '
        Me.ToolStripDropDownButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ApproximateHorsepowerFromCylinderHeadFlowToolStripMenuItem, Me.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem2, Me.HorsepowerFromEngineTorqueAndRToolStripMenuItem})
        Me.ToolStripDropDownButton10.Image = CType(resources.GetObject("ToolStripDropDownButton10.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton10.Name = "ToolStripDropDownButton10"
        Me.ToolStripDropDownButton10.Size = New System.Drawing.Size(78, 22)
        Me.ToolStripDropDownButton10.Text = "Horsepower"
        '
        'ApproximateHorsepowerFromCylinderHeadFlowToolStripMenuItem
        '
        Me.ApproximateHorsepowerFromCylinderHeadFlowToolStripMenuItem.Name = "ApproximateHorsepowerFromCylinderHeadFlowToolStripMenuItem"
        Me.ApproximateHorsepowerFromCylinderHeadFlowToolStripMenuItem.Size = New System.Drawing.Size(327, 22)
        Me.ApproximateHorsepowerFromCylinderHeadFlowToolStripMenuItem.Text = "Approximate Horsepower from Cylinder Head Flow"
        '
        'ApproximateHorsepowerFromTrapSpeedToolStripMenuItem2
        '
        Me.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem2.Name = "ApproximateHorsepowerFromTrapSpeedToolStripMenuItem2"
        Me.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem2.Size = New System.Drawing.Size(327, 22)
        Me.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem2.Text = "Approximate Horsepower from Trap Speed"
        '
        'HorsepowerFromEngineTorqueAndRToolStripMenuItem
        '
        Me.HorsepowerFromEngineTorqueAndRToolStripMenuItem.Name = "HorsepowerFromEngineTorqueAndRToolStripMenuItem"
        Me.HorsepowerFromEngineTorqueAndRToolStripMenuItem.Size = New System.Drawing.Size(327, 22)
        Me.HorsepowerFromEngineTorqueAndRToolStripMenuItem.Text = "Horsepower from Engine Torque and RPM"
        '
        'ToolStripDropDownButton11
        '
        Me.ToolStripDropDownButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton11.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EstimatedETAndMPHFromEngineHorsepowerToolStripMenuItem, Me.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem3})
        Me.ToolStripDropDownButton11.Image = CType(resources.GetObject("ToolStripDropDownButton11.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton11.Name = "ToolStripDropDownButton11"
        Me.ToolStripDropDownButton11.Size = New System.Drawing.Size(81, 22)
        Me.ToolStripDropDownButton11.Text = "Performance"
        '
        'EstimatedETAndMPHFromEngineHorsepowerToolStripMenuItem
        '
        Me.EstimatedETAndMPHFromEngineHorsepowerToolStripMenuItem.Name = "EstimatedETAndMPHFromEngineHorsepowerToolStripMenuItem"
        Me.EstimatedETAndMPHFromEngineHorsepowerToolStripMenuItem.Size = New System.Drawing.Size(313, 22)
        Me.EstimatedETAndMPHFromEngineHorsepowerToolStripMenuItem.Text = "Estimated ET and MPH from Engine Horsepower"
        '
        'ApproximateHorsepowerFromTrapSpeedToolStripMenuItem3
        '
        Me.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem3.Name = "ApproximateHorsepowerFromTrapSpeedToolStripMenuItem3"
        Me.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem3.Size = New System.Drawing.Size(313, 22)
        Me.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem3.Text = "Approximate Horsepower from Trap Speed"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(87, 22)
        Me.ToolStripButton3.Text = "Unit Conversion"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Lower_Banner
        Me.PictureBox1.Location = New System.Drawing.Point(-10, 324)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(611, 201)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 84
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.BackgroundImage = My.Resources.Resources.Calculator_Display
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.AxCar1)
        Me.Panel1.Controls.Add(Me.AxCar2)
        Me.Panel1.Location = New System.Drawing.Point(-3, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(598, 139)
        Me.Panel1.TabIndex = 12
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.opt18)
        Me.Panel2.Controls.Add(Me.opt14)
        Me.Panel2.Location = New System.Drawing.Point(13, 93)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(218, 34)
        Me.Panel2.TabIndex = 87
        Me.Panel2.Visible = False
        '
        'opt18
        '
        Me.opt18.AutoSize = True
        Me.opt18.BackColor = System.Drawing.Color.Transparent
        Me.opt18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt18.ForeColor = System.Drawing.Color.Lavender
        Me.opt18.Location = New System.Drawing.Point(104, 5)
        Me.opt18.Margin = New System.Windows.Forms.Padding(0)
        Me.opt18.Name = "opt18"
        Me.opt18.Size = New System.Drawing.Size(83, 23)
        Me.opt18.TabIndex = 14
        Me.opt18.Text = "1/8 Mile"
        Me.opt18.UseVisualStyleBackColor = False
        '
        'opt14
        '
        Me.opt14.AutoSize = True
        Me.opt14.BackColor = System.Drawing.Color.Transparent
        Me.opt14.Checked = True
        Me.opt14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt14.ForeColor = System.Drawing.Color.Lavender
        Me.opt14.Location = New System.Drawing.Point(13, 5)
        Me.opt14.Margin = New System.Windows.Forms.Padding(0)
        Me.opt14.Name = "opt14"
        Me.opt14.Size = New System.Drawing.Size(83, 23)
        Me.opt14.TabIndex = 13
        Me.opt14.TabStop = True
        Me.opt14.Text = "1/4 Mile"
        Me.opt14.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Controls.Add(Me.txtCalibration4)
        Me.Panel4.Controls.Add(Me.lblCalibrationET4)
        Me.Panel4.Controls.Add(Me.txtCalibration8)
        Me.Panel4.Controls.Add(Me.lblCalibrationET8)
        Me.Panel4.Controls.Add(Me.txtCalibrationWeight)
        Me.Panel4.Controls.Add(Me.lblCalibrationWeight)
        Me.Panel4.Controls.Add(Me.txtCalibrationHP)
        Me.Panel4.Controls.Add(Me.lblCalibrationHP)
        Me.Panel4.Controls.Add(Me.GroupBox2)
        Me.Panel4.Controls.Add(Me.btnSaveCalibration)
        Me.Panel4.Controls.Add(Me.GroupBox1)
        Me.Panel4.Location = New System.Drawing.Point(12, 22)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(574, 105)
        Me.Panel4.TabIndex = 92
        Me.Panel4.Visible = False
        '
        'txtCalibration4
        '
        Me.txtCalibration4.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtCalibration4.Enabled = False
        Me.txtCalibration4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalibration4.ForeColor = System.Drawing.Color.Lavender
        Me.txtCalibration4.Location = New System.Drawing.Point(474, 53)
        Me.txtCalibration4.Name = "txtCalibration4"
        Me.txtCalibration4.Size = New System.Drawing.Size(97, 20)
        Me.txtCalibration4.TabIndex = 103
        Me.txtCalibration4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCalibrationET4
        '
        Me.lblCalibrationET4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblCalibrationET4.AutoSize = True
        Me.lblCalibrationET4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalibrationET4.ForeColor = System.Drawing.Color.Lavender
        Me.lblCalibrationET4.Location = New System.Drawing.Point(379, 55)
        Me.lblCalibrationET4.Name = "lblCalibrationET4"
        Me.lblCalibrationET4.Size = New System.Drawing.Size(95, 16)
        Me.lblCalibrationET4.TabIndex = 102
        Me.lblCalibrationET4.Text = "ET/MPH (1/4)"
        Me.lblCalibrationET4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCalibration8
        '
        Me.txtCalibration8.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtCalibration8.Enabled = False
        Me.txtCalibration8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalibration8.ForeColor = System.Drawing.Color.Lavender
        Me.txtCalibration8.Location = New System.Drawing.Point(474, 29)
        Me.txtCalibration8.Name = "txtCalibration8"
        Me.txtCalibration8.Size = New System.Drawing.Size(97, 20)
        Me.txtCalibration8.TabIndex = 101
        Me.txtCalibration8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCalibrationET8
        '
        Me.lblCalibrationET8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblCalibrationET8.AutoSize = True
        Me.lblCalibrationET8.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalibrationET8.ForeColor = System.Drawing.Color.Lavender
        Me.lblCalibrationET8.Location = New System.Drawing.Point(379, 31)
        Me.lblCalibrationET8.Name = "lblCalibrationET8"
        Me.lblCalibrationET8.Size = New System.Drawing.Size(95, 16)
        Me.lblCalibrationET8.TabIndex = 100
        Me.lblCalibrationET8.Text = "ET/MPH (1/8)"
        Me.lblCalibrationET8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCalibrationWeight
        '
        Me.txtCalibrationWeight.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtCalibrationWeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalibrationWeight.ForeColor = System.Drawing.Color.Lavender
        Me.txtCalibrationWeight.Location = New System.Drawing.Point(522, 5)
        Me.txtCalibrationWeight.Name = "txtCalibrationWeight"
        Me.txtCalibrationWeight.Size = New System.Drawing.Size(49, 20)
        Me.txtCalibrationWeight.TabIndex = 99
        Me.txtCalibrationWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCalibrationWeight
        '
        Me.lblCalibrationWeight.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblCalibrationWeight.AutoSize = True
        Me.lblCalibrationWeight.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalibrationWeight.ForeColor = System.Drawing.Color.Lavender
        Me.lblCalibrationWeight.Location = New System.Drawing.Point(463, 7)
        Me.lblCalibrationWeight.Name = "lblCalibrationWeight"
        Me.lblCalibrationWeight.Size = New System.Drawing.Size(57, 16)
        Me.lblCalibrationWeight.TabIndex = 98
        Me.lblCalibrationWeight.Text = "Weight"
        Me.lblCalibrationWeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCalibrationHP
        '
        Me.txtCalibrationHP.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtCalibrationHP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalibrationHP.ForeColor = System.Drawing.Color.Lavender
        Me.txtCalibrationHP.Location = New System.Drawing.Point(407, 5)
        Me.txtCalibrationHP.Name = "txtCalibrationHP"
        Me.txtCalibrationHP.Size = New System.Drawing.Size(49, 20)
        Me.txtCalibrationHP.TabIndex = 97
        Me.txtCalibrationHP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCalibrationHP
        '
        Me.lblCalibrationHP.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblCalibrationHP.AutoSize = True
        Me.lblCalibrationHP.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalibrationHP.ForeColor = System.Drawing.Color.Lavender
        Me.lblCalibrationHP.Location = New System.Drawing.Point(379, 7)
        Me.lblCalibrationHP.Name = "lblCalibrationHP"
        Me.lblCalibrationHP.Size = New System.Drawing.Size(27, 16)
        Me.lblCalibrationHP.TabIndex = 96
        Me.lblCalibrationHP.Text = "HP"
        Me.lblCalibrationHP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.TrackBar2)
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(194, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(180, 92)
        Me.GroupBox2.TabIndex = 94
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Rolling and Aerodynamic Drag (1=Best, 5=Default, 10=Worst)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Yellow
        Me.Label11.Location = New System.Drawing.Point(15, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(151, 13)
        Me.Label11.TabIndex = 91
        Me.Label11.Text = "1   2   3   4   5   6   7   8   9  10"
        '
        'TrackBar2
        '
        Me.TrackBar2.Location = New System.Drawing.Point(8, 33)
        Me.TrackBar2.Maximum = 125
        Me.TrackBar2.Minimum = 80
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(162, 45)
        Me.TrackBar2.SmallChange = 5
        Me.TrackBar2.TabIndex = 85
        Me.TrackBar2.TabStop = False
        Me.TrackBar2.TickFrequency = 5
        Me.TrackBar2.Value = 100
        '
        'btnSaveCalibration
        '
        Me.btnSaveCalibration.Location = New System.Drawing.Point(413, 80)
        Me.btnSaveCalibration.Name = "btnSaveCalibration"
        Me.btnSaveCalibration.Size = New System.Drawing.Size(133, 22)
        Me.btnSaveCalibration.TabIndex = 5
        Me.btnSaveCalibration.Text = "Finished"
        Me.btnSaveCalibration.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.TrackBar1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(180, 92)
        Me.GroupBox1.TabIndex = 93
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Chassis Construction and Launch (1=Best, 5=Default, 10=Stock)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Yellow
        Me.Label10.Location = New System.Drawing.Point(15, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(151, 13)
        Me.Label10.TabIndex = 91
        Me.Label10.Text = "1   2   3   4   5   6   7   8   9  10"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(8, 33)
        Me.TrackBar1.Maximum = 125
        Me.TrackBar1.Minimum = 80
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(162, 45)
        Me.TrackBar1.SmallChange = 5
        Me.TrackBar1.TabIndex = 90
        Me.TrackBar1.TabStop = False
        Me.TrackBar1.TickFrequency = 5
        Me.TrackBar1.Value = 100
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 8
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Numeric3, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtOutput3, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtOutput2, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtOutput1, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Numeric1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Numeric2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Numeric4, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Numeric5, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Numeric6, 4, 2)
        Me.TableLayoutPanel1.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(5, 28)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(12)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(459, 95)
        Me.TableLayoutPanel1.TabIndex = 12
        '
        'Numeric3
        '
        Me.Numeric3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Numeric3.BackColor = System.Drawing.Color.MidnightBlue
        Me.Numeric3.DecimalPlaces = 3
        Me.Numeric3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numeric3.ForeColor = System.Drawing.Color.Lavender
        Me.Numeric3.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.Numeric3.Location = New System.Drawing.Point(70, 67)
        Me.Numeric3.Maximum = New Decimal(New Integer() {500000, 0, 0, 0})
        Me.Numeric3.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.Numeric3.Name = "Numeric3"
        Me.Numeric3.Size = New System.Drawing.Size(74, 26)
        Me.Numeric3.TabIndex = 2
        Me.Numeric3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Lavender
        Me.Label3.Location = New System.Drawing.Point(3, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 19)
        Me.Label3.TabIndex = 15
        Me.Label3.Tag = "Enter Cylinder Head Combustion Chamber Size (cc's)"
        Me.Label3.Text = "Input 3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Lavender
        Me.Label1.Location = New System.Drawing.Point(3, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Input 1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Lavender
        Me.Label2.Location = New System.Drawing.Point(3, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 19)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Input 2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Lavender
        Me.Label4.Location = New System.Drawing.Point(155, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 19)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Input 4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Lavender
        Me.Label5.Location = New System.Drawing.Point(155, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 19)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Input 5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Lavender
        Me.Label6.Location = New System.Drawing.Point(155, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 19)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Input 6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Lavender
        Me.Label7.Location = New System.Drawing.Point(307, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 19)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "Output 3"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Lavender
        Me.Label8.Location = New System.Drawing.Point(307, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 19)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Output 2"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Lavender
        Me.Label9.Location = New System.Drawing.Point(307, 70)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 19)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Output 1"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtOutput3
        '
        Me.txtOutput3.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtOutput3.Enabled = False
        Me.txtOutput3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutput3.ForeColor = System.Drawing.Color.Lavender
        Me.txtOutput3.Location = New System.Drawing.Point(387, 3)
        Me.txtOutput3.Name = "txtOutput3"
        Me.txtOutput3.Size = New System.Drawing.Size(60, 26)
        Me.txtOutput3.TabIndex = 6
        Me.txtOutput3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtOutput2
        '
        Me.txtOutput2.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtOutput2.Enabled = False
        Me.txtOutput2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutput2.ForeColor = System.Drawing.Color.Lavender
        Me.txtOutput2.Location = New System.Drawing.Point(387, 35)
        Me.txtOutput2.Name = "txtOutput2"
        Me.txtOutput2.Size = New System.Drawing.Size(60, 26)
        Me.txtOutput2.TabIndex = 7
        Me.txtOutput2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtOutput1
        '
        Me.txtOutput1.BackColor = System.Drawing.Color.MidnightBlue
        Me.txtOutput1.Enabled = False
        Me.txtOutput1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutput1.ForeColor = System.Drawing.Color.Lavender
        Me.txtOutput1.Location = New System.Drawing.Point(387, 67)
        Me.txtOutput1.Name = "txtOutput1"
        Me.txtOutput1.Size = New System.Drawing.Size(60, 26)
        Me.txtOutput1.TabIndex = 8
        Me.txtOutput1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Numeric1
        '
        Me.Numeric1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Numeric1.BackColor = System.Drawing.Color.MidnightBlue
        Me.Numeric1.DecimalPlaces = 3
        Me.Numeric1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numeric1.ForeColor = System.Drawing.Color.Lavender
        Me.Numeric1.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.Numeric1.Location = New System.Drawing.Point(70, 3)
        Me.Numeric1.Maximum = New Decimal(New Integer() {500000, 0, 0, 0})
        Me.Numeric1.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.Numeric1.Name = "Numeric1"
        Me.Numeric1.Size = New System.Drawing.Size(74, 26)
        Me.Numeric1.TabIndex = 0
        Me.Numeric1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Numeric2
        '
        Me.Numeric2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Numeric2.BackColor = System.Drawing.Color.MidnightBlue
        Me.Numeric2.DecimalPlaces = 3
        Me.Numeric2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numeric2.ForeColor = System.Drawing.Color.Lavender
        Me.Numeric2.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.Numeric2.Location = New System.Drawing.Point(70, 35)
        Me.Numeric2.Maximum = New Decimal(New Integer() {500000, 0, 0, 0})
        Me.Numeric2.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.Numeric2.Name = "Numeric2"
        Me.Numeric2.Size = New System.Drawing.Size(74, 26)
        Me.Numeric2.TabIndex = 1
        Me.Numeric2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Numeric4
        '
        Me.Numeric4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Numeric4.BackColor = System.Drawing.Color.MidnightBlue
        Me.Numeric4.DecimalPlaces = 3
        Me.Numeric4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numeric4.ForeColor = System.Drawing.Color.Lavender
        Me.Numeric4.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.Numeric4.Location = New System.Drawing.Point(222, 3)
        Me.Numeric4.Maximum = New Decimal(New Integer() {500000, 0, 0, 0})
        Me.Numeric4.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.Numeric4.Name = "Numeric4"
        Me.Numeric4.Size = New System.Drawing.Size(74, 26)
        Me.Numeric4.TabIndex = 3
        Me.Numeric4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Numeric5
        '
        Me.Numeric5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Numeric5.BackColor = System.Drawing.Color.MidnightBlue
        Me.Numeric5.DecimalPlaces = 3
        Me.Numeric5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numeric5.ForeColor = System.Drawing.Color.Lavender
        Me.Numeric5.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.Numeric5.Location = New System.Drawing.Point(222, 35)
        Me.Numeric5.Maximum = New Decimal(New Integer() {500000, 0, 0, 0})
        Me.Numeric5.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.Numeric5.Name = "Numeric5"
        Me.Numeric5.Size = New System.Drawing.Size(74, 26)
        Me.Numeric5.TabIndex = 4
        Me.Numeric5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Numeric6
        '
        Me.Numeric6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Numeric6.BackColor = System.Drawing.Color.MidnightBlue
        Me.Numeric6.DecimalPlaces = 3
        Me.Numeric6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numeric6.ForeColor = System.Drawing.Color.Lavender
        Me.Numeric6.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.Numeric6.Location = New System.Drawing.Point(222, 67)
        Me.Numeric6.Maximum = New Decimal(New Integer() {500000, 0, 0, 0})
        Me.Numeric6.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.Numeric6.Name = "Numeric6"
        Me.Numeric6.Size = New System.Drawing.Size(74, 26)
        Me.Numeric6.TabIndex = 5
        Me.Numeric6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.optNA)
        Me.Panel3.Controls.Add(Me.optSuper)
        Me.Panel3.Controls.Add(Me.optTurbo)
        Me.Panel3.Location = New System.Drawing.Point(23, 93)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(563, 34)
        Me.Panel3.TabIndex = 88
        Me.Panel3.Visible = False
        '
        'optNA
        '
        Me.optNA.AutoSize = True
        Me.optNA.BackColor = System.Drawing.Color.Transparent
        Me.optNA.Checked = True
        Me.optNA.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optNA.ForeColor = System.Drawing.Color.Lavender
        Me.optNA.Location = New System.Drawing.Point(20, 5)
        Me.optNA.Margin = New System.Windows.Forms.Padding(0)
        Me.optNA.Name = "optNA"
        Me.optNA.Size = New System.Drawing.Size(172, 23)
        Me.optNA.TabIndex = 16
        Me.optNA.TabStop = True
        Me.optNA.Text = "Normally Aspirated"
        Me.optNA.UseVisualStyleBackColor = False
        '
        'optSuper
        '
        Me.optSuper.AutoSize = True
        Me.optSuper.BackColor = System.Drawing.Color.Transparent
        Me.optSuper.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSuper.ForeColor = System.Drawing.Color.Lavender
        Me.optSuper.Location = New System.Drawing.Point(387, 5)
        Me.optSuper.Margin = New System.Windows.Forms.Padding(0)
        Me.optSuper.Name = "optSuper"
        Me.optSuper.Size = New System.Drawing.Size(136, 23)
        Me.optSuper.TabIndex = 15
        Me.optSuper.Text = "Supercharged"
        Me.optSuper.UseVisualStyleBackColor = False
        '
        'optTurbo
        '
        Me.optTurbo.AutoSize = True
        Me.optTurbo.BackColor = System.Drawing.Color.Transparent
        Me.optTurbo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTurbo.ForeColor = System.Drawing.Color.Lavender
        Me.optTurbo.Location = New System.Drawing.Point(225, 5)
        Me.optTurbo.Margin = New System.Windows.Forms.Padding(0)
        Me.optTurbo.Name = "optTurbo"
        Me.optTurbo.Size = New System.Drawing.Size(136, 23)
        Me.optTurbo.TabIndex = 14
        Me.optTurbo.Text = "Turbocharged"
        Me.optTurbo.UseVisualStyleBackColor = False
        '
        'AxCar1
        '
        Me.AxCar1.Location = New System.Drawing.Point(388, 28)
        Me.AxCar1.Name = "AxCar1"
        Me.AxCar1.OcxState = CType(resources.GetObject("AxCar1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxCar1.Size = New System.Drawing.Size(98, 98)
        Me.AxCar1.TabIndex = 86
        '
        'AxCar2
        '
        Me.AxCar2.Location = New System.Drawing.Point(486, 28)
        Me.AxCar2.Name = "AxCar2"
        Me.AxCar2.OcxState = CType(resources.GetObject("AxCar2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxCar2.Size = New System.Drawing.Size(98, 98)
        Me.AxCar2.TabIndex = 85
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(74, 22)
        Me.ToolStripButton1.Text = "Displacement"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CompressionRatioToolStripMenuItem, Me.CompressionHeightToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(81, 22)
        Me.ToolStripDropDownButton1.Text = "Compression"
        '
        'CompressionRatioToolStripMenuItem
        '
        Me.CompressionRatioToolStripMenuItem.Name = "CompressionRatioToolStripMenuItem"
        Me.CompressionRatioToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CompressionRatioToolStripMenuItem.Text = "Compression Ratio"
        '
        'CompressionHeightToolStripMenuItem
        '
        Me.CompressionHeightToolStripMenuItem.Name = "CompressionHeightToolStripMenuItem"
        Me.CompressionHeightToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CompressionHeightToolStripMenuItem.Text = "Compression Height"
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CarburetorFlowCFMToolStripMenuItem, Me.InjectorSizingToolStripMenuItem})
        Me.ToolStripDropDownButton2.Image = CType(resources.GetObject("ToolStripDropDownButton2.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(65, 22)
        Me.ToolStripDropDownButton2.Text = "Induction"
        '
        'CarburetorFlowCFMToolStripMenuItem
        '
        Me.CarburetorFlowCFMToolStripMenuItem.Name = "CarburetorFlowCFMToolStripMenuItem"
        Me.CarburetorFlowCFMToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.CarburetorFlowCFMToolStripMenuItem.Text = "Engine Flow CFM"
        '
        'InjectorSizingToolStripMenuItem
        '
        Me.InjectorSizingToolStripMenuItem.Name = "InjectorSizingToolStripMenuItem"
        Me.InjectorSizingToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.InjectorSizingToolStripMenuItem.Text = "Injector Sizing"
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GearRatioCalculatorToolStripMenuItem, Me.MPHCalculatorToolStripMenuItem, Me.RPMCalculatorToolStripMenuItem})
        Me.ToolStripDropDownButton3.Image = CType(resources.GetObject("ToolStripDropDownButton3.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        Me.ToolStripDropDownButton3.Size = New System.Drawing.Size(57, 22)
        Me.ToolStripDropDownButton3.Text = "Gearing"
        '
        'GearRatioCalculatorToolStripMenuItem
        '
        Me.GearRatioCalculatorToolStripMenuItem.Name = "GearRatioCalculatorToolStripMenuItem"
        Me.GearRatioCalculatorToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.GearRatioCalculatorToolStripMenuItem.Text = "Rear Gear Ratio"
        '
        'MPHCalculatorToolStripMenuItem
        '
        Me.MPHCalculatorToolStripMenuItem.Name = "MPHCalculatorToolStripMenuItem"
        Me.MPHCalculatorToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.MPHCalculatorToolStripMenuItem.Text = "MPH Calculator"
        '
        'RPMCalculatorToolStripMenuItem
        '
        Me.RPMCalculatorToolStripMenuItem.Name = "RPMCalculatorToolStripMenuItem"
        Me.RPMCalculatorToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.RPMCalculatorToolStripMenuItem.Text = "RPM Calculator"
        '
        'ToolStripDropDownButton4
        '
        Me.ToolStripDropDownButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ApproximateHorsepowerFromHeadFlowToolStripMenuItem, Me.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem, Me.HorsepowerFromTorqueAndRPMToolStripMenuItem})
        Me.ToolStripDropDownButton4.Image = CType(resources.GetObject("ToolStripDropDownButton4.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton4.Name = "ToolStripDropDownButton4"
        Me.ToolStripDropDownButton4.Size = New System.Drawing.Size(78, 22)
        Me.ToolStripDropDownButton4.Text = "Horsepower"
        '
        'ApproximateHorsepowerFromHeadFlowToolStripMenuItem
        '
        Me.ApproximateHorsepowerFromHeadFlowToolStripMenuItem.Name = "ApproximateHorsepowerFromHeadFlowToolStripMenuItem"
        Me.ApproximateHorsepowerFromHeadFlowToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.ApproximateHorsepowerFromHeadFlowToolStripMenuItem.Text = "Approximate Horsepower from Head Flow"
        '
        'ApproximateHorsepowerFromTrapSpeedToolStripMenuItem
        '
        Me.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem.Name = "ApproximateHorsepowerFromTrapSpeedToolStripMenuItem"
        Me.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem.Text = "Approximate Horsepower from Trap Speed"
        '
        'HorsepowerFromTorqueAndRPMToolStripMenuItem
        '
        Me.HorsepowerFromTorqueAndRPMToolStripMenuItem.Name = "HorsepowerFromTorqueAndRPMToolStripMenuItem"
        Me.HorsepowerFromTorqueAndRPMToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.HorsepowerFromTorqueAndRPMToolStripMenuItem.Text = "Horsepower from Torque and RPM"
        '
        'ToolStripDropDownButton5
        '
        Me.ToolStripDropDownButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ETFromHorsepowerToolStripMenuItem, Me.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem1})
        Me.ToolStripDropDownButton5.Image = CType(resources.GetObject("ToolStripDropDownButton5.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton5.Name = "ToolStripDropDownButton5"
        Me.ToolStripDropDownButton5.Size = New System.Drawing.Size(81, 22)
        Me.ToolStripDropDownButton5.Text = "Performance"
        '
        'ETFromHorsepowerToolStripMenuItem
        '
        Me.ETFromHorsepowerToolStripMenuItem.Name = "ETFromHorsepowerToolStripMenuItem"
        Me.ETFromHorsepowerToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.ETFromHorsepowerToolStripMenuItem.Text = "ET from Horsepower"
        '
        'ApproximateHorsepowerFromTrapSpeedToolStripMenuItem1
        '
        Me.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem1.Name = "ApproximateHorsepowerFromTrapSpeedToolStripMenuItem1"
        Me.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem1.Size = New System.Drawing.Size(290, 22)
        Me.ApproximateHorsepowerFromTrapSpeedToolStripMenuItem1.Text = "Approximate Horsepower from Trap Speed"
        '
        'ToolStripDropDownButton6
        '
        Me.ToolStripDropDownButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton6.Image = CType(resources.GetObject("ToolStripDropDownButton6.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton6.Name = "ToolStripDropDownButton6"
        Me.ToolStripDropDownButton6.Size = New System.Drawing.Size(87, 22)
        Me.ToolStripDropDownButton6.Text = "Unit Conversion"
        '
        'frmCalculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(592, 538)
        Me.Controls.Add(Me.lblIntro)
        Me.Controls.Add(Me.PictureBoxLogo)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.txtFloating)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.btnMoreInformation)
        Me.Controls.Add(Me.btnUnitCoversion)
        Me.Controls.Add(Me.btnPayments)
        Me.Controls.Add(Me.btnInjector)
        Me.Controls.Add(Me.btnFlowCFM)
        Me.Controls.Add(Me.btnPowerfromMPH)
        Me.Controls.Add(Me.btnET)
        Me.Controls.Add(Me.btnRPM)
        Me.Controls.Add(Me.btnHeadFlow)
        Me.Controls.Add(Me.btnHorsepower)
        Me.Controls.Add(Me.btnMPH)
        Me.Controls.Add(Me.btnGearing)
        Me.Controls.Add(Me.btnCompressionRatio)
        Me.Controls.Add(Me.btnPistonSpeed)
        Me.Controls.Add(Me.btnCompressionHeight)
        Me.Controls.Add(Me.btnDisplacement)
        Me.Controls.Add(Me.btnLegend)
        Me.Controls.Add(Me.btnCalibration)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCE)
        Me.Controls.Add(Me.btnC)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.btnDecimal)
        Me.Controls.Add(Me.btnPlus)
        Me.Controls.Add(Me.btn0)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(600, 572)
        Me.MinimumSize = New System.Drawing.Size(600, 385)
        Me.Name = "frmCalculator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.Numeric3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numeric1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numeric2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numeric4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numeric5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numeric6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.AxCar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxCar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
