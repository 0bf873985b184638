' Designer-generated half of a user control that declares the input controls for a heat blur shift
' value and, under grpReverse, a set of reverse thrust options. Each numeric setting follows one
' pattern: a name label, a NumericUpDown, a value label, a TextBox and an info label.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class cntEngine
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' All controls are declared WithEvents, so methods can bind to their events with Handles
    ''' clauses; Friend limits access to this assembly.
    ''' </summary>
    Friend WithEvents txtHeatBlurShift As System.Windows.Forms.TextBox
    Friend WithEvents lblHeatBlurShiftInfo As System.Windows.Forms.Label
    Friend WithEvents lblHeatBlurShiftVal As System.Windows.Forms.Label
    Friend WithEvents lblHeatBlurShift As System.Windows.Forms.Label
    Friend WithEvents numHeatBlurShift As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The fields below sit with this group box: a checkbox and textbox pair for hasReverseThrust,
    ''' then label, NumericUpDown and TextBox sets for thrust factor, animation rate, animation
    ''' angle and minimum speed.
    ''' </summary>
    Friend WithEvents grpReverse As System.Windows.Forms.GroupBox
    Friend WithEvents txtReverseThrustFactor As System.Windows.Forms.TextBox
    Friend WithEvents lblReverseThrustFactorVal As System.Windows.Forms.Label
    Friend WithEvents numReverseThrustFactor As System.Windows.Forms.NumericUpDown
    Friend WithEvents txthasReverseThrust As System.Windows.Forms.TextBox
    Friend WithEvents chbhasReverseThrust As System.Windows.Forms.CheckBox
    Friend WithEvents lblReverseThrustFactor As System.Windows.Forms.Label
    Friend WithEvents lblAnimReverseRateInfo As System.Windows.Forms.Label
    Friend WithEvents txtAnimReverseRate As System.Windows.Forms.TextBox
    Friend WithEvents lblanimReverseRateVal As System.Windows.Forms.Label
    Friend WithEvents numAnimReverseRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAnimReverseRate As System.Windows.Forms.Label
    Friend WithEvents lblAnimReverseAngleInfo As System.Windows.Forms.Label
    Friend WithEvents txtAnimReverseAngle As System.Windows.Forms.TextBox
    Friend WithEvents lblAnimReverseAngleVal As System.Windows.Forms.Label
    Friend WithEvents numAnimReverseAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAnimReverseAngle As System.Windows.Forms.Label
    Friend WithEvents lblReverseThrustFactorInfo As System.Windows.Forms.Label
    Friend WithEvents lblMinReverseThrustSpeedInfo As System.Windows.Forms.Label
    Friend WithEvents txtminReverseThrustSpeed As System.Windows.Forms.TextBox
    Friend WithEvents lblminReverseThrustSpeedVal As System.Windows.Forms.Label
    Friend WithEvents numMinReverseThrustSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMinReverseThrustSpeed As System.Windows.Forms.Label

    ''' <summary>
    ''' Public rather than Friend, so any referencing assembly can read or set it directly; as a
    ''' plain field it raises no change event.
    ''' </summary>
    Public blnEngines As Boolean

End Class
