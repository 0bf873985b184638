Partial Class cntSound
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents grpSoundWind As System.Windows.Forms.GroupBox
    Friend WithEvents chbSndWindInclude As System.Windows.Forms.CheckBox
    Friend WithEvents txtSndWind As System.Windows.Forms.TextBox
    Friend WithEvents lblSndWind As System.Windows.Forms.Label
    Friend WithEvents cboSndWind As System.Windows.Forms.ComboBox

    Friend WithEvents grpSoundCanopy As System.Windows.Forms.GroupBox
    Friend WithEvents txtSndCanopyCloseLoop As System.Windows.Forms.TextBox
    Friend WithEvents lblSndCanopyCloseLoop As System.Windows.Forms.Label
    Friend WithEvents cboSndCanopyCloseLoop As System.Windows.Forms.ComboBox
    Friend WithEvents txtSndCanopyOpenEnd As System.Windows.Forms.TextBox
    Friend WithEvents lblSndCanopyOpenEnd As System.Windows.Forms.Label
    Friend WithEvents cboSndCanopyOpenEnd As System.Windows.Forms.ComboBox
    Friend WithEvents txtSndCanopyOpenStart As System.Windows.Forms.TextBox
    Friend WithEvents lblSndCanopyOpenStart As System.Windows.Forms.Label
    Friend WithEvents cboSndCanopyOpenStart As System.Windows.Forms.ComboBox
    Friend WithEvents txtSndCanopyCloseEnd As System.Windows.Forms.TextBox
    Friend WithEvents lblSndCanopyCloseEnd As System.Windows.Forms.Label
    Friend WithEvents cboSndCanopyCloseEnd As System.Windows.Forms.ComboBox
    Friend WithEvents txtSndCanopyCloseStart As System.Windows.Forms.TextBox
    Friend WithEvents lblSndCanopyCloseStart As System.Windows.Forms.Label
    Friend WithEvents cboSndCanopyCloseStart As System.Windows.Forms.ComboBox
    Friend WithEvents txtSndCanopyOpenLoop As System.Windows.Forms.TextBox
    Friend WithEvents lblSndCanopyOpenLoop As System.Windows.Forms.Label
    Friend WithEvents cboSndCanopyOpenLoop As System.Windows.Forms.ComboBox

    Friend WithEvents grpSoundHook As System.Windows.Forms.GroupBox
    Friend WithEvents txtSndHookEnd As System.Windows.Forms.TextBox
    Friend WithEvents lblSndHookEnd As System.Windows.Forms.Label
    Friend WithEvents cboSndHookEnd As System.Windows.Forms.ComboBox
    Friend WithEvents txtSndHookLoop As System.Windows.Forms.TextBox
    Friend WithEvents lblSndHookLoop As System.Windows.Forms.Label
    Friend WithEvents cboSndHookLoop As System.Windows.Forms.ComboBox
    Friend WithEvents txtSndHookStart As System.Windows.Forms.TextBox
    Friend WithEvents lblSndHookStart As System.Windows.Forms.Label
    Friend WithEvents cboSndHookStart As System.Windows.Forms.ComboBox

    Friend WithEvents grpSoundFlaps As System.Windows.Forms.GroupBox
    Friend WithEvents txtSndFlapEnd As System.Windows.Forms.TextBox
    Friend WithEvents lblSndFlapEnd As System.Windows.Forms.Label
    Friend WithEvents cboSndFlapEnd As System.Windows.Forms.ComboBox
    Friend WithEvents txtSndFlapLoop As System.Windows.Forms.TextBox
    Friend WithEvents lblSndFlapLoop As System.Windows.Forms.Label
    Friend WithEvents cboSndFlapLoop As System.Windows.Forms.ComboBox
    Friend WithEvents txtSndFlapStart As System.Windows.Forms.TextBox
    Friend WithEvents lblSndFlapStart As System.Windows.Forms.Label
    Friend WithEvents cboSndFlapStart As System.Windows.Forms.ComboBox

    Friend WithEvents grpSoundGear As System.Windows.Forms.GroupBox
    Friend WithEvents txtSndGearLoop As System.Windows.Forms.TextBox
    Friend WithEvents lblSndGearLoop As System.Windows.Forms.Label
    Friend WithEvents cboSndGearLoop As System.Windows.Forms.ComboBox
    Friend WithEvents txtSndGearOpenEnd As System.Windows.Forms.TextBox
    Friend WithEvents lblSndGearOpenEnd As System.Windows.Forms.Label
    Friend WithEvents cboSndGearOpenEnd As System.Windows.Forms.ComboBox
    Friend WithEvents txtSndGearOpenStart As System.Windows.Forms.TextBox
    Friend WithEvents lblSndGearOpenStart As System.Windows.Forms.Label
    Friend WithEvents cboSndGearOpenStart As System.Windows.Forms.ComboBox
    Friend WithEvents txtSndGearCloseEnd As System.Windows.Forms.TextBox
    Friend WithEvents lblSndGearCloseEnd As System.Windows.Forms.Label
    Friend WithEvents cboSndGearCloseEnd As System.Windows.Forms.ComboBox
    Friend WithEvents txtSndGearCloseStart As System.Windows.Forms.TextBox
    Friend WithEvents lblSndGearCloseStart As System.Windows.Forms.Label
    Friend WithEvents cboSndGearCloseStart As System.Windows.Forms.ComboBox

    Friend WithEvents txtSndWheelBrakes As System.Windows.Forms.TextBox
    Friend WithEvents lblSndWheelBrakes As System.Windows.Forms.Label
    Friend WithEvents cboSndWheelBrakes As System.Windows.Forms.ComboBox

    Friend WithEvents txtSndTouchDown As System.Windows.Forms.TextBox
    Friend WithEvents lblSndTouchDown As System.Windows.Forms.Label
    Friend WithEvents cboSndTouchDown As System.Windows.Forms.ComboBox

    Friend WithEvents grpSoundBitchingBetty As System.Windows.Forms.GroupBox
    Friend WithEvents txtSndBBLock As System.Windows.Forms.TextBox
    Friend WithEvents lblSndBBLock As System.Windows.Forms.Label
    Friend WithEvents cboSndBBLock As System.Windows.Forms.ComboBox
    Friend WithEvents txtSndBBAltitude As System.Windows.Forms.TextBox
    Friend WithEvents lblSndBBAltitude As System.Windows.Forms.Label

End Class
