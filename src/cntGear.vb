' Declares the child controls and state of a Windows Forms user control for gear settings.
' Numbered rows 4 to 8 get paired NumericUpDown, TextBox and value Label controls for gear maximum
' extension and wheel radius. Gears 7 and 8 get location controls, and four buttons move all gears
' up, down, forward or aft. Direction flags and two timers of different kinds complete the state.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class cntGear
    Inherits System.Windows.Forms.UserControl

	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' WithEvents lets methods in other parts of this partial class attach to these controls
	''' through Handles clauses.
	''' </summary>
	Friend WithEvents lblAnimGearMaxExt8 As Label
	Friend WithEvents lblAnimGearMaxExt6Val As Label
	Friend WithEvents txtAnimGearMaxExt8 As TextBox
	Friend WithEvents txtAnimGearMaxExt6 As TextBox
	Friend WithEvents lblAnimGearMaxExt8Val As Label
	Friend WithEvents lblAnimGearMaxExt6 As Label
	Friend WithEvents numAnimGearMaxExt8 As NumericUpDown
	Friend WithEvents numAnimGearMaxExt7 As NumericUpDown
	Friend WithEvents lblAnimGearMaxExt7 As Label
	Friend WithEvents lblAnimGearMaxExt7Val As Label
	Friend WithEvents txtAnimGearMaxExt7 As TextBox
	Friend WithEvents lblAnimWheelRadius8 As Label
	Friend WithEvents numAnimWheelRadius8 As NumericUpDown
	Friend WithEvents lblAnimWheelRadius8Val As Label
	Friend WithEvents txtAnimWheelRadius8 As TextBox
	Friend WithEvents lblAnimWheelRadius7 As Label
	Friend WithEvents numAnimWheelRadius7 As NumericUpDown
	Friend WithEvents lblAnimWheelRadius7Val As Label
	Friend WithEvents txtAnimWheelRadius7 As TextBox
	Friend WithEvents lblAnimWheelRadius6 As Label
	Friend WithEvents numAnimWheelRadius6 As NumericUpDown
	Friend WithEvents lblAnimWheelRadius6Val As Label
	Friend WithEvents txtAnimWheelRadius6 As TextBox
	Friend WithEvents lblAnimWheelRadius5 As Label
	Friend WithEvents numAnimWheelRadius5 As NumericUpDown
	Friend WithEvents lblAnimWheelRadius5Val As Label
	Friend WithEvents txtAnimWheelRadius5 As TextBox
	Friend WithEvents lblAnimWheelRadius4 As Label
	Friend WithEvents numAnimWheelRadius4 As NumericUpDown
	Friend WithEvents lblAnimWheelRadius4Val As Label
	Friend WithEvents txtAnimWheelRadius4 As TextBox
	''' <summary>
	''' Each gear location has a caption, a range label, X, Y and Z value labels, a change button
	''' and a text box.
	''' </summary>
	Friend WithEvents lblGear8Location As Label
	Friend WithEvents lblGear8RngVal As Label
	Friend WithEvents lblGear8LocationZVal As Label
	Friend WithEvents lblGear8LocationYVal As Label
	Friend WithEvents lblGear8LocationXVal As Label
	Friend WithEvents btnGear8LocChange As Button
	Friend WithEvents txtGear8Location As TextBox
	Friend WithEvents lblGear7Location As Label
	Friend WithEvents lblGear7RngVal As Label
	Friend WithEvents lblGear7LocationZVal As Label
	Friend WithEvents lblGear7LocationYVal As Label
	Friend WithEvents lblGear7LocationXVal As Label
	Friend WithEvents btnGear7LocChange As Button
	Friend WithEvents txtGear7Location As TextBox
	Friend WithEvents btnGearAllAft As Button
	Friend WithEvents btnGearAllForward As Button
	Friend WithEvents btnGearAllDown As Button
	Friend WithEvents btnGearAllUp As Button
	Friend WithEvents Timer1 As Timer
	Friend WithEvents lblGearLabels As Label
	''' <summary>
	''' These direction flags start as False, the Visual Basic default for Boolean fields.
	''' </summary>
	Private blnGearUp As Boolean
	Private blnGearDown As Boolean
	Private blnGearFwd As Boolean
	Private blnGearAft As Boolean
	''' <summary>
	''' System.Threading.Timer runs its callback on a thread-pool thread, unlike Timer1. Code in
	''' that callback must marshal to the UI thread before touching any control.
	''' </summary>
	Private GearTimer As System.Threading.Timer
End Class
