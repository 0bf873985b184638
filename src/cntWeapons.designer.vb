<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cntWeapons
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grpHardpoints As System.Windows.Forms.GroupBox
    Friend WithEvents cboHardpoint16Grp As System.Windows.Forms.ComboBox
    Friend WithEvents lblHardpointGrp16 As System.Windows.Forms.Label
    Friend WithEvents cboHardpoint15Grp As System.Windows.Forms.ComboBox
    Friend WithEvents lblHardpointGrp15 As System.Windows.Forms.Label
    Friend WithEvents cboHardpoint14Grp As System.Windows.Forms.ComboBox
    Friend WithEvents lblHardpointGrp14 As System.Windows.Forms.Label
    Friend WithEvents cboHardpoint13Grp As System.Windows.Forms.ComboBox
    Friend WithEvents lblHardpointGrp13 As System.Windows.Forms.Label
    Friend WithEvents cboHardpoint12Grp As System.Windows.Forms.ComboBox
    Friend WithEvents lblHardpointGrp12 As System.Windows.Forms.Label
    Friend WithEvents cboHardpoint11Grp As System.Windows.Forms.ComboBox
    Friend WithEvents lblHardpointGrp11 As System.Windows.Forms.Label
    Friend WithEvents cboHardpoint10Grp As System.Windows.Forms.ComboBox
    Friend WithEvents lblHardpointGrp10 As System.Windows.Forms.Label
    Friend WithEvents cboHardpoint9Grp As System.Windows.Forms.ComboBox
    Friend WithEvents lblHardpointGrp9 As System.Windows.Forms.Label
    Friend WithEvents cboHardpoint8Grp As System.Windows.Forms.ComboBox
    Friend WithEvents lblHardpointGrp8 As System.Windows.Forms.Label
    Friend WithEvents cboHardpoint7Grp As System.Windows.Forms.ComboBox
    Friend WithEvents lblHardpointGrp7 As System.Windows.Forms.Label
    Friend WithEvents cboHardpoint6Grp As System.Windows.Forms.ComboBox
    Friend WithEvents lblHardpointGrp6 As System.Windows.Forms.Label
    Friend WithEvents cboHardpoint5Grp As System.Windows.Forms.ComboBox
    Friend WithEvents lblHardpointGrp5 As System.Windows.Forms.Label
    Friend WithEvents cboHardpoint4Grp As System.Windows.Forms.ComboBox
    Friend WithEvents lblHardpointGrp4 As System.Windows.Forms.Label
    Friend WithEvents cboHardpoint3Grp As System.Windows.Forms.ComboBox
    Friend WithEvents lblHardpointGrp3 As System.Windows.Forms.Label
    Friend WithEvents cboHardpoint2Grp As System.Windows.Forms.ComboBox
    Friend WithEvents lblHardpointGrp2 As System.Windows.Forms.Label
    Friend WithEvents cboHardpoint1Grp As System.Windows.Forms.ComboBox
    Friend WithEvents lblHardpointGrp1 As System.Windows.Forms.Label
    Friend WithEvents grpGun As System.Windows.Forms.GroupBox
    Friend WithEvents txtGunTrailID As System.Windows.Forms.TextBox
    Friend WithEvents lblGunTrailIDVal As System.Windows.Forms.Label
    Friend WithEvents numGunTrailID As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtGunLocation As System.Windows.Forms.TextBox
    Friend WithEvents lblGunLocationZVal As System.Windows.Forms.Label
    Friend WithEvents lblGunLocationYVal As System.Windows.Forms.Label
    Friend WithEvents lblGunLocationXVal As System.Windows.Forms.Label
    Friend WithEvents lblGunLocationX As System.Windows.Forms.Label
    Friend WithEvents grpWeapons As System.Windows.Forms.GroupBox
    Friend WithEvents btnWpnDefault As System.Windows.Forms.Button
    Friend WithEvents txtMaxRippleCount As System.Windows.Forms.TextBox
    Friend WithEvents lblMaxRippleCountVal As System.Windows.Forms.Label
    Friend WithEvents lblMaxRippleCount As System.Windows.Forms.Label
    Friend WithEvents numMaxRippleCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMaxRippleCountInfo As System.Windows.Forms.Label
    Friend WithEvents txtA2GCameraAlt As System.Windows.Forms.TextBox
    Friend WithEvents lblA2GCameraAltVal As System.Windows.Forms.Label
    Friend WithEvents lblA2GCameraAlt As System.Windows.Forms.Label
    Friend WithEvents numA2GCameraAlt As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblA2GCameraAltInfo As System.Windows.Forms.Label
    Friend WithEvents txtA2GGunRocketAlt As System.Windows.Forms.TextBox
    Friend WithEvents lblA2GGunRocketAltVal As System.Windows.Forms.Label
    Friend WithEvents lblA2GGunRocketAlt As System.Windows.Forms.Label
    Friend WithEvents numA2GGunRocketAlt As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblA2GGunRocketAltInfo As System.Windows.Forms.Label
    Friend WithEvents txtA2GClusterAlt As System.Windows.Forms.TextBox
    Friend WithEvents lblA2GClusterAltVal As System.Windows.Forms.Label
    Friend WithEvents lblA2GClusterAlt As System.Windows.Forms.Label
    Friend WithEvents numA2GClusterAlt As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblA2GClusterAltInfo As System.Windows.Forms.Label
    Friend WithEvents txtA2GDumbLDAlt As System.Windows.Forms.TextBox
    Friend WithEvents lblA2GDumbLDAltVal As System.Windows.Forms.Label
    Friend WithEvents lblA2GDumbLDAlt As System.Windows.Forms.Label
    Friend WithEvents numA2GDumbLDAlt As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblA2GDumbLDAltInfo As System.Windows.Forms.Label
    Friend WithEvents txtA2GDumbHDAlt As System.Windows.Forms.TextBox
    Friend WithEvents lblA2GDumbHDAltVal As System.Windows.Forms.Label
    Friend WithEvents lblA2GDumbHDAlt As System.Windows.Forms.Label
    Friend WithEvents numA2GDumbHDAlt As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblA2GDumbHDAltInfo As System.Windows.Forms.Label
    Friend WithEvents txtA2GGBUAlt As System.Windows.Forms.TextBox
    Friend WithEvents lblA2GGBUAltVal As System.Windows.Forms.Label
    Friend WithEvents lblA2GGBUAlt As System.Windows.Forms.Label
    Friend WithEvents numA2GGBUAlt As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblA2GGBUAltInfo As System.Windows.Forms.Label
    Friend WithEvents txtA2GAGMAlt As System.Windows.Forms.TextBox
    Friend WithEvents lblA2GAGMAltVal As System.Windows.Forms.Label
    Friend WithEvents lblA2GAGMAlt As System.Windows.Forms.Label
    Friend WithEvents numA2GAGMAlt As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblA2GAGMAltInfo As System.Windows.Forms.Label
    Friend WithEvents txtA2GHarmAlt As System.Windows.Forms.TextBox
    Friend WithEvents lblA2GHarmAltVal As System.Windows.Forms.Label
    Friend WithEvents lblA2GHarmAlt As System.Windows.Forms.Label
    Friend WithEvents numA2GHarmAlt As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblA2GHarmAltInfo As System.Windows.Forms.Label
    Friend WithEvents grpRockets As System.Windows.Forms.GroupBox
    Friend WithEvents btnRocketDefault As System.Windows.Forms.Button
    Friend WithEvents txtRktPopupAlt As System.Windows.Forms.TextBox
    Friend WithEvents lblRktPopupAltVal As System.Windows.Forms.Label
    Friend WithEvents lblRktPopupAlt As System.Windows.Forms.Label
    Friend WithEvents numRktPopupAlt As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRktPopupAltInfo As System.Windows.Forms.Label
    Friend WithEvents txtRktPopupRange As System.Windows.Forms.TextBox
    Friend WithEvents lblRktPopupRangeVal As System.Windows.Forms.Label
    Friend WithEvents lblRktPopupRange As System.Windows.Forms.Label
    Friend WithEvents numRktPopupRange As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRktPopupRangeInfo As System.Windows.Forms.Label
    Friend WithEvents txtRktFireRange As System.Windows.Forms.TextBox
    Friend WithEvents lblRktFireRangeVal As System.Windows.Forms.Label
    Friend WithEvents lblRktFireRange As System.Windows.Forms.Label
    Friend WithEvents numRktFireRange As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRktFireRangeInfo As System.Windows.Forms.Label
    Friend WithEvents txtRktEmergencyAlt As System.Windows.Forms.TextBox
    Friend WithEvents lblRktEmergencyAltVal As System.Windows.Forms.Label
    Friend WithEvents lblRktEmergencyAlt As System.Windows.Forms.Label
    Friend WithEvents numRktEmergencyAlt As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRktEmergencyAltInfo As System.Windows.Forms.Label
    Friend WithEvents txtRktLowAlt As System.Windows.Forms.TextBox
    Friend WithEvents lblRktLowAltVal As System.Windows.Forms.Label
    Friend WithEvents lblRktLowAlt As System.Windows.Forms.Label
    Friend WithEvents numRktLowAlt As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRktLowAltInfo As System.Windows.Forms.Label
    Friend WithEvents txtRktPreferedAlt As System.Windows.Forms.TextBox
    Friend WithEvents lblRktPreferedAltVal As System.Windows.Forms.Label
    Friend WithEvents lblRktPreferedAlt As System.Windows.Forms.Label
    Friend WithEvents numRktPreferedAlt As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRktPreferedAltInfo As System.Windows.Forms.Label
    Friend WithEvents txtRktHighAlt As System.Windows.Forms.TextBox
    Friend WithEvents lblRktHighAltVal As System.Windows.Forms.Label
    Friend WithEvents lblRktHighAlt As System.Windows.Forms.Label
    Friend WithEvents numRktHighAlt As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRktHighAltInfo As System.Windows.Forms.Label
    Friend WithEvents txtRktAltIsAgl As System.Windows.Forms.TextBox
    Friend WithEvents chbRktAltIsAgl As System.Windows.Forms.CheckBox
    Friend WithEvents btnGunLocChange As System.Windows.Forms.Button
    Friend WithEvents txtHardpointGrp16 As System.Windows.Forms.TextBox
    Friend WithEvents txtHardpointGrp15 As System.Windows.Forms.TextBox
    Friend WithEvents txtHardpointGrp14 As System.Windows.Forms.TextBox
    Friend WithEvents txtHardpointGrp13 As System.Windows.Forms.TextBox
    Friend WithEvents txtHardpointGrp12 As System.Windows.Forms.TextBox
    Friend WithEvents txtHardpointGrp11 As System.Windows.Forms.TextBox
    Friend WithEvents txtHardpointGrp10 As System.Windows.Forms.TextBox
    Friend WithEvents txtHardpointGrp9 As System.Windows.Forms.TextBox
    Friend WithEvents txtHardpointGrp8 As System.Windows.Forms.TextBox
    Friend WithEvents txtHardpointGrp7 As System.Windows.Forms.TextBox
    Friend WithEvents txtHardpointGrp6 As System.Windows.Forms.TextBox
    Friend WithEvents txtHardpointGrp5 As System.Windows.Forms.TextBox
    Friend WithEvents txtHardpointGrp4 As System.Windows.Forms.TextBox
    Friend WithEvents txtHardpointGrp3 As System.Windows.Forms.TextBox
    Friend WithEvents txtHardpointGrp2 As System.Windows.Forms.TextBox
    Friend WithEvents txtHardpointGrp1 As System.Windows.Forms.TextBox
    Friend WithEvents lblGunEffect As System.Windows.Forms.Label
    Friend WithEvents txtGunEffect As System.Windows.Forms.TextBox
    Friend WithEvents lblGunEffectVal As System.Windows.Forms.Label
    Friend WithEvents numGunEffect As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblGunTrailID As System.Windows.Forms.Label
    Friend WithEvents lblGunYaw As System.Windows.Forms.Label
    Friend WithEvents txtGunYaw As System.Windows.Forms.TextBox
    Friend WithEvents lblGunYawVal As System.Windows.Forms.Label
    Friend WithEvents numGunYaw As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblGunPitch As System.Windows.Forms.Label
    Friend WithEvents txtGunPitch As System.Windows.Forms.TextBox
    Friend WithEvents lblGunPitchVal As System.Windows.Forms.Label
    Friend WithEvents numGunPitch As System.Windows.Forms.NumericUpDown
    Friend WithEvents chbCanDoGunStrafe As System.Windows.Forms.CheckBox
    Friend WithEvents txtCanDoGunStrafe As System.Windows.Forms.TextBox
End Class
