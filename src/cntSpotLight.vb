' A Windows Forms user control that holds the controls for editing spotlights: text boxes and
' labels for one light's attenuation, look-at point, position and color, and, for lights numbered
' one to four, color labels, buttons for changing color, location and look-at point, and track
' bars for attenuation and cone angles. Public Double fields hold red, green and blue values for
' each of the four colors. The constructor builds the child controls through InitializeComponent,
' and Dispose releases the component container before the base control.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class cntSpotLight
    Inherits System.Windows.Forms.UserControl

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bound by Handles clauses follow the field, so assigning a new
    ''' control to one of these fields moves those handlers onto the new control.
    ''' </summary>
    Friend WithEvents txtSpotLight1Attenuation As System.Windows.Forms.TextBox
    Friend WithEvents lblSpotLight1AttenuationVal As System.Windows.Forms.Label
    Friend WithEvents lblSpotLight1Attenuation As System.Windows.Forms.Label
    Friend WithEvents txtSpotLight1LookAt As System.Windows.Forms.TextBox
    Friend WithEvents lblSpotLight1LookAt As System.Windows.Forms.Label
    ''' <summary>
    ''' The X, Y and Z value labels split the look-at point into one label per axis; the position
    ''' labels further down do the same.
    ''' </summary>
    Friend WithEvents lblSpotLight1LookAtVal_Z As System.Windows.Forms.Label
    Friend WithEvents lblSpotLight1LookAtVal_Y As System.Windows.Forms.Label
    Friend WithEvents lblSpotLight1LookAtVal_X As System.Windows.Forms.Label
    Friend WithEvents txtSpotLight1Position As System.Windows.Forms.TextBox
    Friend WithEvents lblSpotLight1Position As System.Windows.Forms.Label
    Friend WithEvents lblSpotLight1PositionVal_Z As System.Windows.Forms.Label
    Friend WithEvents lblSpotLight1PositionVal_Y As System.Windows.Forms.Label
    Friend WithEvents lblSpotLight1PositionVal_X As System.Windows.Forms.Label
    Friend WithEvents txtSpotLight1Color As System.Windows.Forms.TextBox
    Friend WithEvents lblSpotLight1Color As System.Windows.Forms.Label
    Friend WithEvents chbSpotInclude1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These color value labels and the buttons below come in sets of four, one for each spotlight,
    ''' while the text boxes and labels above exist only for spotlight 1.
    ''' </summary>
    Friend WithEvents lblSpot1ColorVal As System.Windows.Forms.Label
    Friend WithEvents lblSpot4ColorVal As System.Windows.Forms.Label
    Friend WithEvents lblSpot2ColorVal As System.Windows.Forms.Label
    Friend WithEvents lblSpot3ColorVal As System.Windows.Forms.Label
    Friend WithEvents btnChangeColor4 As System.Windows.Forms.Button
    Friend WithEvents btnChangeColor2 As System.Windows.Forms.Button
    Friend WithEvents btnChangeColor3 As System.Windows.Forms.Button
    Friend WithEvents btnChangeColor1 As System.Windows.Forms.Button
    Friend WithEvents btnSpot4LocChange As System.Windows.Forms.Button
    Friend WithEvents btnSpot2LocChange As System.Windows.Forms.Button
    Friend WithEvents btnSpot3LocChange As System.Windows.Forms.Button
    Friend WithEvents btnSpot1LocChange As System.Windows.Forms.Button
    Friend WithEvents trbSpotLight4Attenuation As System.Windows.Forms.TrackBar
    Friend WithEvents trbSpotLight2Attenuation As System.Windows.Forms.TrackBar
    Friend WithEvents trbSpotLight3Attenuation As System.Windows.Forms.TrackBar
    Friend WithEvents trbSpotLight1Attenuation As System.Windows.Forms.TrackBar
    Friend WithEvents btnSpot1LookAtChange As System.Windows.Forms.Button
    Friend WithEvents btnSpot4LookAtChange As System.Windows.Forms.Button
    Friend WithEvents btnSpot2LookAtChange As System.Windows.Forms.Button
    Friend WithEvents btnSpot3LookAtChange As System.Windows.Forms.Button
    ''' <summary>
    ''' Each spotlight gets two cone track bars, one for the inner angle and one for the outer
    ''' angle.
    ''' </summary>
    Friend WithEvents trbSpotLight4OuterConeDeg As System.Windows.Forms.TrackBar
    Friend WithEvents trbSpotLight4InnerConeDeg As System.Windows.Forms.TrackBar
    Friend WithEvents trbSpotLight2OuterConeDeg As System.Windows.Forms.TrackBar
    Friend WithEvents trbSpotLight2InnerConeDeg As System.Windows.Forms.TrackBar
    Friend WithEvents trbSpotLight3OuterConeDeg As System.Windows.Forms.TrackBar
    Friend WithEvents trbSpotLight3InnerConeDeg As System.Windows.Forms.TrackBar
    Friend WithEvents trbSpotLight1OuterConeDeg As System.Windows.Forms.TrackBar
    Friend WithEvents trbSpotLight1InnerConeDeg As System.Windows.Forms.TrackBar

#Region " Parameters "

    ''' <summary>
    ''' Nothing in this class reads or writes these channels, so any range or scale for them is set
    ''' by the code that uses the control.
    ''' </summary>
    Public Color1_R As Double
    Public Color1_G As Double
    Public Color1_B As Double

    Public Color2_R As Double
    Public Color2_G As Double
    Public Color2_B As Double

    Public Color3_R As Double
    Public Color3_G As Double
    Public Color3_B As Double

    Public Color4_R As Double
    Public Color4_G As Double
    Public Color4_B As Double

#End Region

    ''' <summary>
    ''' InitializeComponent must run first, because the WithEvents fields stay Nothing until it
    ''' creates and assigns the child controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures the base control is disposed even if disposing the container throws.
        Try
            ' Managed components are released only on an explicit Dispose, not when called from a
            ' finalizer, and the Nothing check covers a control that never created the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
