<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cntLimiters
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

    Friend WithEvents lblPosGInfo_5 As System.Windows.Forms.Label
    Friend WithEvents lblPosGInfo_3 As System.Windows.Forms.Label
    Friend WithEvents lblPosGInfo_1 As System.Windows.Forms.Label
    Friend WithEvents numPosG_6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPosGInfo_6 As System.Windows.Forms.Label
    Friend WithEvents numPosG_4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPosGInfo_4 As System.Windows.Forms.Label
    Friend WithEvents numPosG_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPosGInfo_2 As System.Windows.Forms.Label
    Friend WithEvents numNegG_4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblNegGInfo_4 As System.Windows.Forms.Label
    Friend WithEvents numNegG_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblNegGInfo_2 As System.Windows.Forms.Label
    Friend WithEvents lblCat3AOAInfo As System.Windows.Forms.Label
    Friend WithEvents numCat3AOA As System.Windows.Forms.NumericUpDown
    Friend WithEvents numCat3MaxG As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCat3MaxGInfo As System.Windows.Forms.Label
    Friend WithEvents lblAoaInfo As System.Windows.Forms.Label
    Friend WithEvents numAoa As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents chbAoa As System.Windows.Forms.CheckBox
    Friend WithEvents chbCat3MaxG As System.Windows.Forms.CheckBox
    Friend WithEvents chbLowSpeedPitchDown As System.Windows.Forms.CheckBox
    Friend WithEvents chbStoresDrag As System.Windows.Forms.CheckBox
    Friend WithEvents chbLowSpdOmega As System.Windows.Forms.CheckBox
    Friend WithEvents chbCommandType As System.Windows.Forms.CheckBox
    Friend WithEvents chbRollDamper As System.Windows.Forms.CheckBox
    Friend WithEvents chbPitchYawDamper As System.Windows.Forms.CheckBox
    Friend WithEvents chbCat3YawRollRate As System.Windows.Forms.CheckBox
    Friend WithEvents chbCat3YawAlpha As System.Windows.Forms.CheckBox
    Friend WithEvents chbCat3RollRate As System.Windows.Forms.CheckBox
    Friend WithEvents chbCat3AOA As System.Windows.Forms.CheckBox
    Friend WithEvents chbCat3CommandType As System.Windows.Forms.CheckBox
    Friend WithEvents chbYawRollRate As System.Windows.Forms.CheckBox
    Friend WithEvents chbYawAlpha As System.Windows.Forms.CheckBox
    Friend WithEvents chbRollRateLim As System.Windows.Forms.CheckBox
    Friend WithEvents chbPosG As System.Windows.Forms.CheckBox
    Friend WithEvents chbNegG As System.Windows.Forms.CheckBox
    Friend WithEvents txtLowSpeedPitchDown_1 As System.Windows.Forms.TextBox
    Friend WithEvents cboLimType16 As System.Windows.Forms.ComboBox
    Friend WithEvents txtStoresDrag_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtStoresDrag_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtLowSpdOmega_6 As System.Windows.Forms.TextBox
    Friend WithEvents txtLowSpdOmega_5 As System.Windows.Forms.TextBox
    Friend WithEvents txtLowSpdOmega_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtLowSpdOmega_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtRollDamper_6 As System.Windows.Forms.TextBox
    Friend WithEvents txtRollDamper_5 As System.Windows.Forms.TextBox
    Friend WithEvents txtRollDamper_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtRollDamper_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPitchYawDamper_6 As System.Windows.Forms.TextBox
    Friend WithEvents txtPitchYawDamper_5 As System.Windows.Forms.TextBox
    Friend WithEvents txtPitchYawDamper_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtPitchYawDamper_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtCat3YawRollRate_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtCat3YawRollRate_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtCat3YawAlpha_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtCat3YawAlpha_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPosG_6 As System.Windows.Forms.TextBox
    Friend WithEvents txtPosG_5 As System.Windows.Forms.TextBox
    Friend WithEvents txtNegG_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtPosG_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtRollRate_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtYawAlpha_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtYawRollRate_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtCat3Command_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtNegG_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPosG_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtRollRate_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtYawAlpha_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtYawRollRate_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtCat3Command_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtNegG_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPosG_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtRollRate_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtYawAlpha_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtYawRollRate_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCat3Command_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCat3YawAlpha_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCat3YawRollRate_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPitchYawDamper_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtRollDamper_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtLowSpdOmega_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtStoresDrag_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtNegG_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPosG_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRollRate_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtYawAlpha_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtYawRollRate_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCat3Command_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCat3Aoa_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCat3RollRate_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCat3YawAlpha_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCat3YawRollRate_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPitchYawDamper_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRollDamper_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCommand_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtLowSpdOmega_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtStoresDrag_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCat3MaxG_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAOA_1 As System.Windows.Forms.TextBox
    Friend WithEvents cboLimType18 As System.Windows.Forms.ComboBox
    Friend WithEvents cboLimType17 As System.Windows.Forms.ComboBox
    Friend WithEvents cboLimType15 As System.Windows.Forms.ComboBox
    Friend WithEvents cboLimType14 As System.Windows.Forms.ComboBox
    Friend WithEvents cboLimType13 As System.Windows.Forms.ComboBox
    Friend WithEvents cboLimType12 As System.Windows.Forms.ComboBox
    Friend WithEvents cboLimType11 As System.Windows.Forms.ComboBox
    Friend WithEvents cboLimType10 As System.Windows.Forms.ComboBox
    Friend WithEvents cboLimType9 As System.Windows.Forms.ComboBox
    Friend WithEvents cboLimType8 As System.Windows.Forms.ComboBox
    Friend WithEvents cboLimType7 As System.Windows.Forms.ComboBox
    Friend WithEvents cboLimType6 As System.Windows.Forms.ComboBox
    Friend WithEvents cboLimType5 As System.Windows.Forms.ComboBox
    Friend WithEvents cboLimType4 As System.Windows.Forms.ComboBox
    Friend WithEvents cboLimType3 As System.Windows.Forms.ComboBox
    Friend WithEvents cboLimType2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboLimType1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtLimiters As System.Windows.Forms.TextBox
    Friend WithEvents lblNumLimiters As System.Windows.Forms.Label
End Class
