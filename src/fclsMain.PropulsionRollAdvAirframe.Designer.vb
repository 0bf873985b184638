Partial Class fclsMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents dgvIdleThr As System.Windows.Forms.DataGridView
    Friend WithEvents dgvNozzle As System.Windows.Forms.DataGridView
    Friend WithEvents dgvABThr As System.Windows.Forms.DataGridView
    Friend WithEvents dgvMilThr As System.Windows.Forms.DataGridView
    Friend WithEvents grpF66 As System.Windows.Forms.GroupBox
    Friend WithEvents lblP23AltBreak As System.Windows.Forms.Label
    Friend WithEvents grpRate As System.Windows.Forms.GroupBox
    Friend WithEvents lblRateAltBreak As System.Windows.Forms.Label
    Friend WithEvents dgvRateAltBreakpoints As System.Windows.Forms.DataGridView
    Friend WithEvents dgvP23AltBreakpoints As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvRoll As System.Windows.Forms.DataGridView
    Friend WithEvents lblRollNrQbar As System.Windows.Forms.Label
    Friend WithEvents dgvRollQbarBreakpoints As System.Windows.Forms.DataGridView
    Friend WithEvents dgvRollAlphaBreakpoints As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblRollNrAlpha As System.Windows.Forms.Label
    Friend WithEvents lblRollMultiplier As System.Windows.Forms.Label
    Friend WithEvents txtRollMultiplier As System.Windows.Forms.TextBox
    Friend WithEvents picFF_Idle As System.Windows.Forms.PictureBox
    Friend WithEvents picFF_Mil As System.Windows.Forms.PictureBox
    Friend WithEvents picFF_AB As System.Windows.Forms.PictureBox
    Friend WithEvents btnSavePicFFAB As System.Windows.Forms.Button
    Friend WithEvents btnSavePicFFMil As System.Windows.Forms.Button
    Friend WithEvents btnSavePicFFIdle As System.Windows.Forms.Button
    Friend WithEvents lblFF_Click_AB As System.Windows.Forms.Label
    Friend WithEvents lblFF_Click_Mil As System.Windows.Forms.Label
    Friend WithEvents lblFF_Click_Idle As System.Windows.Forms.Label
    Friend WithEvents btnSaveFFAB As System.Windows.Forms.Button
    Friend WithEvents btnSaveFFMil As System.Windows.Forms.Button
    Friend WithEvents btnSaveFFIdle As System.Windows.Forms.Button
    Friend WithEvents btnSavePicRoll As System.Windows.Forms.Button
    Friend WithEvents lblRoll_Click As System.Windows.Forms.Label
    Friend WithEvents picRoll As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnSaveRoll As System.Windows.Forms.Button

    Friend WithEvents lblFuelFlowMultiplier As System.Windows.Forms.Label

    Friend WithEvents txtFuelFlowMultiplier As System.Windows.Forms.TextBox
    Friend WithEvents grpEngOpt As System.Windows.Forms.GroupBox
    Friend WithEvents chbAdvancedThrust As System.Windows.Forms.CheckBox
    Friend WithEvents chbAdvancedDynamics As System.Windows.Forms.CheckBox
    Friend WithEvents chbFuelflow As System.Windows.Forms.CheckBox
    Friend WithEvents lblAlt As System.Windows.Forms.Label
    Friend WithEvents lblSelAlt As System.Windows.Forms.Label
    Friend WithEvents trbAlt As System.Windows.Forms.TrackBar
    Friend WithEvents lblCas As System.Windows.Forms.Label
    Friend WithEvents lblAirspeed As System.Windows.Forms.Label
    Friend WithEvents trbAirspeed As System.Windows.Forms.TrackBar
    Friend WithEvents lblQbar As System.Windows.Forms.Label
    Friend WithEvents lblTas As System.Windows.Forms.Label

    Friend WithEvents lblMach As System.Windows.Forms.Label

    Friend WithEvents tabModelType As System.Windows.Forms.TabControl
    Friend WithEvents tabOldFm As System.Windows.Forms.TabPage
    Friend WithEvents tabAdvFm As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl

    Friend WithEvents tabAdvAirframe As System.Windows.Forms.TabPage
    Friend WithEvents grpAdvFuelTanks As System.Windows.Forms.GroupBox
    Friend WithEvents dgvFuelTanks As System.Windows.Forms.DataGridView

    Friend WithEvents numFuelTanks As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblNrFuelTanks As System.Windows.Forms.Label
    Friend WithEvents grpAdvAirframe As System.Windows.Forms.GroupBox
    Friend WithEvents cboFM As System.Windows.Forms.ComboBox
    Friend WithEvents lblIxzInertiaInfo As System.Windows.Forms.Label
    Friend WithEvents lblFmType As System.Windows.Forms.Label
    Friend WithEvents txtIxzInertia As System.Windows.Forms.TextBox
    Friend WithEvents lblAdvEmptyCgXYZ As System.Windows.Forms.Label
    Friend WithEvents lblIxzInertia As System.Windows.Forms.Label
    Friend WithEvents txtEmptyAcCgX As System.Windows.Forms.TextBox
    Friend WithEvents lblIzzInertiaInfo As System.Windows.Forms.Label
    Friend WithEvents txtEmptyAcCgY As System.Windows.Forms.TextBox
    Friend WithEvents txtIzzInertia As System.Windows.Forms.TextBox
    Friend WithEvents txtEmptyAcCgZ As System.Windows.Forms.TextBox
    Friend WithEvents lblIzzInertia As System.Windows.Forms.Label
    Friend WithEvents lblAdvDesignCgXYZ As System.Windows.Forms.Label
End Class
