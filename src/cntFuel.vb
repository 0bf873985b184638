' Declares the designer-side fields of a Windows Forms UserControl: a set of child controls and
' one public Single field, with no methods of its own. Every control field is Friend and
' WithEvents. That lets any partial part of the class attach handlers to their events with Handles
' clauses. Assigning a new instance to such a field moves those handlers to the new control. Most
' entries are settings built from a NumericUpDown with companion labels and usually a TextBox,
' while a GroupBox, check boxes, a combo box, buttons and a ToolTip complete the set.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class cntFuel
    Inherits System.Windows.Forms.UserControl

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The gauge multiplier has only a NumericUpDown and two labels, without the TextBox and value
    ''' label the other numeric settings carry.
    ''' </summary>
    Friend WithEvents numFuelGaugeMultiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFuelGaugeMultiplierInfo As System.Windows.Forms.Label
    Friend WithEvents lblFuelGaugeMultiplier As System.Windows.Forms.Label
    ''' <summary>
    ''' Each of the next three settings uses the same five controls: a TextBox, a value label, a
    ''' NumericUpDown, an info label and a name label, so a new setting of this kind should add all
    ''' five.
    ''' </summary>
    Friend WithEvents txtMinFuelFlow As System.Windows.Forms.TextBox
    Friend WithEvents lblMinFuelFlowVal As System.Windows.Forms.Label
    Friend WithEvents numMinFuelFlow As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMinFuelFlowInfo As System.Windows.Forms.Label
    Friend WithEvents lblMinFuelFlow As System.Windows.Forms.Label
    Friend WithEvents txtFuelFlowFactorAb As System.Windows.Forms.TextBox
    Friend WithEvents lblFuelFlowFactorAbVal As System.Windows.Forms.Label
    Friend WithEvents numFuelFlowFactorAb As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFuelFlowFactorAbInfo As System.Windows.Forms.Label
    Friend WithEvents lblFuelFlowFactorAb As System.Windows.Forms.Label
    Friend WithEvents txtFuelFlowFactorNormal As System.Windows.Forms.TextBox
    Friend WithEvents lblFuelFlowFactorNormalVal As System.Windows.Forms.Label
    Friend WithEvents numFuelFlowFactorNormal As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFuelFlowFactorNormalInfo As System.Windows.Forms.Label
    Friend WithEvents lblFuelFlowFactorNormal As System.Windows.Forms.Label
    Friend WithEvents grpTanker As System.Windows.Forms.GroupBox
    Friend WithEvents txtTankerRefuelServiceType As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The refuel service type is the only setting chosen from a ComboBox, paired with a CheckBox
    ''' and a TextBox, and it has an info label but no name or value label.
    ''' </summary>
    Friend WithEvents chbTankerRefuelServiceType As System.Windows.Forms.CheckBox
    Friend WithEvents cboTankerRefuelServiceType As System.Windows.Forms.ComboBox
    Friend WithEvents lblTankerRefuelServiceTypeInfo As System.Windows.Forms.Label
    Friend WithEvents txtRefuelFMRollRateFactor As System.Windows.Forms.TextBox
    Friend WithEvents lblRefuelFMRollRateFactorVal As System.Windows.Forms.Label
    Friend WithEvents lblRefuelFMRollRateFactor As System.Windows.Forms.Label
    Friend WithEvents numRefuelFMRollRateFactor As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRefuelFMRollRateFactorInfo As System.Windows.Forms.Label
    Friend WithEvents txtActiveDrogue As System.Windows.Forms.TextBox
    Friend WithEvents lblActiveDrogueVal As System.Windows.Forms.Label
    Friend WithEvents lblActiveDrogue As System.Windows.Forms.Label
    Friend WithEvents numActiveDrogue As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblActiveDrogueInfo As System.Windows.Forms.Label
    Friend WithEvents txtBoomStoredAngle As System.Windows.Forms.TextBox
    Friend WithEvents lblBoomStoredAngleVal As System.Windows.Forms.Label
    Friend WithEvents lblBoomStoredAngle As System.Windows.Forms.Label
    Friend WithEvents numBoomStoredAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBoomStoredAngleInfo As System.Windows.Forms.Label
    Friend WithEvents txtDrogueExt As System.Windows.Forms.TextBox
    Friend WithEvents lblDrogueExtVal As System.Windows.Forms.Label
    Friend WithEvents lblDrogueExt As System.Windows.Forms.Label
    Friend WithEvents numDrogueExt As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDrogueExtInfo As System.Windows.Forms.Label
    ''' <summary>
    ''' The drogue and boom positions have a TextBox and a name label but no NumericUpDown; their X,
    ''' Y and Z parts are shown through separate value labels declared further down.
    ''' </summary>
    Friend WithEvents txtDrogueRFPos As System.Windows.Forms.TextBox
    Friend WithEvents lblDrogueRFPos As System.Windows.Forms.Label
    Friend WithEvents txtnDrogues As System.Windows.Forms.TextBox
    Friend WithEvents lblnDroguesVal As System.Windows.Forms.Label
    Friend WithEvents lblnDrogues As System.Windows.Forms.Label
    Friend WithEvents numnDrogues As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblnDroguesInfo As System.Windows.Forms.Label
    Friend WithEvents txtBoomRFPos As System.Windows.Forms.TextBox
    Friend WithEvents lblBoomRFPosX As System.Windows.Forms.Label
    Friend WithEvents chbAcIsTanker As System.Windows.Forms.CheckBox
    Friend WithEvents txtnBooms As System.Windows.Forms.TextBox
    Friend WithEvents lblnBoomsVal As System.Windows.Forms.Label
    Friend WithEvents lblnBooms As System.Windows.Forms.Label
    Friend WithEvents numnBooms As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblnBoomsInfo As System.Windows.Forms.Label
    ''' <summary>
    ''' These six fields use the short type name Label, so System.Windows.Forms must be in scope
    ''' through an Imports statement or a project-level import for them to compile.
    ''' </summary>
    Friend WithEvents lblBoomRFPosZVal As Label
    Friend WithEvents lblBoomRFPosYVal As Label
    Friend WithEvents lblBoomRFPosXVal As Label
    Friend WithEvents lblDrogueRFPosZVal As Label
    Friend WithEvents lblDrogueRFPosYVal As Label
    Friend WithEvents lblDrogueRFPosXVal As Label
    ''' <summary>
    ''' One ToolTip component can supply hover text for any number of controls on this UserControl.
    ''' </summary>
    Friend WithEvents ttpFuel As ToolTip
    Friend WithEvents btnRefuelLocChange As Button
    Friend WithEvents btnDrogueLocChange As Button
    Friend WithEvents btnBoomLocChange As Button

    ''' <summary>
    ''' InternalFuel is a plain public field, not a property, so writing it raises no event; the
    ''' writer (cntAircraft) refreshes the time to fill itself. It defaults to 0 until assigned.
    ''' NumericUpDown.Value is Decimal, so moving a value between a num control and this Single needs an explicit
    ''' conversion. Single keeps about seven significant digits, so 16777217 is stored as 16777216.
    ''' </summary>
    Public InternalFuel As Single

End Class
