' Declares the designer-managed half of a Windows Forms user control for editing exhaust nozzle,
' nozzle animation and VTOL values. Most settings pair a NumericUpDown with value and info labels
' and a text box, and a few check boxes and group boxes sit alongside them. The control also
' exposes breakpoint arrays and tables for three intakes as public string arrays. The constructor
' has to build the controls before any of these fields is touched, and Dispose releases the
' component container before handing off to the base control.
Option Explicit On
Option Strict On

Imports F4Utils.Readers
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class cntNozzle
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is declared WithEvents so Handles clauses can bind to its events. Each
    ''' field stays Nothing until InitializeComponent assigns it, so any code that reads one before
    ''' the constructor finishes would get a null reference.
    ''' </summary>
    Friend WithEvents numAnimExhNozMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAnimExhNozMax As System.Windows.Forms.Label
    Friend WithEvents lblAnimExhNozABMax As System.Windows.Forms.Label
    Friend WithEvents lblAnimExhNozMaxInfo As System.Windows.Forms.Label
    Friend WithEvents lblAnimExhNozAB As System.Windows.Forms.Label
    Friend WithEvents lblAnimExhNozMaxVal As System.Windows.Forms.Label
    Friend WithEvents lblAnimExhNozMil As System.Windows.Forms.Label
    Friend WithEvents txtAnimExhNozMax As System.Windows.Forms.TextBox
    Friend WithEvents lblAnimExhNozIdle As System.Windows.Forms.Label
    Friend WithEvents txtAnimExhNozRate As System.Windows.Forms.TextBox
    Friend WithEvents lblAnimExhNozRateVal As System.Windows.Forms.Label
    Friend WithEvents numAnimExhNozRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAnimExhNozRateInfo As System.Windows.Forms.Label
    Friend WithEvents txtAnimExhNozABMax As System.Windows.Forms.TextBox
    Friend WithEvents lblAnimExhNozABMaxVal As System.Windows.Forms.Label
    Friend WithEvents numAnimExhNozABMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAnimExhNozABMaxInfo As System.Windows.Forms.Label
    Friend WithEvents txtAnimExhNozAB As System.Windows.Forms.TextBox
    Friend WithEvents lblAnimExhNozABVal As System.Windows.Forms.Label
    Friend WithEvents numAnimExhNozAB As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAnimExhNozABInfo As System.Windows.Forms.Label
    Friend WithEvents txtAnimExhNozMil As System.Windows.Forms.TextBox
    Friend WithEvents lblAnimExhNozMilVal As System.Windows.Forms.Label
    Friend WithEvents numAnimExhNozMil As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAnimExhNozMilInfo As System.Windows.Forms.Label
    Friend WithEvents txtAnimExhNozIdle As System.Windows.Forms.TextBox
    Friend WithEvents lblAnimExhNozIdleVal As System.Windows.Forms.Label
    Friend WithEvents numAnimExhNozIdle As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAnimExhNozIdleInfo As System.Windows.Forms.Label
    Friend WithEvents txtNozzleMil As System.Windows.Forms.TextBox
    Friend WithEvents txtComplexnozzle As System.Windows.Forms.TextBox
    Friend WithEvents chbComplexnozzle As System.Windows.Forms.CheckBox
    Friend WithEvents lblNozzleMil As System.Windows.Forms.Label
    Friend WithEvents numNozzleMil As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblNozzleMilVal As System.Windows.Forms.Label
    ''' <summary>
    ''' A single ToolTip component can carry hint text for any number of the controls declared here.
    ''' </summary>
    Friend WithEvents ttpNozzle As System.Windows.Forms.ToolTip
    Friend WithEvents grpVTOL As System.Windows.Forms.GroupBox
    Friend WithEvents txtIsVtol As System.Windows.Forms.TextBox
    Friend WithEvents chbIsVtol As System.Windows.Forms.CheckBox
    Friend WithEvents grpNozzleNormalAnim As System.Windows.Forms.GroupBox
    Friend WithEvents txtAFMVtolmaxExhaustangle As System.Windows.Forms.TextBox
    Friend WithEvents lblAFMVtolmaxExhaustangleInfo As System.Windows.Forms.Label
    Friend WithEvents numAFMVtolmaxExhaustangle As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAFMVtolmaxExhaustangleVal As System.Windows.Forms.Label
    Friend WithEvents lblAFMVtolExhaustrateInfo As System.Windows.Forms.Label
    Friend WithEvents numAFMVtolExhaustrate As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAFMVtolExhaustrateVal As System.Windows.Forms.Label
    Friend WithEvents txtAFMVtolExhaustrate As System.Windows.Forms.TextBox
    Friend WithEvents numAFMVtolPitchcontrol As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAFMVtolRollcontrolInfo As System.Windows.Forms.Label
    Friend WithEvents lblAFMVtolPitchcontrol As System.Windows.Forms.Label
    Friend WithEvents numAFMVtolRollcontrol As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAFMVtolYawcontrol As System.Windows.Forms.Label
    Friend WithEvents lblAFMVtolRollcontrolVal As System.Windows.Forms.Label
    Friend WithEvents lblAFMVtolPitchcontrolInfo As System.Windows.Forms.Label
    Friend WithEvents txtAFMVtolRollcontrol As System.Windows.Forms.TextBox
    Friend WithEvents lblAFMVtolRollcontrol As System.Windows.Forms.Label
    Friend WithEvents lblAFMVtolYawcontrolInfo As System.Windows.Forms.Label
    Friend WithEvents lblAFMVtolPitchcontrolVal As System.Windows.Forms.Label
    Friend WithEvents numAFMVtolYawcontrol As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAFMVtolExhaustrate As System.Windows.Forms.Label
    Friend WithEvents lblAFMVtolYawcontrolVal As System.Windows.Forms.Label
    Friend WithEvents txtAFMVtolPitchcontrol As System.Windows.Forms.TextBox
    Friend WithEvents txtAFMVtolYawcontrol As System.Windows.Forms.TextBox
    Friend WithEvents lblAFMVtolmaxExhaustangle As System.Windows.Forms.Label
    Friend WithEvents lblNozzleMilInfo As System.Windows.Forms.Label
    Friend WithEvents txtFlap2Nozzle As System.Windows.Forms.TextBox
    Friend WithEvents chbFlap2Nozzle As System.Windows.Forms.CheckBox
    Friend WithEvents grpOld As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' All six are Integers that start at 0. The comma list gives them one shared type and sets no
    ''' other initial value.
    ''' </summary>
    Private LastIntake1AoaBp, LastIntake1MachBp, LastIntake2AoaBp, LastIntake2MachBp, LastIntake3AoaBp, LastIntake3MachBp As Integer

    ''' <summary>
    ''' Every name in this line is a String array. The two breakpoint arrays have no size, so they
    ''' are Nothing until assigned. Intake1(0, 0) is a two-dimensional array with one element at
    ''' index 0,0 that starts as Nothing. Growing it needs ReDim, and ReDim Preserve can only change
    ''' its last dimension.
    ''' </summary>
    Public Intake1AoaBreakPoints(), Intake1MachBreakPoints(), Intake1(0, 0) As String
    ''' <summary>
    ''' Intake2 follows the same layout as intake 1: two unsized breakpoint arrays that start as
    ''' Nothing and a 1-by-1 string table.
    ''' </summary>
    Public Intake2AoaBreakPoints(), Intake2MachBreakPoints(), Intake2(0, 0) As String
    ''' <summary>
    ''' Intake3 repeats that layout, so code that handles one intake can be applied to any of the
    ''' three.
    ''' </summary>
    Public Intake3AoaBreakPoints(), Intake3MachBreakPoints(), Intake3(0, 0) As String

    ''' <summary>
    ''' InitializeComponent runs first so that every WithEvents field is assigned before any other
    ''' constructor code could use it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even when disposing the container throws,
        ' so the control's own window resources are still released.
        Try
            ' When disposing is False, the call comes from finalization, and other managed objects
            ' must not be touched then. The container may also be Nothing if no components were
            ' ever added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call runs last, after the components this control owns have been released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
