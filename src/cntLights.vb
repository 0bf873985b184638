' Declares a user control holding per-light settings for twelve lights: change-location buttons
' for lights 2 to 12, an attenuation track bar for each of lights 1 to 12, a formation-lights
' group with a level-count entry, and red, green and blue channels for twelve colors as public
' Double fields; the Partial declaration merges with any other Partial declarations of cntLights
' into one type.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class cntLights
    Inherits System.Windows.Forms.UserControl

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The buttons are numbered 2 to 12 with no field for light 1, so code that maps a light number
    ''' to its button needs that gap handled.
    ''' </summary>
    Friend WithEvents btnChangeLoc12 As Button
    Friend WithEvents btnChangeLoc11 As Button
    Friend WithEvents btnChangeLoc10 As Button
    Friend WithEvents btnChangeLoc9 As Button
    Friend WithEvents btnChangeLoc8 As Button
    Friend WithEvents btnChangeLoc4 As Button
    Friend WithEvents btnChangeLoc7 As Button
    Friend WithEvents btnChangeLoc6 As Button
    Friend WithEvents btnChangeLoc3 As Button
    Friend WithEvents btnChangeLoc5 As Button
    Friend WithEvents btnChangeLoc2 As Button
    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new TrackBar to one moves its Handles-bound
    ''' handlers to the new control.
    ''' </summary>
    Friend WithEvents trbLight1Attenuation As TrackBar
    Friend WithEvents trbLight12Attenuation As TrackBar
    Friend WithEvents trbLight11Attenuation As TrackBar
    Friend WithEvents trbLight10Attenuation As TrackBar
    Friend WithEvents trbLight9Attenuation As TrackBar
    Friend WithEvents trbLight8Attenuation As TrackBar
    Friend WithEvents trbLight4Attenuation As TrackBar
    Friend WithEvents trbLight7Attenuation As TrackBar
    Friend WithEvents trbLight6Attenuation As TrackBar
    Friend WithEvents trbLight3Attenuation As TrackBar
    Friend WithEvents trbLight5Attenuation As TrackBar
    Friend WithEvents trbLight2Attenuation As TrackBar
    Friend WithEvents grpFormationLights As GroupBox
    Friend WithEvents lblNumFormationLightLevelsInfo As Label
    ''' <summary>
    ''' The level count has both a TextBox and a NumericUpDown; nothing here keeps their values in
    ''' step.
    ''' </summary>
    Friend WithEvents txtNumFormationLightLevels As TextBox
    Friend WithEvents lblNumFormationLightLevelsVal As Label
    Friend WithEvents numNumFormationLightLevels As NumericUpDown
    Friend WithEvents lblNumFormationLightLevels As Label

    ''' <summary>
    ''' Each color is stored as three separate Doubles, with no range enforced, and every channel is
    ''' 0.0 until assigned.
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
    Public Color5_R As Double
    Public Color5_G As Double
    Public Color5_B As Double
    Public Color6_R As Double
    Public Color6_G As Double
    Public Color6_B As Double
    Public Color7_R As Double
    Public Color7_G As Double
    Public Color7_B As Double
    Public Color8_R As Double
    Public Color8_G As Double
    Public Color8_B As Double
    Public Color9_R As Double
    Public Color9_G As Double
    Public Color9_B As Double
    Public Color10_R As Double
    Public Color10_G As Double
    Public Color10_B As Double
    Public Color11_R As Double
    Public Color11_G As Double
    Public Color11_B As Double
    Public Color12_R As Double
    Public Color12_G As Double
    Public Color12_B As Double
End Class
