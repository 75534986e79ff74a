' Importing a class rather than a namespace brings its shared members into scope without
' qualification. System.Media below is a namespace that supplies sound playback types such as
' SoundPlayer.
Imports System.Net.WebClient
Imports System
Imports System.Media


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCalculator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The control fields below are all Nothing until assigned. InitializeComponent must therefore
    ''' run before any of them is read or any of their events can fire.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Dispose(True) comes from an explicit Dispose or Close call, while Dispose(False) comes
        ' from the finalizer, when other managed objects may already be finalized. The container
        ' is released only in the first case, and the Nothing check covers a form whose container
        ' was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths so the base Form still releases its child controls and window
        ' handle, whichever way Dispose was reached.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents, so any Handles clause naming it is re-attached whenever
    ''' the field is assigned. Replacing one of these objects at run time moves its event handlers
    ''' to the new instance.
    ''' </summary>
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton3 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton4 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton5 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Menu items with near-identical names, such as CompressionRatioToolStripMenuItem and
    ''' CompressionRatioToolStripMenuItem1, are separate objects. A change to one menu entry must go
    ''' to the matching field and its own handler.
    ''' </summary>
    Friend WithEvents CompressionRatioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompressionHeightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CarburetorFlowCFMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InjectorSizingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Its type is ToolStripButton despite the DropDownButton name, so it has no DropDownItems
    ''' collection. Code that loops over its siblings' menus cannot treat it the same way.
    ''' </summary>
    Friend WithEvents ToolStripDropDownButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents GearRatioCalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPHCalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RPMCalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApproximateHorsepowerFromHeadFlowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApproximateHorsepowerFromTrapSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ETFromHorsepowerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApproximateHorsepowerFromTrapSpeedToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ShowDialog returns a DialogResult, and FileName should be read only after it returns OK.
    ''' Otherwise FileName may still hold an earlier or default value.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents AxCar1 As AxCARLib.AxCar
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents opt18 As System.Windows.Forms.RadioButton
    Friend WithEvents opt14 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents optNA As System.Windows.Forms.RadioButton
    Friend WithEvents optSuper As System.Windows.Forms.RadioButton
    Friend WithEvents optTurbo As System.Windows.Forms.RadioButton
    Friend WithEvents HorsepowerFromTorqueAndRPMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblIntro As System.Windows.Forms.Label
    Friend WithEvents txtFloating As System.Windows.Forms.TextBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDropDownButton7 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton8 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton9 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton10 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton11 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents CompressionRatioToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompressionHeightToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EngineFlowCFMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InjectorSizingToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RearGearRatioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RPMCalculatorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MPHCalculatorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApproximateHorsepowerFromCylinderHeadFlowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApproximateHorsepowerFromTrapSpeedToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HorsepowerFromEngineTorqueAndRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstimatedETAndMPHFromEngineHorsepowerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApproximateHorsepowerFromTrapSpeedToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btnSaveCalibration As System.Windows.Forms.Button
    ''' <summary>
    ''' Value always stays between Minimum and Maximum, so reading it needs no range check. Setting
    ''' Value from code also raises ValueChanged, which can re-enter any handler attached to it.
    ''' </summary>
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    ''' <summary>
    ''' Text is a string, so numeric use needs a conversion. An empty or non-numeric entry makes
    ''' CDbl throw, so input must be checked before calculating.
    ''' </summary>
    Friend WithEvents txtCalibrationWeight As System.Windows.Forms.TextBox
    Friend WithEvents lblCalibrationWeight As System.Windows.Forms.Label
    Friend WithEvents txtCalibrationHP As System.Windows.Forms.TextBox
    Friend WithEvents lblCalibrationHP As System.Windows.Forms.Label
    Friend WithEvents txtCalibration4 As System.Windows.Forms.TextBox
    Friend WithEvents lblCalibrationET4 As System.Windows.Forms.Label
    Friend WithEvents txtCalibration8 As System.Windows.Forms.TextBox
    Friend WithEvents lblCalibrationET8 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents btnStartCalibration As System.Windows.Forms.Button
    Friend WithEvents lblCalibration As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLogo As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' A class-level Dim is Private and starts at 0, so any code reading it before it is first set
    ''' sees 0.
    ''' </summary>
    Dim CalcSelect As Integer
    ''' <summary>
    ''' The bounds are upper indices, so this is 16 rows (0 to 15) by 7 columns (0 to 6), 112
    ''' Doubles that all start at 0. Because index 6 is valid in the second dimension, a number from
    ''' 1 to 6 can index it directly, as in InitialValue(r, 6).
    ''' </summary>
    Dim InitialValue(15, 6) As Double
    ''' <summary>
    ''' The number of the input that was clicked last, 1 to 6.
    ''' </summary>
    Dim SelectedInput As Integer
    ''' <summary>
    ''' The initializer runs as part of construction, after the base Form constructor and before
    ''' InitializeComponent, so each new form holds this string from the start.
    ''' </summary>
    Dim myTargetOrder As String = "http://www.vendor-shop.example/Order.htm"


End Class
