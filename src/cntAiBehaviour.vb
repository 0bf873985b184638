' Declares the child controls of a Windows Forms user control for editing a set of numeric
' settings, and releases its component container when disposed. Most settings use one set of
' controls sharing a name suffix: a NumericUpDown, a TextBox, and labels for the name, the value
' and an info text. Group boxes and one ToolTip complete the layout. The constructor must build
' these controls before any other code uses them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class cntAiBehaviour
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' InitializeComponent creates and places the WithEvents fields below; until it returns they
    ''' are Nothing, so any constructor code that touches a control must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base class release its window handle and child controls even if
        ' disposing the container throws.
        Try
            ' The container is disposed only on an explicit Dispose call, where disposing is True;
            ' it stays Nothing if no component was ever added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call runs on every path, with the same disposing flag passed through.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, Handles clauses can attach event handlers to these fields, and assigning a
    ''' new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents numRollLimitForAiInWP As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRollLimitForAiInWPInfo As System.Windows.Forms.Label
    Friend WithEvents lblRollLimitForAiInWP As System.Windows.Forms.Label
    Friend WithEvents txtJokerFactor As System.Windows.Forms.TextBox
    Friend WithEvents lblJokerFactorVal As System.Windows.Forms.Label
    ''' <summary>
    ''' Each NumericUpDown here sits beside a TextBox and a "Val" label with the same suffix, as in
    ''' the JokerFactor set.
    ''' </summary>
    Friend WithEvents numJokerFactor As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblJokerFactorInfo As System.Windows.Forms.Label
    Friend WithEvents lblJokerFactor As System.Windows.Forms.Label
    Friend WithEvents txtBingoReturnDistance As System.Windows.Forms.TextBox
    Friend WithEvents lblBingoReturnDistance As System.Windows.Forms.Label
    Friend WithEvents lblBingoReturnDistanceVal As System.Windows.Forms.Label
    Friend WithEvents numBingoReturnDistance As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBingoReturnDistanceInfo As System.Windows.Forms.Label
    Friend WithEvents grpTakeoffLanding As System.Windows.Forms.GroupBox
    Friend WithEvents txtGearRetractAlt As System.Windows.Forms.TextBox
    Friend WithEvents lblGearRetractAltVal As System.Windows.Forms.Label
    Friend WithEvents numGearRetractAlt As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblGearRetractAltIngo As System.Windows.Forms.Label
    Friend WithEvents txtOptTakeoffPitch As System.Windows.Forms.TextBox
    Friend WithEvents lblOptTakeoffPitchVal As System.Windows.Forms.Label
    Friend WithEvents numOptTakeoffPitch As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblOptTakeoffPitchInfo As System.Windows.Forms.Label
    Friend WithEvents txtThetaMax As System.Windows.Forms.TextBox
    Friend WithEvents lblThetaMaxVal As System.Windows.Forms.Label
    Friend WithEvents numThetaMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblThetaMaxInfo As System.Windows.Forms.Label
    Friend WithEvents lblThetaMax As System.Windows.Forms.Label
    ''' <summary>
    ''' A single ToolTip serves the whole control, so every tooltip text is registered on this one
    ''' instance.
    ''' </summary>
    Friend WithEvents ttpAi As System.Windows.Forms.ToolTip
    Friend WithEvents lblMaxClimbPitch As System.Windows.Forms.Label
    Friend WithEvents lblOptTakeoffPitch As System.Windows.Forms.Label
    Friend WithEvents lblGearRetractAlt As System.Windows.Forms.Label
    Friend WithEvents lblMinClimbRate As System.Windows.Forms.Label
    Friend WithEvents lblOptClimbMach As System.Windows.Forms.Label
    Friend WithEvents lblOptClimbSpeed As System.Windows.Forms.Label
    ''' <summary>
    ''' This group box is the second container declared here, after grpTakeoffLanding.
    ''' </summary>
    Friend WithEvents grpDescent As System.Windows.Forms.GroupBox
    Friend WithEvents lblDescentPath As System.Windows.Forms.Label
    Friend WithEvents txtDescentPath As System.Windows.Forms.TextBox
    Friend WithEvents lblDescentPathInfo As System.Windows.Forms.Label
    Friend WithEvents numDescentPath As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDescentPathVal As System.Windows.Forms.Label
    Friend WithEvents lblAiLandingOffset As System.Windows.Forms.Label
    Friend WithEvents txtAiLandingOffset As System.Windows.Forms.TextBox
    Friend WithEvents lblAiLandingOffsetInfo As System.Windows.Forms.Label
    Friend WithEvents numAiLandingOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAiLandingOffsetVal As System.Windows.Forms.Label
    ''' <summary>
    ''' The MinTakeoffRunwayLength set follows the same pattern as the other settings.
    ''' </summary>
    Friend WithEvents txtMinTakeoffRunwayLength As System.Windows.Forms.TextBox
    Friend WithEvents lblMinTakeoffRunwayLengthVal As System.Windows.Forms.Label
    Friend WithEvents numMinTakeoffRunwayLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMinTakeoffRunwayLengthInfo As System.Windows.Forms.Label
    Friend WithEvents lblMinTakeoffRunwayLength As System.Windows.Forms.Label

End Class
