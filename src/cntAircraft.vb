' Declares the designer-held parts of a Windows Forms user control: the component container and
' every child control, each kept as a WithEvents field. The constructor calls InitializeComponent
' before doing anything else, and each control field stays Nothing until it is assigned. Dispose
' releases the container only during explicit disposal and always finishes with the base
' UserControl cleanup. Most settings are declared as a family of fields sharing a name stem, such
' as numMaxG, lblMaxG, lblMaxGInfo, lblMaxGVal and txtMaxG.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class cntAircraft
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Code that reads or wires up any control field must come after the InitializeComponent call,
    ''' or it meets Nothing.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block guarantees the base cleanup runs even if disposing the container
        ' throws.
        Try
            ' When disposing is False, the call comes from the finalizer, so other managed objects
            ' must not be touched. The Nothing check covers a container that was never assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call releases the window handle and disposes the child controls, so this
            ' line must run on every path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields. Assigning a new instance to a field
    ''' moves the handlers to that instance.
    ''' </summary>
    Friend WithEvents lblTailHeightInfo As System.Windows.Forms.Label
    Friend WithEvents lblTailHeight As System.Windows.Forms.Label
    Friend WithEvents lblFusRadiusInfo As System.Windows.Forms.Label
    Friend WithEvents lblFusRadius As System.Windows.Forms.Label
    Friend WithEvents lblSpanInfo As System.Windows.Forms.Label
    Friend WithEvents lblSpan As System.Windows.Forms.Label
    Friend WithEvents lblCgInfo As System.Windows.Forms.Label
    Friend WithEvents lblCg As System.Windows.Forms.Label
    ''' <summary>
    ''' Disposing a GroupBox also disposes the controls placed inside it.
    ''' </summary>
    Friend WithEvents grpAoaAndSideslipLimits As System.Windows.Forms.GroupBox
    Friend WithEvents txtCornerVcas As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxVcas As System.Windows.Forms.TextBox
    Friend WithEvents txtMinVcas As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxRoll As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxG As System.Windows.Forms.TextBox
    Friend WithEvents txtBetaMin As System.Windows.Forms.TextBox
    Friend WithEvents txtBetaMax As System.Windows.Forms.TextBox
    Friend WithEvents txtAoaMin As System.Windows.Forms.TextBox
    Friend WithEvents txtAoaMax As System.Windows.Forms.TextBox
    Friend WithEvents lblCornerVcasVal As System.Windows.Forms.Label
    Friend WithEvents lblMaxVcasVal As System.Windows.Forms.Label
    Friend WithEvents lblMinVcasVal As System.Windows.Forms.Label
    Friend WithEvents lblMaxRollVal As System.Windows.Forms.Label
    Friend WithEvents lblMaxGVal As System.Windows.Forms.Label
    ''' <summary>
    ''' A NumericUpDown keeps its Decimal Value within Minimum to Maximum, so values read from it
    ''' need no separate range check.
    ''' </summary>
    Friend WithEvents numMaxG As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBetaMinVal As System.Windows.Forms.Label
    Friend WithEvents lblBetaMaxVal As System.Windows.Forms.Label
    Friend WithEvents lblAoaMinVal As System.Windows.Forms.Label
    Friend WithEvents lblAoaMaxVal As System.Windows.Forms.Label
    Friend WithEvents numCornerVcas As System.Windows.Forms.NumericUpDown
    Friend WithEvents CornerVcasInfo As System.Windows.Forms.Label
    Friend WithEvents lblCornerVcas As System.Windows.Forms.Label
    Friend WithEvents numMaxVcas As System.Windows.Forms.NumericUpDown
    Friend WithEvents MaxVcasInfo As System.Windows.Forms.Label
    Friend WithEvents lblMaxVcas As System.Windows.Forms.Label
    Friend WithEvents numMinVcas As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMinVcasInfo As System.Windows.Forms.Label
    Friend WithEvents lblMinVcas As System.Windows.Forms.Label
    Friend WithEvents numMaxRoll As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMaxRollInfo As System.Windows.Forms.Label
    Friend WithEvents lblMaxRoll As System.Windows.Forms.Label
    Friend WithEvents lblMaxGInfo As System.Windows.Forms.Label
    Friend WithEvents lblMaxG As System.Windows.Forms.Label
    Friend WithEvents numBetaMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBetaMinInfo As System.Windows.Forms.Label
    Friend WithEvents lblBetaMin As System.Windows.Forms.Label
    Friend WithEvents numBetaMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBetaMaxInfo As System.Windows.Forms.Label
    Friend WithEvents lblBetaMax As System.Windows.Forms.Label
    Friend WithEvents numAoaMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAoaMinInfo As System.Windows.Forms.Label
    Friend WithEvents lblAoaMin As System.Windows.Forms.Label
    Friend WithEvents numAoaMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAoaMaxInfo As System.Windows.Forms.Label
    Friend WithEvents lblAoaMax As System.Windows.Forms.Label
    ''' <summary>
    ''' A ToolTip is a component rather than a child control, so disposing the child controls does
    ''' not reach it. It is released only if it belongs to the components container.
    ''' </summary>
    Friend WithEvents ttpAircraft As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' These buttons report clicks through their Click event, which a Handles clause can bind
    ''' because the fields are WithEvents.
    ''' </summary>
    Friend WithEvents btnPilotEyeLocChange As System.Windows.Forms.Button
    Friend WithEvents btnWingTipLocChange As System.Windows.Forms.Button
    Friend WithEvents btnView3D As System.Windows.Forms.Button
    Friend WithEvents grpMinVcas As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These labels are declared but not named in any setting family above. Their role is set
    ''' wherever their text and placement are assigned.
    ''' </summary>
    Friend WithEvents lblVcas12 As System.Windows.Forms.Label
    Friend WithEvents lblVcas11 As System.Windows.Forms.Label
    Friend WithEvents lblVcas10 As System.Windows.Forms.Label
    Friend WithEvents lblVcas08 As System.Windows.Forms.Label
    Friend WithEvents lblVcas06 As System.Windows.Forms.Label
    Friend WithEvents lblVcas09 As System.Windows.Forms.Label

End Class
