Partial Class cntGear
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.grpGearAnimation = New System.Windows.Forms.GroupBox()
        Me.grpWheelRadius = New System.Windows.Forms.GroupBox()
        Me.lblAnimWheelRadius8 = New System.Windows.Forms.Label()
        Me.numAnimWheelRadius8 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimWheelRadius8Val = New System.Windows.Forms.Label()
        Me.txtAnimWheelRadius8 = New System.Windows.Forms.TextBox()
        Me.lblAnimWheelRadius7 = New System.Windows.Forms.Label()
        Me.numAnimWheelRadius7 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimWheelRadius7Val = New System.Windows.Forms.Label()
        Me.txtAnimWheelRadius7 = New System.Windows.Forms.TextBox()
        Me.lblAnimWheelRadius6 = New System.Windows.Forms.Label()
        Me.numAnimWheelRadius6 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimWheelRadius6Val = New System.Windows.Forms.Label()
        Me.txtAnimWheelRadius6 = New System.Windows.Forms.TextBox()
        Me.lblAnimWheelRadius5 = New System.Windows.Forms.Label()
        Me.numAnimWheelRadius5 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimWheelRadius5Val = New System.Windows.Forms.Label()
        Me.txtAnimWheelRadius5 = New System.Windows.Forms.TextBox()
        Me.lblAnimWheelRadius4 = New System.Windows.Forms.Label()
        Me.numAnimWheelRadius4 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimWheelRadius4Val = New System.Windows.Forms.Label()
        Me.txtAnimWheelRadius4 = New System.Windows.Forms.TextBox()
        Me.txtAnimWheelRadius1 = New System.Windows.Forms.TextBox()
        Me.numAnimWheelRadius1 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimWheelRadius1Val = New System.Windows.Forms.Label()
        Me.lblAnimWheelRadius3 = New System.Windows.Forms.Label()
        Me.numAnimWheelRadius2 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimWheelRadius2Val = New System.Windows.Forms.Label()
        Me.lblAnimWheelRadius2 = New System.Windows.Forms.Label()
        Me.numAnimWheelRadius3 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimWheelRadius3Val = New System.Windows.Forms.Label()
        Me.lblAnimWheelRadius1 = New System.Windows.Forms.Label()
        Me.txtAnimWheelRadius2 = New System.Windows.Forms.TextBox()
        Me.txtAnimWheelRadius3 = New System.Windows.Forms.TextBox()
        Me.grpGearMaxComp = New System.Windows.Forms.GroupBox()
        Me.txtAnimGearMaxComp1 = New System.Windows.Forms.TextBox()
        Me.numAnimGearMaxComp1 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimGearMaxComp8 = New System.Windows.Forms.Label()
        Me.lblAnimGearMaxComp1Val = New System.Windows.Forms.Label()
        Me.txtAnimGearMaxComp8 = New System.Windows.Forms.TextBox()
        Me.numAnimGearMaxComp2 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimGearMaxComp8Val = New System.Windows.Forms.Label()
        Me.lblAnimGearMaxComp2Val = New System.Windows.Forms.Label()
        Me.numAnimGearMaxComp8 = New System.Windows.Forms.NumericUpDown()
        Me.numAnimGearMaxComp3 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimGearMaxComp7 = New System.Windows.Forms.Label()
        Me.lblAnimGearMaxComp3Val = New System.Windows.Forms.Label()
        Me.txtAnimGearMaxComp7 = New System.Windows.Forms.TextBox()
        Me.txtAnimGearMaxComp2 = New System.Windows.Forms.TextBox()
        Me.lblAnimGearMaxComp7Val = New System.Windows.Forms.Label()
        Me.txtAnimGearMaxComp3 = New System.Windows.Forms.TextBox()
        Me.numAnimGearMaxComp7 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimGearMaxComp1 = New System.Windows.Forms.Label()
        Me.lblAnimGearMaxComp6 = New System.Windows.Forms.Label()
        Me.lblAnimGearMaxComp2 = New System.Windows.Forms.Label()
        Me.txtAnimGearMaxComp6 = New System.Windows.Forms.TextBox()
        Me.lblAnimGearMaxComp3 = New System.Windows.Forms.Label()
        Me.lblAnimGearMaxComp6Val = New System.Windows.Forms.Label()
        Me.numAnimGearMaxComp4 = New System.Windows.Forms.NumericUpDown()
        Me.numAnimGearMaxComp6 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimGearMaxComp4Val = New System.Windows.Forms.Label()
        Me.lblAnimGearMaxComp5 = New System.Windows.Forms.Label()
        Me.txtAnimGearMaxComp4 = New System.Windows.Forms.TextBox()
        Me.txtAnimGearMaxComp5 = New System.Windows.Forms.TextBox()
        Me.lblAnimGearMaxComp4 = New System.Windows.Forms.Label()
        Me.lblAnimGearMaxComp5Val = New System.Windows.Forms.Label()
        Me.numAnimGearMaxComp5 = New System.Windows.Forms.NumericUpDown()
        Me.grpGearMaxExt = New System.Windows.Forms.GroupBox()
        Me.txtAnimGearMaxExt1 = New System.Windows.Forms.TextBox()
        Me.numAnimGearMaxExt1 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimGearMaxExt1Val = New System.Windows.Forms.Label()
        Me.numAnimGearMaxExt2 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimGearMaxExt2Val = New System.Windows.Forms.Label()
        Me.numAnimGearMaxExt3 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimGearMaxExt3Val = New System.Windows.Forms.Label()
        Me.txtAnimGearMaxExt2 = New System.Windows.Forms.TextBox()
        Me.txtAnimGearMaxExt3 = New System.Windows.Forms.TextBox()
        Me.lblAnimGearMaxExt1 = New System.Windows.Forms.Label()
        Me.lblAnimGearMaxExt2 = New System.Windows.Forms.Label()
        Me.lblAnimGearMaxExt3 = New System.Windows.Forms.Label()
        Me.numAnimGearMaxExt4 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimGearMaxExt4Val = New System.Windows.Forms.Label()
        Me.txtAnimGearMaxExt4 = New System.Windows.Forms.TextBox()
        Me.lblAnimGearMaxExt4 = New System.Windows.Forms.Label()
        Me.numAnimGearMaxExt5 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimGearMaxExt5Val = New System.Windows.Forms.Label()
        Me.txtAnimGearMaxExt5 = New System.Windows.Forms.TextBox()
        Me.lblAnimGearMaxExt5 = New System.Windows.Forms.Label()
        Me.numAnimGearMaxExt6 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimGearMaxExt8 = New System.Windows.Forms.Label()
        Me.lblAnimGearMaxExt6Val = New System.Windows.Forms.Label()
        Me.txtAnimGearMaxExt8 = New System.Windows.Forms.TextBox()
        Me.txtAnimGearMaxExt6 = New System.Windows.Forms.TextBox()
        Me.lblAnimGearMaxExt8Val = New System.Windows.Forms.Label()
        Me.lblAnimGearMaxExt6 = New System.Windows.Forms.Label()
        Me.numAnimGearMaxExt8 = New System.Windows.Forms.NumericUpDown()
        Me.numAnimGearMaxExt7 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimGearMaxExt7 = New System.Windows.Forms.Label()
        Me.lblAnimGearMaxExt7Val = New System.Windows.Forms.Label()
        Me.txtAnimGearMaxExt7 = New System.Windows.Forms.TextBox()
        Me.txtAnimGearInverted = New System.Windows.Forms.TextBox()
        Me.chbAnimGearInverted = New System.Windows.Forms.CheckBox()
        Me.grpGearLocation = New System.Windows.Forms.GroupBox()
        Me.lblGear8Location = New System.Windows.Forms.Label()
        Me.lblGear8RngVal = New System.Windows.Forms.Label()
        Me.lblGear8LocationZVal = New System.Windows.Forms.Label()
        Me.lblGear8LocationYVal = New System.Windows.Forms.Label()
        Me.lblGear8LocationXVal = New System.Windows.Forms.Label()
        Me.btnGear8LocChange = New System.Windows.Forms.Button()
        Me.txtGear8Location = New System.Windows.Forms.TextBox()
        Me.lblGear7Location = New System.Windows.Forms.Label()
        Me.lblGear7RngVal = New System.Windows.Forms.Label()
        Me.lblGear7LocationZVal = New System.Windows.Forms.Label()
        Me.lblGear7LocationYVal = New System.Windows.Forms.Label()
        Me.lblGear7LocationXVal = New System.Windows.Forms.Label()
        Me.btnGear7LocChange = New System.Windows.Forms.Button()
        Me.txtGear7Location = New System.Windows.Forms.TextBox()
        Me.lblGear6Location = New System.Windows.Forms.Label()
        Me.lblGear6RngVal = New System.Windows.Forms.Label()
        Me.lblGear6LocationZVal = New System.Windows.Forms.Label()
        Me.lblGear6LocationYVal = New System.Windows.Forms.Label()
        Me.lblGear6LocationXVal = New System.Windows.Forms.Label()
        Me.btnGear6LocChange = New System.Windows.Forms.Button()
        Me.txtGear6Location = New System.Windows.Forms.TextBox()
        Me.lblGear5Location = New System.Windows.Forms.Label()
        Me.lblGear5RngVal = New System.Windows.Forms.Label()
        Me.lblGear5LocationZVal = New System.Windows.Forms.Label()
        Me.lblGear5LocationYVal = New System.Windows.Forms.Label()
        Me.lblGear5LocationXVal = New System.Windows.Forms.Label()
        Me.btnGear5LocChange = New System.Windows.Forms.Button()
        Me.txtGear5Location = New System.Windows.Forms.TextBox()
        Me.lblGear4Location = New System.Windows.Forms.Label()
        Me.lblGear3Location = New System.Windows.Forms.Label()
        Me.lblGear2Location = New System.Windows.Forms.Label()
        Me.lblGear4RngVal = New System.Windows.Forms.Label()
        Me.lblGear3RngVal = New System.Windows.Forms.Label()
        Me.lblGear2RngVal = New System.Windows.Forms.Label()
        Me.lblGear1RngVal = New System.Windows.Forms.Label()
        Me.lblGear4LocationZVal = New System.Windows.Forms.Label()
        Me.lblGear4LocationYVal = New System.Windows.Forms.Label()
        Me.lblGear4LocationXVal = New System.Windows.Forms.Label()
        Me.lblGear3LocationZVal = New System.Windows.Forms.Label()
        Me.lblGear3LocationYVal = New System.Windows.Forms.Label()
        Me.lblGear3LocationXVal = New System.Windows.Forms.Label()
        Me.lblGear2LocationZVal = New System.Windows.Forms.Label()
        Me.lblGear2LocationYVal = New System.Windows.Forms.Label()
        Me.lblGear2LocationXVal = New System.Windows.Forms.Label()
        Me.lblGear1LocationZVal = New System.Windows.Forms.Label()
        Me.lblGear1LocationYVal = New System.Windows.Forms.Label()
        Me.btnGear4LocChange = New System.Windows.Forms.Button()
        Me.btnGear3LocChange = New System.Windows.Forms.Button()
        Me.txtGear4Location = New System.Windows.Forms.TextBox()
        Me.txtGear3Location = New System.Windows.Forms.TextBox()
        Me.btnGear2LocChange = New System.Windows.Forms.Button()
        Me.btnGear1LocChange = New System.Windows.Forms.Button()
        Me.txtGear2Location = New System.Windows.Forms.TextBox()
        Me.txtGear1Location = New System.Windows.Forms.TextBox()
        Me.lblGear1LocationXVal = New System.Windows.Forms.Label()
        Me.lblGear1Location = New System.Windows.Forms.Label()
        Me.txtSinkRate = New System.Windows.Forms.TextBox()
        Me.txtLgDrag = New System.Windows.Forms.TextBox()
        Me.txtNrGear = New System.Windows.Forms.TextBox()
        Me.lblSinkRateInfo = New System.Windows.Forms.Label()
        Me.lblSinkRateVal = New System.Windows.Forms.Label()
        Me.numSinkRate = New System.Windows.Forms.NumericUpDown()
        Me.lblSinkRate = New System.Windows.Forms.Label()
        Me.grpGearQuickControl = New System.Windows.Forms.GroupBox()
        Me.btnGearAllAft = New System.Windows.Forms.Button()
        Me.btnGearAllForward = New System.Windows.Forms.Button()
        Me.btnGearAllDown = New System.Windows.Forms.Button()
        Me.btnGearAllUp = New System.Windows.Forms.Button()
        Me.lblGearAllForAft = New System.Windows.Forms.Label()
        Me.lblGearAllUpDown = New System.Windows.Forms.Label()
        Me.lblLgDragVal = New System.Windows.Forms.Label()
        Me.trbGearDrag = New System.Windows.Forms.TrackBar()
        Me.lblLgDrag = New System.Windows.Forms.Label()
        Me.numNrGear = New System.Windows.Forms.NumericUpDown()
        Me.lblNrGear = New System.Windows.Forms.Label()
        Me.grpGearAfm = New System.Windows.Forms.GroupBox()
        Me.lblNWSRateDown = New System.Windows.Forms.Label()
        Me.lblNWSRateUp = New System.Windows.Forms.Label()
        Me.txtNWSRateDown = New System.Windows.Forms.TextBox()
        Me.txtNWSRateUp = New System.Windows.Forms.TextBox()
        Me.numNWSRateUp = New System.Windows.Forms.NumericUpDown()
        Me.lblNWSRateUpVal = New System.Windows.Forms.Label()
        Me.numNWSRateDown = New System.Windows.Forms.NumericUpDown()
        Me.lblNWSRateDownVal = New System.Windows.Forms.Label()
        Me.ttpGear = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpGearWow = New System.Windows.Forms.GroupBox()
        Me.lblNLGWOWPercentageInfo = New System.Windows.Forms.Label()
        Me.lblNLGWOWPercentage = New System.Windows.Forms.Label()
        Me.txtNLGWOWPercentage = New System.Windows.Forms.TextBox()
        Me.numNLGWOWPercentage = New System.Windows.Forms.NumericUpDown()
        Me.lblNLGWOWPercentageVal = New System.Windows.Forms.Label()
        Me.lblMLGWOWPercentageInfo = New System.Windows.Forms.Label()
        Me.lblMLGWOWPercentage = New System.Windows.Forms.Label()
        Me.txtMLGWOWPercentage = New System.Windows.Forms.TextBox()
        Me.numMLGWOWPercentage = New System.Windows.Forms.NumericUpDown()
        Me.lblMLGWOWPercentageVal = New System.Windows.Forms.Label()
        Me.grpCatapult = New System.Windows.Forms.GroupBox()
        Me.chbCarrierBased = New System.Windows.Forms.CheckBox()
        Me.lblCOMPRESSIONPerc = New System.Windows.Forms.Label()
        Me.lblCATAPULTDist = New System.Windows.Forms.Label()
        Me.txtCOMPRESSIONPerc = New System.Windows.Forms.TextBox()
        Me.txtCATAPULTDist = New System.Windows.Forms.TextBox()
        Me.numCATAPULTDist = New System.Windows.Forms.NumericUpDown()
        Me.lblCATAPULTDistVal = New System.Windows.Forms.Label()
        Me.numCOMPRESSIONPerc = New System.Windows.Forms.NumericUpDown()
        Me.lblCOMPRESSIONPercVal = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblGearLabels = New System.Windows.Forms.Label()
        Me.grpGearAnimation.SuspendLayout()
        Me.grpWheelRadius.SuspendLayout()
        CType(Me.numAnimWheelRadius8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimWheelRadius7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimWheelRadius6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimWheelRadius5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimWheelRadius4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimWheelRadius1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimWheelRadius2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimWheelRadius3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGearMaxComp.SuspendLayout()
        CType(Me.numAnimGearMaxComp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimGearMaxComp2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimGearMaxComp8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimGearMaxComp3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimGearMaxComp7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimGearMaxComp4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimGearMaxComp6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimGearMaxComp5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGearMaxExt.SuspendLayout()
        CType(Me.numAnimGearMaxExt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimGearMaxExt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimGearMaxExt3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimGearMaxExt4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimGearMaxExt5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimGearMaxExt6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimGearMaxExt8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimGearMaxExt7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGearLocation.SuspendLayout()
        CType(Me.numSinkRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGearQuickControl.SuspendLayout()
        CType(Me.trbGearDrag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNrGear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGearAfm.SuspendLayout()
        CType(Me.numNWSRateUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNWSRateDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGearWow.SuspendLayout()
        CType(Me.numNLGWOWPercentage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMLGWOWPercentage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCatapult.SuspendLayout()
        CType(Me.numCATAPULTDist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCOMPRESSIONPerc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpGearAnimation
        '
        Me.grpGearAnimation.Controls.Add(Me.grpWheelRadius)
        Me.grpGearAnimation.Controls.Add(Me.grpGearMaxComp)
        Me.grpGearAnimation.Controls.Add(Me.grpGearMaxExt)
        Me.grpGearAnimation.Controls.Add(Me.txtAnimGearInverted)
        Me.grpGearAnimation.Controls.Add(Me.chbAnimGearInverted)
        Me.grpGearAnimation.ForeColor = System.Drawing.Color.Black
        Me.grpGearAnimation.Location = New System.Drawing.Point(590, 3)
        Me.grpGearAnimation.Name = "grpGearAnimation"
        Me.grpGearAnimation.Size = New System.Drawing.Size(567, 546)
        Me.grpGearAnimation.TabIndex = 116
        Me.grpGearAnimation.TabStop = False
        Me.grpGearAnimation.Text = "Animation"
        '
        'grpWheelRadius
        '
        Me.grpWheelRadius.Controls.Add(Me.lblAnimWheelRadius8)
        Me.grpWheelRadius.Controls.Add(Me.numAnimWheelRadius8)
        Me.grpWheelRadius.Controls.Add(Me.lblAnimWheelRadius8Val)
        Me.grpWheelRadius.Controls.Add(Me.txtAnimWheelRadius8)
        Me.grpWheelRadius.Controls.Add(Me.lblAnimWheelRadius7)
        Me.grpWheelRadius.Controls.Add(Me.numAnimWheelRadius7)
        Me.grpWheelRadius.Controls.Add(Me.lblAnimWheelRadius7Val)
        Me.grpWheelRadius.Controls.Add(Me.txtAnimWheelRadius7)
        Me.grpWheelRadius.Controls.Add(Me.lblAnimWheelRadius6)
        Me.grpWheelRadius.Controls.Add(Me.numAnimWheelRadius6)
        Me.grpWheelRadius.Controls.Add(Me.lblAnimWheelRadius6Val)
        Me.grpWheelRadius.Controls.Add(Me.txtAnimWheelRadius6)
        Me.grpWheelRadius.Controls.Add(Me.lblAnimWheelRadius5)
        Me.grpWheelRadius.Controls.Add(Me.numAnimWheelRadius5)
        Me.grpWheelRadius.Controls.Add(Me.lblAnimWheelRadius5Val)
        Me.grpWheelRadius.Controls.Add(Me.txtAnimWheelRadius5)
        Me.grpWheelRadius.Controls.Add(Me.lblAnimWheelRadius4)
        Me.grpWheelRadius.Controls.Add(Me.numAnimWheelRadius4)
        Me.grpWheelRadius.Controls.Add(Me.lblAnimWheelRadius4Val)
        Me.grpWheelRadius.Controls.Add(Me.txtAnimWheelRadius4)
        Me.grpWheelRadius.Controls.Add(Me.txtAnimWheelRadius1)
        Me.grpWheelRadius.Controls.Add(Me.numAnimWheelRadius1)
        Me.grpWheelRadius.Controls.Add(Me.lblAnimWheelRadius1Val)
        Me.grpWheelRadius.Controls.Add(Me.lblAnimWheelRadius3)
        Me.grpWheelRadius.Controls.Add(Me.numAnimWheelRadius2)
        Me.grpWheelRadius.Controls.Add(Me.lblAnimWheelRadius2Val)
        Me.grpWheelRadius.Controls.Add(Me.lblAnimWheelRadius2)
        Me.grpWheelRadius.Controls.Add(Me.numAnimWheelRadius3)
        Me.grpWheelRadius.Controls.Add(Me.lblAnimWheelRadius3Val)
        Me.grpWheelRadius.Controls.Add(Me.lblAnimWheelRadius1)
        Me.grpWheelRadius.Controls.Add(Me.txtAnimWheelRadius2)
        Me.grpWheelRadius.Controls.Add(Me.txtAnimWheelRadius3)
        Me.grpWheelRadius.ForeColor = System.Drawing.Color.Black
        Me.grpWheelRadius.Location = New System.Drawing.Point(13, 22)
        Me.grpWheelRadius.Name = "grpWheelRadius"
        Me.grpWheelRadius.Size = New System.Drawing.Size(269, 231)
        Me.grpWheelRadius.TabIndex = 164
        Me.grpWheelRadius.TabStop = False
        Me.grpWheelRadius.Text = "Wheel Radius"
        '
        'lblAnimWheelRadius8
        '
        Me.lblAnimWheelRadius8.Location = New System.Drawing.Point(9, 203)
        Me.lblAnimWheelRadius8.Name = "lblAnimWheelRadius8"
        Me.lblAnimWheelRadius8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimWheelRadius8.Size = New System.Drawing.Size(82, 13)
        Me.lblAnimWheelRadius8.TabIndex = 139
        Me.lblAnimWheelRadius8.Text = "Wheel Radius 8"
        Me.lblAnimWheelRadius8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimWheelRadius8
        '
        Me.numAnimWheelRadius8.Location = New System.Drawing.Point(130, 201)
        Me.numAnimWheelRadius8.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimWheelRadius8.Name = "numAnimWheelRadius8"
        Me.numAnimWheelRadius8.Size = New System.Drawing.Size(18, 20)
        Me.numAnimWheelRadius8.TabIndex = 136
        '
        'lblAnimWheelRadius8Val
        '
        Me.lblAnimWheelRadius8Val.Location = New System.Drawing.Point(89, 204)
        Me.lblAnimWheelRadius8Val.Name = "lblAnimWheelRadius8Val"
        Me.lblAnimWheelRadius8Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimWheelRadius8Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimWheelRadius8Val.TabIndex = 137
        Me.lblAnimWheelRadius8Val.Text = "0.00"
        '
        'txtAnimWheelRadius8
        '
        Me.txtAnimWheelRadius8.Location = New System.Drawing.Point(154, 201)
        Me.txtAnimWheelRadius8.Name = "txtAnimWheelRadius8"
        Me.txtAnimWheelRadius8.Size = New System.Drawing.Size(106, 20)
        Me.txtAnimWheelRadius8.TabIndex = 138
        '
        'lblAnimWheelRadius7
        '
        Me.lblAnimWheelRadius7.Location = New System.Drawing.Point(9, 177)
        Me.lblAnimWheelRadius7.Name = "lblAnimWheelRadius7"
        Me.lblAnimWheelRadius7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimWheelRadius7.Size = New System.Drawing.Size(82, 13)
        Me.lblAnimWheelRadius7.TabIndex = 135
        Me.lblAnimWheelRadius7.Text = "Wheel Radius 7"
        Me.lblAnimWheelRadius7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimWheelRadius7
        '
        Me.numAnimWheelRadius7.Location = New System.Drawing.Point(130, 175)
        Me.numAnimWheelRadius7.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimWheelRadius7.Name = "numAnimWheelRadius7"
        Me.numAnimWheelRadius7.Size = New System.Drawing.Size(18, 20)
        Me.numAnimWheelRadius7.TabIndex = 132
        '
        'lblAnimWheelRadius7Val
        '
        Me.lblAnimWheelRadius7Val.Location = New System.Drawing.Point(89, 178)
        Me.lblAnimWheelRadius7Val.Name = "lblAnimWheelRadius7Val"
        Me.lblAnimWheelRadius7Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimWheelRadius7Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimWheelRadius7Val.TabIndex = 133
        Me.lblAnimWheelRadius7Val.Text = "0.00"
        '
        'txtAnimWheelRadius7
        '
        Me.txtAnimWheelRadius7.Location = New System.Drawing.Point(154, 175)
        Me.txtAnimWheelRadius7.Name = "txtAnimWheelRadius7"
        Me.txtAnimWheelRadius7.Size = New System.Drawing.Size(106, 20)
        Me.txtAnimWheelRadius7.TabIndex = 134
        '
        'lblAnimWheelRadius6
        '
        Me.lblAnimWheelRadius6.Location = New System.Drawing.Point(9, 151)
        Me.lblAnimWheelRadius6.Name = "lblAnimWheelRadius6"
        Me.lblAnimWheelRadius6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimWheelRadius6.Size = New System.Drawing.Size(82, 13)
        Me.lblAnimWheelRadius6.TabIndex = 131
        Me.lblAnimWheelRadius6.Text = "Wheel Radius 6"
        Me.lblAnimWheelRadius6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimWheelRadius6
        '
        Me.numAnimWheelRadius6.Location = New System.Drawing.Point(130, 149)
        Me.numAnimWheelRadius6.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimWheelRadius6.Name = "numAnimWheelRadius6"
        Me.numAnimWheelRadius6.Size = New System.Drawing.Size(18, 20)
        Me.numAnimWheelRadius6.TabIndex = 128
        '
        'lblAnimWheelRadius6Val
        '
        Me.lblAnimWheelRadius6Val.Location = New System.Drawing.Point(89, 152)
        Me.lblAnimWheelRadius6Val.Name = "lblAnimWheelRadius6Val"
        Me.lblAnimWheelRadius6Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimWheelRadius6Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimWheelRadius6Val.TabIndex = 129
        Me.lblAnimWheelRadius6Val.Text = "0.00"
        '
        'txtAnimWheelRadius6
        '
        Me.txtAnimWheelRadius6.Location = New System.Drawing.Point(154, 149)
        Me.txtAnimWheelRadius6.Name = "txtAnimWheelRadius6"
        Me.txtAnimWheelRadius6.Size = New System.Drawing.Size(106, 20)
        Me.txtAnimWheelRadius6.TabIndex = 130
        '
        'lblAnimWheelRadius5
        '
        Me.lblAnimWheelRadius5.Location = New System.Drawing.Point(9, 125)
        Me.lblAnimWheelRadius5.Name = "lblAnimWheelRadius5"
        Me.lblAnimWheelRadius5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimWheelRadius5.Size = New System.Drawing.Size(82, 13)
        Me.lblAnimWheelRadius5.TabIndex = 127
        Me.lblAnimWheelRadius5.Text = "Wheel Radius 5"
        Me.lblAnimWheelRadius5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimWheelRadius5
        '
        Me.numAnimWheelRadius5.Location = New System.Drawing.Point(130, 123)
        Me.numAnimWheelRadius5.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimWheelRadius5.Name = "numAnimWheelRadius5"
        Me.numAnimWheelRadius5.Size = New System.Drawing.Size(18, 20)
        Me.numAnimWheelRadius5.TabIndex = 124
        '
        'lblAnimWheelRadius5Val
        '
        Me.lblAnimWheelRadius5Val.Location = New System.Drawing.Point(89, 126)
        Me.lblAnimWheelRadius5Val.Name = "lblAnimWheelRadius5Val"
        Me.lblAnimWheelRadius5Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimWheelRadius5Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimWheelRadius5Val.TabIndex = 125
        Me.lblAnimWheelRadius5Val.Text = "0.00"
        '
        'txtAnimWheelRadius5
        '
        Me.txtAnimWheelRadius5.Location = New System.Drawing.Point(154, 123)
        Me.txtAnimWheelRadius5.Name = "txtAnimWheelRadius5"
        Me.txtAnimWheelRadius5.Size = New System.Drawing.Size(106, 20)
        Me.txtAnimWheelRadius5.TabIndex = 126
        '
        'lblAnimWheelRadius4
        '
        Me.lblAnimWheelRadius4.Location = New System.Drawing.Point(9, 99)
        Me.lblAnimWheelRadius4.Name = "lblAnimWheelRadius4"
        Me.lblAnimWheelRadius4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimWheelRadius4.Size = New System.Drawing.Size(82, 13)
        Me.lblAnimWheelRadius4.TabIndex = 123
        Me.lblAnimWheelRadius4.Text = "Wheel Radius 4"
        Me.lblAnimWheelRadius4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimWheelRadius4
        '
        Me.numAnimWheelRadius4.Location = New System.Drawing.Point(130, 97)
        Me.numAnimWheelRadius4.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimWheelRadius4.Name = "numAnimWheelRadius4"
        Me.numAnimWheelRadius4.Size = New System.Drawing.Size(18, 20)
        Me.numAnimWheelRadius4.TabIndex = 120
        '
        'lblAnimWheelRadius4Val
        '
        Me.lblAnimWheelRadius4Val.Location = New System.Drawing.Point(89, 100)
        Me.lblAnimWheelRadius4Val.Name = "lblAnimWheelRadius4Val"
        Me.lblAnimWheelRadius4Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimWheelRadius4Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimWheelRadius4Val.TabIndex = 121
        Me.lblAnimWheelRadius4Val.Text = "0.00"
        '
        'txtAnimWheelRadius4
        '
        Me.txtAnimWheelRadius4.Location = New System.Drawing.Point(154, 97)
        Me.txtAnimWheelRadius4.Name = "txtAnimWheelRadius4"
        Me.txtAnimWheelRadius4.Size = New System.Drawing.Size(106, 20)
        Me.txtAnimWheelRadius4.TabIndex = 122
        '
        'txtAnimWheelRadius1
        '
        Me.txtAnimWheelRadius1.Location = New System.Drawing.Point(154, 19)
        Me.txtAnimWheelRadius1.Name = "txtAnimWheelRadius1"
        Me.txtAnimWheelRadius1.Size = New System.Drawing.Size(106, 20)
        Me.txtAnimWheelRadius1.TabIndex = 103
        '
        'numAnimWheelRadius1
        '
        Me.numAnimWheelRadius1.Location = New System.Drawing.Point(130, 19)
        Me.numAnimWheelRadius1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimWheelRadius1.Name = "numAnimWheelRadius1"
        Me.numAnimWheelRadius1.Size = New System.Drawing.Size(18, 20)
        Me.numAnimWheelRadius1.TabIndex = 65
        '
        'lblAnimWheelRadius1Val
        '
        Me.lblAnimWheelRadius1Val.Location = New System.Drawing.Point(89, 22)
        Me.lblAnimWheelRadius1Val.Name = "lblAnimWheelRadius1Val"
        Me.lblAnimWheelRadius1Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimWheelRadius1Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimWheelRadius1Val.TabIndex = 66
        Me.lblAnimWheelRadius1Val.Text = "0.00"
        '
        'lblAnimWheelRadius3
        '
        Me.lblAnimWheelRadius3.Location = New System.Drawing.Point(9, 73)
        Me.lblAnimWheelRadius3.Name = "lblAnimWheelRadius3"
        Me.lblAnimWheelRadius3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimWheelRadius3.Size = New System.Drawing.Size(82, 13)
        Me.lblAnimWheelRadius3.TabIndex = 119
        Me.lblAnimWheelRadius3.Text = "Wheel Radius 3"
        Me.lblAnimWheelRadius3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimWheelRadius2
        '
        Me.numAnimWheelRadius2.Location = New System.Drawing.Point(130, 45)
        Me.numAnimWheelRadius2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimWheelRadius2.Name = "numAnimWheelRadius2"
        Me.numAnimWheelRadius2.Size = New System.Drawing.Size(18, 20)
        Me.numAnimWheelRadius2.TabIndex = 67
        '
        'lblAnimWheelRadius2Val
        '
        Me.lblAnimWheelRadius2Val.Location = New System.Drawing.Point(89, 48)
        Me.lblAnimWheelRadius2Val.Name = "lblAnimWheelRadius2Val"
        Me.lblAnimWheelRadius2Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimWheelRadius2Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimWheelRadius2Val.TabIndex = 68
        Me.lblAnimWheelRadius2Val.Text = "0.00"
        '
        'lblAnimWheelRadius2
        '
        Me.lblAnimWheelRadius2.Location = New System.Drawing.Point(9, 47)
        Me.lblAnimWheelRadius2.Name = "lblAnimWheelRadius2"
        Me.lblAnimWheelRadius2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimWheelRadius2.Size = New System.Drawing.Size(82, 13)
        Me.lblAnimWheelRadius2.TabIndex = 118
        Me.lblAnimWheelRadius2.Text = "Wheel Radius 2"
        Me.lblAnimWheelRadius2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimWheelRadius3
        '
        Me.numAnimWheelRadius3.Location = New System.Drawing.Point(130, 71)
        Me.numAnimWheelRadius3.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimWheelRadius3.Name = "numAnimWheelRadius3"
        Me.numAnimWheelRadius3.Size = New System.Drawing.Size(18, 20)
        Me.numAnimWheelRadius3.TabIndex = 69
        '
        'lblAnimWheelRadius3Val
        '
        Me.lblAnimWheelRadius3Val.Location = New System.Drawing.Point(89, 74)
        Me.lblAnimWheelRadius3Val.Name = "lblAnimWheelRadius3Val"
        Me.lblAnimWheelRadius3Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimWheelRadius3Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimWheelRadius3Val.TabIndex = 70
        Me.lblAnimWheelRadius3Val.Text = "0.00"
        '
        'lblAnimWheelRadius1
        '
        Me.lblAnimWheelRadius1.Location = New System.Drawing.Point(9, 22)
        Me.lblAnimWheelRadius1.Name = "lblAnimWheelRadius1"
        Me.lblAnimWheelRadius1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimWheelRadius1.Size = New System.Drawing.Size(82, 13)
        Me.lblAnimWheelRadius1.TabIndex = 117
        Me.lblAnimWheelRadius1.Text = "Wheel Radius 1"
        Me.lblAnimWheelRadius1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAnimWheelRadius2
        '
        Me.txtAnimWheelRadius2.Location = New System.Drawing.Point(154, 45)
        Me.txtAnimWheelRadius2.Name = "txtAnimWheelRadius2"
        Me.txtAnimWheelRadius2.Size = New System.Drawing.Size(106, 20)
        Me.txtAnimWheelRadius2.TabIndex = 104
        '
        'txtAnimWheelRadius3
        '
        Me.txtAnimWheelRadius3.Location = New System.Drawing.Point(154, 71)
        Me.txtAnimWheelRadius3.Name = "txtAnimWheelRadius3"
        Me.txtAnimWheelRadius3.Size = New System.Drawing.Size(106, 20)
        Me.txtAnimWheelRadius3.TabIndex = 105
        '
        'grpGearMaxComp
        '
        Me.grpGearMaxComp.Controls.Add(Me.txtAnimGearMaxComp1)
        Me.grpGearMaxComp.Controls.Add(Me.numAnimGearMaxComp1)
        Me.grpGearMaxComp.Controls.Add(Me.lblAnimGearMaxComp8)
        Me.grpGearMaxComp.Controls.Add(Me.lblAnimGearMaxComp1Val)
        Me.grpGearMaxComp.Controls.Add(Me.txtAnimGearMaxComp8)
        Me.grpGearMaxComp.Controls.Add(Me.numAnimGearMaxComp2)
        Me.grpGearMaxComp.Controls.Add(Me.lblAnimGearMaxComp8Val)
        Me.grpGearMaxComp.Controls.Add(Me.lblAnimGearMaxComp2Val)
        Me.grpGearMaxComp.Controls.Add(Me.numAnimGearMaxComp8)
        Me.grpGearMaxComp.Controls.Add(Me.numAnimGearMaxComp3)
        Me.grpGearMaxComp.Controls.Add(Me.lblAnimGearMaxComp7)
        Me.grpGearMaxComp.Controls.Add(Me.lblAnimGearMaxComp3Val)
        Me.grpGearMaxComp.Controls.Add(Me.txtAnimGearMaxComp7)
        Me.grpGearMaxComp.Controls.Add(Me.txtAnimGearMaxComp2)
        Me.grpGearMaxComp.Controls.Add(Me.lblAnimGearMaxComp7Val)
        Me.grpGearMaxComp.Controls.Add(Me.txtAnimGearMaxComp3)
        Me.grpGearMaxComp.Controls.Add(Me.numAnimGearMaxComp7)
        Me.grpGearMaxComp.Controls.Add(Me.lblAnimGearMaxComp1)
        Me.grpGearMaxComp.Controls.Add(Me.lblAnimGearMaxComp6)
        Me.grpGearMaxComp.Controls.Add(Me.lblAnimGearMaxComp2)
        Me.grpGearMaxComp.Controls.Add(Me.txtAnimGearMaxComp6)
        Me.grpGearMaxComp.Controls.Add(Me.lblAnimGearMaxComp3)
        Me.grpGearMaxComp.Controls.Add(Me.lblAnimGearMaxComp6Val)
        Me.grpGearMaxComp.Controls.Add(Me.numAnimGearMaxComp4)
        Me.grpGearMaxComp.Controls.Add(Me.numAnimGearMaxComp6)
        Me.grpGearMaxComp.Controls.Add(Me.lblAnimGearMaxComp4Val)
        Me.grpGearMaxComp.Controls.Add(Me.lblAnimGearMaxComp5)
        Me.grpGearMaxComp.Controls.Add(Me.txtAnimGearMaxComp4)
        Me.grpGearMaxComp.Controls.Add(Me.txtAnimGearMaxComp5)
        Me.grpGearMaxComp.Controls.Add(Me.lblAnimGearMaxComp4)
        Me.grpGearMaxComp.Controls.Add(Me.lblAnimGearMaxComp5Val)
        Me.grpGearMaxComp.Controls.Add(Me.numAnimGearMaxComp5)
        Me.grpGearMaxComp.ForeColor = System.Drawing.Color.Black
        Me.grpGearMaxComp.Location = New System.Drawing.Point(13, 259)
        Me.grpGearMaxComp.Name = "grpGearMaxComp"
        Me.grpGearMaxComp.Size = New System.Drawing.Size(269, 231)
        Me.grpGearMaxComp.TabIndex = 163
        Me.grpGearMaxComp.TabStop = False
        Me.grpGearMaxComp.Text = "Gear Max Compression"
        '
        'txtAnimGearMaxComp1
        '
        Me.txtAnimGearMaxComp1.Location = New System.Drawing.Point(140, 20)
        Me.txtAnimGearMaxComp1.Name = "txtAnimGearMaxComp1"
        Me.txtAnimGearMaxComp1.Size = New System.Drawing.Size(120, 20)
        Me.txtAnimGearMaxComp1.TabIndex = 97
        '
        'numAnimGearMaxComp1
        '
        Me.numAnimGearMaxComp1.Location = New System.Drawing.Point(116, 21)
        Me.numAnimGearMaxComp1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimGearMaxComp1.Name = "numAnimGearMaxComp1"
        Me.numAnimGearMaxComp1.Size = New System.Drawing.Size(18, 20)
        Me.numAnimGearMaxComp1.TabIndex = 71
        '
        'lblAnimGearMaxComp8
        '
        Me.lblAnimGearMaxComp8.Location = New System.Drawing.Point(10, 205)
        Me.lblAnimGearMaxComp8.Name = "lblAnimGearMaxComp8"
        Me.lblAnimGearMaxComp8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimGearMaxComp8.Size = New System.Drawing.Size(66, 13)
        Me.lblAnimGearMaxComp8.TabIndex = 161
        Me.lblAnimGearMaxComp8.Text = "Max Comp 8"
        '
        'lblAnimGearMaxComp1Val
        '
        Me.lblAnimGearMaxComp1Val.Location = New System.Drawing.Point(75, 24)
        Me.lblAnimGearMaxComp1Val.Name = "lblAnimGearMaxComp1Val"
        Me.lblAnimGearMaxComp1Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimGearMaxComp1Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimGearMaxComp1Val.TabIndex = 72
        Me.lblAnimGearMaxComp1Val.Text = "0.00"
        '
        'txtAnimGearMaxComp8
        '
        Me.txtAnimGearMaxComp8.Location = New System.Drawing.Point(140, 202)
        Me.txtAnimGearMaxComp8.Name = "txtAnimGearMaxComp8"
        Me.txtAnimGearMaxComp8.Size = New System.Drawing.Size(120, 20)
        Me.txtAnimGearMaxComp8.TabIndex = 160
        '
        'numAnimGearMaxComp2
        '
        Me.numAnimGearMaxComp2.Location = New System.Drawing.Point(116, 47)
        Me.numAnimGearMaxComp2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimGearMaxComp2.Name = "numAnimGearMaxComp2"
        Me.numAnimGearMaxComp2.Size = New System.Drawing.Size(18, 20)
        Me.numAnimGearMaxComp2.TabIndex = 73
        '
        'lblAnimGearMaxComp8Val
        '
        Me.lblAnimGearMaxComp8Val.Location = New System.Drawing.Point(75, 206)
        Me.lblAnimGearMaxComp8Val.Name = "lblAnimGearMaxComp8Val"
        Me.lblAnimGearMaxComp8Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimGearMaxComp8Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimGearMaxComp8Val.TabIndex = 159
        Me.lblAnimGearMaxComp8Val.Text = "0.00"
        '
        'lblAnimGearMaxComp2Val
        '
        Me.lblAnimGearMaxComp2Val.Location = New System.Drawing.Point(75, 50)
        Me.lblAnimGearMaxComp2Val.Name = "lblAnimGearMaxComp2Val"
        Me.lblAnimGearMaxComp2Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimGearMaxComp2Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimGearMaxComp2Val.TabIndex = 74
        Me.lblAnimGearMaxComp2Val.Text = "0.00"
        '
        'numAnimGearMaxComp8
        '
        Me.numAnimGearMaxComp8.Location = New System.Drawing.Point(116, 203)
        Me.numAnimGearMaxComp8.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimGearMaxComp8.Name = "numAnimGearMaxComp8"
        Me.numAnimGearMaxComp8.Size = New System.Drawing.Size(18, 20)
        Me.numAnimGearMaxComp8.TabIndex = 158
        '
        'numAnimGearMaxComp3
        '
        Me.numAnimGearMaxComp3.Location = New System.Drawing.Point(116, 73)
        Me.numAnimGearMaxComp3.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimGearMaxComp3.Name = "numAnimGearMaxComp3"
        Me.numAnimGearMaxComp3.Size = New System.Drawing.Size(18, 20)
        Me.numAnimGearMaxComp3.TabIndex = 75
        '
        'lblAnimGearMaxComp7
        '
        Me.lblAnimGearMaxComp7.Location = New System.Drawing.Point(10, 179)
        Me.lblAnimGearMaxComp7.Name = "lblAnimGearMaxComp7"
        Me.lblAnimGearMaxComp7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimGearMaxComp7.Size = New System.Drawing.Size(66, 13)
        Me.lblAnimGearMaxComp7.TabIndex = 157
        Me.lblAnimGearMaxComp7.Text = "Max Comp 7"
        '
        'lblAnimGearMaxComp3Val
        '
        Me.lblAnimGearMaxComp3Val.Location = New System.Drawing.Point(75, 76)
        Me.lblAnimGearMaxComp3Val.Name = "lblAnimGearMaxComp3Val"
        Me.lblAnimGearMaxComp3Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimGearMaxComp3Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimGearMaxComp3Val.TabIndex = 76
        Me.lblAnimGearMaxComp3Val.Text = "0.00"
        '
        'txtAnimGearMaxComp7
        '
        Me.txtAnimGearMaxComp7.Location = New System.Drawing.Point(140, 176)
        Me.txtAnimGearMaxComp7.Name = "txtAnimGearMaxComp7"
        Me.txtAnimGearMaxComp7.Size = New System.Drawing.Size(120, 20)
        Me.txtAnimGearMaxComp7.TabIndex = 156
        '
        'txtAnimGearMaxComp2
        '
        Me.txtAnimGearMaxComp2.Location = New System.Drawing.Point(140, 46)
        Me.txtAnimGearMaxComp2.Name = "txtAnimGearMaxComp2"
        Me.txtAnimGearMaxComp2.Size = New System.Drawing.Size(120, 20)
        Me.txtAnimGearMaxComp2.TabIndex = 98
        '
        'lblAnimGearMaxComp7Val
        '
        Me.lblAnimGearMaxComp7Val.Location = New System.Drawing.Point(75, 180)
        Me.lblAnimGearMaxComp7Val.Name = "lblAnimGearMaxComp7Val"
        Me.lblAnimGearMaxComp7Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimGearMaxComp7Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimGearMaxComp7Val.TabIndex = 155
        Me.lblAnimGearMaxComp7Val.Text = "0.00"
        '
        'txtAnimGearMaxComp3
        '
        Me.txtAnimGearMaxComp3.Location = New System.Drawing.Point(140, 72)
        Me.txtAnimGearMaxComp3.Name = "txtAnimGearMaxComp3"
        Me.txtAnimGearMaxComp3.Size = New System.Drawing.Size(120, 20)
        Me.txtAnimGearMaxComp3.TabIndex = 99
        '
        'numAnimGearMaxComp7
        '
        Me.numAnimGearMaxComp7.Location = New System.Drawing.Point(116, 177)
        Me.numAnimGearMaxComp7.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimGearMaxComp7.Name = "numAnimGearMaxComp7"
        Me.numAnimGearMaxComp7.Size = New System.Drawing.Size(18, 20)
        Me.numAnimGearMaxComp7.TabIndex = 154
        '
        'lblAnimGearMaxComp1
        '
        Me.lblAnimGearMaxComp1.Location = New System.Drawing.Point(10, 23)
        Me.lblAnimGearMaxComp1.Name = "lblAnimGearMaxComp1"
        Me.lblAnimGearMaxComp1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimGearMaxComp1.Size = New System.Drawing.Size(66, 13)
        Me.lblAnimGearMaxComp1.TabIndex = 118
        Me.lblAnimGearMaxComp1.Text = "Max Comp 1"
        '
        'lblAnimGearMaxComp6
        '
        Me.lblAnimGearMaxComp6.Location = New System.Drawing.Point(10, 153)
        Me.lblAnimGearMaxComp6.Name = "lblAnimGearMaxComp6"
        Me.lblAnimGearMaxComp6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimGearMaxComp6.Size = New System.Drawing.Size(66, 13)
        Me.lblAnimGearMaxComp6.TabIndex = 153
        Me.lblAnimGearMaxComp6.Text = "Max Comp 6"
        '
        'lblAnimGearMaxComp2
        '
        Me.lblAnimGearMaxComp2.Location = New System.Drawing.Point(10, 48)
        Me.lblAnimGearMaxComp2.Name = "lblAnimGearMaxComp2"
        Me.lblAnimGearMaxComp2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimGearMaxComp2.Size = New System.Drawing.Size(66, 13)
        Me.lblAnimGearMaxComp2.TabIndex = 119
        Me.lblAnimGearMaxComp2.Text = "Max Comp 2"
        '
        'txtAnimGearMaxComp6
        '
        Me.txtAnimGearMaxComp6.Location = New System.Drawing.Point(140, 150)
        Me.txtAnimGearMaxComp6.Name = "txtAnimGearMaxComp6"
        Me.txtAnimGearMaxComp6.Size = New System.Drawing.Size(120, 20)
        Me.txtAnimGearMaxComp6.TabIndex = 152
        '
        'lblAnimGearMaxComp3
        '
        Me.lblAnimGearMaxComp3.Location = New System.Drawing.Point(10, 75)
        Me.lblAnimGearMaxComp3.Name = "lblAnimGearMaxComp3"
        Me.lblAnimGearMaxComp3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimGearMaxComp3.Size = New System.Drawing.Size(66, 13)
        Me.lblAnimGearMaxComp3.TabIndex = 120
        Me.lblAnimGearMaxComp3.Text = "Max Comp 3"
        '
        'lblAnimGearMaxComp6Val
        '
        Me.lblAnimGearMaxComp6Val.Location = New System.Drawing.Point(75, 154)
        Me.lblAnimGearMaxComp6Val.Name = "lblAnimGearMaxComp6Val"
        Me.lblAnimGearMaxComp6Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimGearMaxComp6Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimGearMaxComp6Val.TabIndex = 151
        Me.lblAnimGearMaxComp6Val.Text = "0.00"
        '
        'numAnimGearMaxComp4
        '
        Me.numAnimGearMaxComp4.Location = New System.Drawing.Point(116, 99)
        Me.numAnimGearMaxComp4.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimGearMaxComp4.Name = "numAnimGearMaxComp4"
        Me.numAnimGearMaxComp4.Size = New System.Drawing.Size(18, 20)
        Me.numAnimGearMaxComp4.TabIndex = 142
        '
        'numAnimGearMaxComp6
        '
        Me.numAnimGearMaxComp6.Location = New System.Drawing.Point(116, 151)
        Me.numAnimGearMaxComp6.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimGearMaxComp6.Name = "numAnimGearMaxComp6"
        Me.numAnimGearMaxComp6.Size = New System.Drawing.Size(18, 20)
        Me.numAnimGearMaxComp6.TabIndex = 150
        '
        'lblAnimGearMaxComp4Val
        '
        Me.lblAnimGearMaxComp4Val.Location = New System.Drawing.Point(75, 102)
        Me.lblAnimGearMaxComp4Val.Name = "lblAnimGearMaxComp4Val"
        Me.lblAnimGearMaxComp4Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimGearMaxComp4Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimGearMaxComp4Val.TabIndex = 143
        Me.lblAnimGearMaxComp4Val.Text = "0.00"
        '
        'lblAnimGearMaxComp5
        '
        Me.lblAnimGearMaxComp5.Location = New System.Drawing.Point(10, 127)
        Me.lblAnimGearMaxComp5.Name = "lblAnimGearMaxComp5"
        Me.lblAnimGearMaxComp5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimGearMaxComp5.Size = New System.Drawing.Size(66, 13)
        Me.lblAnimGearMaxComp5.TabIndex = 149
        Me.lblAnimGearMaxComp5.Text = "Max Comp 5"
        '
        'txtAnimGearMaxComp4
        '
        Me.txtAnimGearMaxComp4.Location = New System.Drawing.Point(140, 98)
        Me.txtAnimGearMaxComp4.Name = "txtAnimGearMaxComp4"
        Me.txtAnimGearMaxComp4.Size = New System.Drawing.Size(120, 20)
        Me.txtAnimGearMaxComp4.TabIndex = 144
        '
        'txtAnimGearMaxComp5
        '
        Me.txtAnimGearMaxComp5.Location = New System.Drawing.Point(140, 124)
        Me.txtAnimGearMaxComp5.Name = "txtAnimGearMaxComp5"
        Me.txtAnimGearMaxComp5.Size = New System.Drawing.Size(120, 20)
        Me.txtAnimGearMaxComp5.TabIndex = 148
        '
        'lblAnimGearMaxComp4
        '
        Me.lblAnimGearMaxComp4.Location = New System.Drawing.Point(10, 101)
        Me.lblAnimGearMaxComp4.Name = "lblAnimGearMaxComp4"
        Me.lblAnimGearMaxComp4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimGearMaxComp4.Size = New System.Drawing.Size(66, 13)
        Me.lblAnimGearMaxComp4.TabIndex = 145
        Me.lblAnimGearMaxComp4.Text = "Max Comp 4"
        '
        'lblAnimGearMaxComp5Val
        '
        Me.lblAnimGearMaxComp5Val.Location = New System.Drawing.Point(75, 128)
        Me.lblAnimGearMaxComp5Val.Name = "lblAnimGearMaxComp5Val"
        Me.lblAnimGearMaxComp5Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimGearMaxComp5Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimGearMaxComp5Val.TabIndex = 147
        Me.lblAnimGearMaxComp5Val.Text = "0.00"
        '
        'numAnimGearMaxComp5
        '
        Me.numAnimGearMaxComp5.Location = New System.Drawing.Point(116, 125)
        Me.numAnimGearMaxComp5.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimGearMaxComp5.Name = "numAnimGearMaxComp5"
        Me.numAnimGearMaxComp5.Size = New System.Drawing.Size(18, 20)
        Me.numAnimGearMaxComp5.TabIndex = 146
        '
        'grpGearMaxExt
        '
        Me.grpGearMaxExt.Controls.Add(Me.txtAnimGearMaxExt1)
        Me.grpGearMaxExt.Controls.Add(Me.numAnimGearMaxExt1)
        Me.grpGearMaxExt.Controls.Add(Me.lblAnimGearMaxExt1Val)
        Me.grpGearMaxExt.Controls.Add(Me.numAnimGearMaxExt2)
        Me.grpGearMaxExt.Controls.Add(Me.lblAnimGearMaxExt2Val)
        Me.grpGearMaxExt.Controls.Add(Me.numAnimGearMaxExt3)
        Me.grpGearMaxExt.Controls.Add(Me.lblAnimGearMaxExt3Val)
        Me.grpGearMaxExt.Controls.Add(Me.txtAnimGearMaxExt2)
        Me.grpGearMaxExt.Controls.Add(Me.txtAnimGearMaxExt3)
        Me.grpGearMaxExt.Controls.Add(Me.lblAnimGearMaxExt1)
        Me.grpGearMaxExt.Controls.Add(Me.lblAnimGearMaxExt2)
        Me.grpGearMaxExt.Controls.Add(Me.lblAnimGearMaxExt3)
        Me.grpGearMaxExt.Controls.Add(Me.numAnimGearMaxExt4)
        Me.grpGearMaxExt.Controls.Add(Me.lblAnimGearMaxExt4Val)
        Me.grpGearMaxExt.Controls.Add(Me.txtAnimGearMaxExt4)
        Me.grpGearMaxExt.Controls.Add(Me.lblAnimGearMaxExt4)
        Me.grpGearMaxExt.Controls.Add(Me.numAnimGearMaxExt5)
        Me.grpGearMaxExt.Controls.Add(Me.lblAnimGearMaxExt5Val)
        Me.grpGearMaxExt.Controls.Add(Me.txtAnimGearMaxExt5)
        Me.grpGearMaxExt.Controls.Add(Me.lblAnimGearMaxExt5)
        Me.grpGearMaxExt.Controls.Add(Me.numAnimGearMaxExt6)
        Me.grpGearMaxExt.Controls.Add(Me.lblAnimGearMaxExt8)
        Me.grpGearMaxExt.Controls.Add(Me.lblAnimGearMaxExt6Val)
        Me.grpGearMaxExt.Controls.Add(Me.txtAnimGearMaxExt8)
        Me.grpGearMaxExt.Controls.Add(Me.txtAnimGearMaxExt6)
        Me.grpGearMaxExt.Controls.Add(Me.lblAnimGearMaxExt8Val)
        Me.grpGearMaxExt.Controls.Add(Me.lblAnimGearMaxExt6)
        Me.grpGearMaxExt.Controls.Add(Me.numAnimGearMaxExt8)
        Me.grpGearMaxExt.Controls.Add(Me.numAnimGearMaxExt7)
        Me.grpGearMaxExt.Controls.Add(Me.lblAnimGearMaxExt7)
        Me.grpGearMaxExt.Controls.Add(Me.lblAnimGearMaxExt7Val)
        Me.grpGearMaxExt.Controls.Add(Me.txtAnimGearMaxExt7)
        Me.grpGearMaxExt.ForeColor = System.Drawing.Color.Black
        Me.grpGearMaxExt.Location = New System.Drawing.Point(288, 259)
        Me.grpGearMaxExt.Name = "grpGearMaxExt"
        Me.grpGearMaxExt.Size = New System.Drawing.Size(269, 231)
        Me.grpGearMaxExt.TabIndex = 162
        Me.grpGearMaxExt.TabStop = False
        Me.grpGearMaxExt.Text = "Gear Max Extend"
        '
        'txtAnimGearMaxExt1
        '
        Me.txtAnimGearMaxExt1.Location = New System.Drawing.Point(140, 20)
        Me.txtAnimGearMaxExt1.Name = "txtAnimGearMaxExt1"
        Me.txtAnimGearMaxExt1.Size = New System.Drawing.Size(120, 20)
        Me.txtAnimGearMaxExt1.TabIndex = 100
        '
        'numAnimGearMaxExt1
        '
        Me.numAnimGearMaxExt1.Location = New System.Drawing.Point(116, 21)
        Me.numAnimGearMaxExt1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimGearMaxExt1.Name = "numAnimGearMaxExt1"
        Me.numAnimGearMaxExt1.Size = New System.Drawing.Size(18, 20)
        Me.numAnimGearMaxExt1.TabIndex = 77
        '
        'lblAnimGearMaxExt1Val
        '
        Me.lblAnimGearMaxExt1Val.Location = New System.Drawing.Point(75, 24)
        Me.lblAnimGearMaxExt1Val.Name = "lblAnimGearMaxExt1Val"
        Me.lblAnimGearMaxExt1Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimGearMaxExt1Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimGearMaxExt1Val.TabIndex = 78
        Me.lblAnimGearMaxExt1Val.Text = "0.00"
        '
        'numAnimGearMaxExt2
        '
        Me.numAnimGearMaxExt2.Location = New System.Drawing.Point(116, 47)
        Me.numAnimGearMaxExt2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimGearMaxExt2.Name = "numAnimGearMaxExt2"
        Me.numAnimGearMaxExt2.Size = New System.Drawing.Size(18, 20)
        Me.numAnimGearMaxExt2.TabIndex = 79
        '
        'lblAnimGearMaxExt2Val
        '
        Me.lblAnimGearMaxExt2Val.Location = New System.Drawing.Point(75, 50)
        Me.lblAnimGearMaxExt2Val.Name = "lblAnimGearMaxExt2Val"
        Me.lblAnimGearMaxExt2Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimGearMaxExt2Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimGearMaxExt2Val.TabIndex = 80
        Me.lblAnimGearMaxExt2Val.Text = "0.00"
        '
        'numAnimGearMaxExt3
        '
        Me.numAnimGearMaxExt3.Location = New System.Drawing.Point(116, 73)
        Me.numAnimGearMaxExt3.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimGearMaxExt3.Name = "numAnimGearMaxExt3"
        Me.numAnimGearMaxExt3.Size = New System.Drawing.Size(18, 20)
        Me.numAnimGearMaxExt3.TabIndex = 81
        '
        'lblAnimGearMaxExt3Val
        '
        Me.lblAnimGearMaxExt3Val.Location = New System.Drawing.Point(75, 76)
        Me.lblAnimGearMaxExt3Val.Name = "lblAnimGearMaxExt3Val"
        Me.lblAnimGearMaxExt3Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimGearMaxExt3Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimGearMaxExt3Val.TabIndex = 82
        Me.lblAnimGearMaxExt3Val.Text = "0.00"
        '
        'txtAnimGearMaxExt2
        '
        Me.txtAnimGearMaxExt2.Location = New System.Drawing.Point(140, 47)
        Me.txtAnimGearMaxExt2.Name = "txtAnimGearMaxExt2"
        Me.txtAnimGearMaxExt2.Size = New System.Drawing.Size(120, 20)
        Me.txtAnimGearMaxExt2.TabIndex = 101
        '
        'txtAnimGearMaxExt3
        '
        Me.txtAnimGearMaxExt3.Location = New System.Drawing.Point(140, 72)
        Me.txtAnimGearMaxExt3.Name = "txtAnimGearMaxExt3"
        Me.txtAnimGearMaxExt3.Size = New System.Drawing.Size(120, 20)
        Me.txtAnimGearMaxExt3.TabIndex = 102
        '
        'lblAnimGearMaxExt1
        '
        Me.lblAnimGearMaxExt1.Location = New System.Drawing.Point(10, 23)
        Me.lblAnimGearMaxExt1.Name = "lblAnimGearMaxExt1"
        Me.lblAnimGearMaxExt1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimGearMaxExt1.Size = New System.Drawing.Size(66, 13)
        Me.lblAnimGearMaxExt1.TabIndex = 119
        Me.lblAnimGearMaxExt1.Text = "Max Ext 1"
        Me.lblAnimGearMaxExt1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAnimGearMaxExt2
        '
        Me.lblAnimGearMaxExt2.Location = New System.Drawing.Point(10, 49)
        Me.lblAnimGearMaxExt2.Name = "lblAnimGearMaxExt2"
        Me.lblAnimGearMaxExt2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimGearMaxExt2.Size = New System.Drawing.Size(66, 13)
        Me.lblAnimGearMaxExt2.TabIndex = 120
        Me.lblAnimGearMaxExt2.Text = "Max Ext 2"
        Me.lblAnimGearMaxExt2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAnimGearMaxExt3
        '
        Me.lblAnimGearMaxExt3.Location = New System.Drawing.Point(10, 75)
        Me.lblAnimGearMaxExt3.Name = "lblAnimGearMaxExt3"
        Me.lblAnimGearMaxExt3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimGearMaxExt3.Size = New System.Drawing.Size(66, 13)
        Me.lblAnimGearMaxExt3.TabIndex = 121
        Me.lblAnimGearMaxExt3.Text = "Max Ext 3"
        Me.lblAnimGearMaxExt3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimGearMaxExt4
        '
        Me.numAnimGearMaxExt4.Location = New System.Drawing.Point(116, 99)
        Me.numAnimGearMaxExt4.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimGearMaxExt4.Name = "numAnimGearMaxExt4"
        Me.numAnimGearMaxExt4.Size = New System.Drawing.Size(18, 20)
        Me.numAnimGearMaxExt4.TabIndex = 122
        '
        'lblAnimGearMaxExt4Val
        '
        Me.lblAnimGearMaxExt4Val.Location = New System.Drawing.Point(75, 102)
        Me.lblAnimGearMaxExt4Val.Name = "lblAnimGearMaxExt4Val"
        Me.lblAnimGearMaxExt4Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimGearMaxExt4Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimGearMaxExt4Val.TabIndex = 123
        Me.lblAnimGearMaxExt4Val.Text = "0.00"
        '
        'txtAnimGearMaxExt4
        '
        Me.txtAnimGearMaxExt4.Location = New System.Drawing.Point(140, 98)
        Me.txtAnimGearMaxExt4.Name = "txtAnimGearMaxExt4"
        Me.txtAnimGearMaxExt4.Size = New System.Drawing.Size(120, 20)
        Me.txtAnimGearMaxExt4.TabIndex = 124
        '
        'lblAnimGearMaxExt4
        '
        Me.lblAnimGearMaxExt4.Location = New System.Drawing.Point(10, 101)
        Me.lblAnimGearMaxExt4.Name = "lblAnimGearMaxExt4"
        Me.lblAnimGearMaxExt4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimGearMaxExt4.Size = New System.Drawing.Size(66, 13)
        Me.lblAnimGearMaxExt4.TabIndex = 125
        Me.lblAnimGearMaxExt4.Text = "Max Ext 4"
        Me.lblAnimGearMaxExt4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimGearMaxExt5
        '
        Me.numAnimGearMaxExt5.Location = New System.Drawing.Point(116, 125)
        Me.numAnimGearMaxExt5.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimGearMaxExt5.Name = "numAnimGearMaxExt5"
        Me.numAnimGearMaxExt5.Size = New System.Drawing.Size(18, 20)
        Me.numAnimGearMaxExt5.TabIndex = 126
        '
        'lblAnimGearMaxExt5Val
        '
        Me.lblAnimGearMaxExt5Val.Location = New System.Drawing.Point(75, 128)
        Me.lblAnimGearMaxExt5Val.Name = "lblAnimGearMaxExt5Val"
        Me.lblAnimGearMaxExt5Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimGearMaxExt5Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimGearMaxExt5Val.TabIndex = 127
        Me.lblAnimGearMaxExt5Val.Text = "0.00"
        '
        'txtAnimGearMaxExt5
        '
        Me.txtAnimGearMaxExt5.Location = New System.Drawing.Point(140, 124)
        Me.txtAnimGearMaxExt5.Name = "txtAnimGearMaxExt5"
        Me.txtAnimGearMaxExt5.Size = New System.Drawing.Size(120, 20)
        Me.txtAnimGearMaxExt5.TabIndex = 128
        '
        'lblAnimGearMaxExt5
        '
        Me.lblAnimGearMaxExt5.Location = New System.Drawing.Point(10, 127)
        Me.lblAnimGearMaxExt5.Name = "lblAnimGearMaxExt5"
        Me.lblAnimGearMaxExt5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimGearMaxExt5.Size = New System.Drawing.Size(66, 13)
        Me.lblAnimGearMaxExt5.TabIndex = 129
        Me.lblAnimGearMaxExt5.Text = "Max Ext 5"
        Me.lblAnimGearMaxExt5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimGearMaxExt6
        '
        Me.numAnimGearMaxExt6.Location = New System.Drawing.Point(116, 151)
        Me.numAnimGearMaxExt6.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimGearMaxExt6.Name = "numAnimGearMaxExt6"
        Me.numAnimGearMaxExt6.Size = New System.Drawing.Size(18, 20)
        Me.numAnimGearMaxExt6.TabIndex = 130
        '
        'lblAnimGearMaxExt8
        '
        Me.lblAnimGearMaxExt8.Location = New System.Drawing.Point(10, 205)
        Me.lblAnimGearMaxExt8.Name = "lblAnimGearMaxExt8"
        Me.lblAnimGearMaxExt8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimGearMaxExt8.Size = New System.Drawing.Size(66, 13)
        Me.lblAnimGearMaxExt8.TabIndex = 141
        Me.lblAnimGearMaxExt8.Text = "Max Ext 8"
        Me.lblAnimGearMaxExt8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAnimGearMaxExt6Val
        '
        Me.lblAnimGearMaxExt6Val.Location = New System.Drawing.Point(75, 154)
        Me.lblAnimGearMaxExt6Val.Name = "lblAnimGearMaxExt6Val"
        Me.lblAnimGearMaxExt6Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimGearMaxExt6Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimGearMaxExt6Val.TabIndex = 131
        Me.lblAnimGearMaxExt6Val.Text = "0.00"
        '
        'txtAnimGearMaxExt8
        '
        Me.txtAnimGearMaxExt8.Location = New System.Drawing.Point(140, 202)
        Me.txtAnimGearMaxExt8.Name = "txtAnimGearMaxExt8"
        Me.txtAnimGearMaxExt8.Size = New System.Drawing.Size(120, 20)
        Me.txtAnimGearMaxExt8.TabIndex = 140
        '
        'txtAnimGearMaxExt6
        '
        Me.txtAnimGearMaxExt6.Location = New System.Drawing.Point(140, 150)
        Me.txtAnimGearMaxExt6.Name = "txtAnimGearMaxExt6"
        Me.txtAnimGearMaxExt6.Size = New System.Drawing.Size(120, 20)
        Me.txtAnimGearMaxExt6.TabIndex = 132
        '
        'lblAnimGearMaxExt8Val
        '
        Me.lblAnimGearMaxExt8Val.Location = New System.Drawing.Point(75, 206)
        Me.lblAnimGearMaxExt8Val.Name = "lblAnimGearMaxExt8Val"
        Me.lblAnimGearMaxExt8Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimGearMaxExt8Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimGearMaxExt8Val.TabIndex = 139
        Me.lblAnimGearMaxExt8Val.Text = "0.00"
        '
        'lblAnimGearMaxExt6
        '
        Me.lblAnimGearMaxExt6.Location = New System.Drawing.Point(10, 153)
        Me.lblAnimGearMaxExt6.Name = "lblAnimGearMaxExt6"
        Me.lblAnimGearMaxExt6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimGearMaxExt6.Size = New System.Drawing.Size(66, 13)
        Me.lblAnimGearMaxExt6.TabIndex = 133
        Me.lblAnimGearMaxExt6.Text = "Max Ext 6"
        Me.lblAnimGearMaxExt6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimGearMaxExt8
        '
        Me.numAnimGearMaxExt8.Location = New System.Drawing.Point(116, 203)
        Me.numAnimGearMaxExt8.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimGearMaxExt8.Name = "numAnimGearMaxExt8"
        Me.numAnimGearMaxExt8.Size = New System.Drawing.Size(18, 20)
        Me.numAnimGearMaxExt8.TabIndex = 138
        '
        'numAnimGearMaxExt7
        '
        Me.numAnimGearMaxExt7.Location = New System.Drawing.Point(116, 177)
        Me.numAnimGearMaxExt7.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimGearMaxExt7.Name = "numAnimGearMaxExt7"
        Me.numAnimGearMaxExt7.Size = New System.Drawing.Size(18, 20)
        Me.numAnimGearMaxExt7.TabIndex = 134
        '
        'lblAnimGearMaxExt7
        '
        Me.lblAnimGearMaxExt7.Location = New System.Drawing.Point(10, 179)
        Me.lblAnimGearMaxExt7.Name = "lblAnimGearMaxExt7"
        Me.lblAnimGearMaxExt7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimGearMaxExt7.Size = New System.Drawing.Size(66, 13)
        Me.lblAnimGearMaxExt7.TabIndex = 137
        Me.lblAnimGearMaxExt7.Text = "Max Ext 7"
        Me.lblAnimGearMaxExt7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAnimGearMaxExt7Val
        '
        Me.lblAnimGearMaxExt7Val.Location = New System.Drawing.Point(75, 180)
        Me.lblAnimGearMaxExt7Val.Name = "lblAnimGearMaxExt7Val"
        Me.lblAnimGearMaxExt7Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimGearMaxExt7Val.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimGearMaxExt7Val.TabIndex = 135
        Me.lblAnimGearMaxExt7Val.Text = "0.00"
        '
        'txtAnimGearMaxExt7
        '
        Me.txtAnimGearMaxExt7.Location = New System.Drawing.Point(140, 176)
        Me.txtAnimGearMaxExt7.Name = "txtAnimGearMaxExt7"
        Me.txtAnimGearMaxExt7.Size = New System.Drawing.Size(120, 20)
        Me.txtAnimGearMaxExt7.TabIndex = 136
        '
        'txtAnimGearInverted
        '
        Me.txtAnimGearInverted.Location = New System.Drawing.Point(153, 510)
        Me.txtAnimGearInverted.Name = "txtAnimGearInverted"
        Me.txtAnimGearInverted.Size = New System.Drawing.Size(120, 20)
        Me.txtAnimGearInverted.TabIndex = 109
        '
        'chbAnimGearInverted
        '
        Me.chbAnimGearInverted.AutoSize = True
        Me.chbAnimGearInverted.Location = New System.Drawing.Point(32, 512)
        Me.chbAnimGearInverted.Name = "chbAnimGearInverted"
        Me.chbAnimGearInverted.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAnimGearInverted.Size = New System.Drawing.Size(91, 17)
        Me.chbAnimGearInverted.TabIndex = 106
        Me.chbAnimGearInverted.Text = "Gear Inverted"
        Me.chbAnimGearInverted.UseVisualStyleBackColor = True
        '
        'grpGearLocation
        '
        Me.grpGearLocation.Controls.Add(Me.lblGearLabels)
        Me.grpGearLocation.Controls.Add(Me.lblGear8Location)
        Me.grpGearLocation.Controls.Add(Me.lblGear8RngVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear8LocationZVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear8LocationYVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear8LocationXVal)
        Me.grpGearLocation.Controls.Add(Me.btnGear8LocChange)
        Me.grpGearLocation.Controls.Add(Me.txtGear8Location)
        Me.grpGearLocation.Controls.Add(Me.lblGear7Location)
        Me.grpGearLocation.Controls.Add(Me.lblGear7RngVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear7LocationZVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear7LocationYVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear7LocationXVal)
        Me.grpGearLocation.Controls.Add(Me.btnGear7LocChange)
        Me.grpGearLocation.Controls.Add(Me.txtGear7Location)
        Me.grpGearLocation.Controls.Add(Me.lblGear6Location)
        Me.grpGearLocation.Controls.Add(Me.lblGear6RngVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear6LocationZVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear6LocationYVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear6LocationXVal)
        Me.grpGearLocation.Controls.Add(Me.btnGear6LocChange)
        Me.grpGearLocation.Controls.Add(Me.txtGear6Location)
        Me.grpGearLocation.Controls.Add(Me.lblGear5Location)
        Me.grpGearLocation.Controls.Add(Me.lblGear5RngVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear5LocationZVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear5LocationYVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear5LocationXVal)
        Me.grpGearLocation.Controls.Add(Me.btnGear5LocChange)
        Me.grpGearLocation.Controls.Add(Me.txtGear5Location)
        Me.grpGearLocation.Controls.Add(Me.lblGear4Location)
        Me.grpGearLocation.Controls.Add(Me.lblGear3Location)
        Me.grpGearLocation.Controls.Add(Me.lblGear2Location)
        Me.grpGearLocation.Controls.Add(Me.lblGear4RngVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear3RngVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear2RngVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear1RngVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear4LocationZVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear4LocationYVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear4LocationXVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear3LocationZVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear3LocationYVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear3LocationXVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear2LocationZVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear2LocationYVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear2LocationXVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear1LocationZVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear1LocationYVal)
        Me.grpGearLocation.Controls.Add(Me.btnGear4LocChange)
        Me.grpGearLocation.Controls.Add(Me.btnGear3LocChange)
        Me.grpGearLocation.Controls.Add(Me.txtGear4Location)
        Me.grpGearLocation.Controls.Add(Me.txtGear3Location)
        Me.grpGearLocation.Controls.Add(Me.btnGear2LocChange)
        Me.grpGearLocation.Controls.Add(Me.btnGear1LocChange)
        Me.grpGearLocation.Controls.Add(Me.txtGear2Location)
        Me.grpGearLocation.Controls.Add(Me.txtGear1Location)
        Me.grpGearLocation.Controls.Add(Me.lblGear1LocationXVal)
        Me.grpGearLocation.Controls.Add(Me.lblGear1Location)
        Me.grpGearLocation.Controls.Add(Me.txtSinkRate)
        Me.grpGearLocation.Controls.Add(Me.txtLgDrag)
        Me.grpGearLocation.Controls.Add(Me.txtNrGear)
        Me.grpGearLocation.Controls.Add(Me.lblSinkRateInfo)
        Me.grpGearLocation.Controls.Add(Me.lblSinkRateVal)
        Me.grpGearLocation.Controls.Add(Me.numSinkRate)
        Me.grpGearLocation.Controls.Add(Me.lblSinkRate)
        Me.grpGearLocation.Controls.Add(Me.grpGearQuickControl)
        Me.grpGearLocation.Controls.Add(Me.lblLgDragVal)
        Me.grpGearLocation.Controls.Add(Me.trbGearDrag)
        Me.grpGearLocation.Controls.Add(Me.lblLgDrag)
        Me.grpGearLocation.Controls.Add(Me.numNrGear)
        Me.grpGearLocation.Controls.Add(Me.lblNrGear)
        Me.grpGearLocation.ForeColor = System.Drawing.Color.Black
        Me.grpGearLocation.Location = New System.Drawing.Point(3, 3)
        Me.grpGearLocation.Name = "grpGearLocation"
        Me.grpGearLocation.Size = New System.Drawing.Size(581, 340)
        Me.grpGearLocation.TabIndex = 109
        Me.grpGearLocation.TabStop = False
        Me.grpGearLocation.Text = "Location"
        '
        'lblGear8Location
        '
        Me.lblGear8Location.Enabled = False
        Me.lblGear8Location.Location = New System.Drawing.Point(7, 247)
        Me.lblGear8Location.Name = "lblGear8Location"
        Me.lblGear8Location.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear8Location.Size = New System.Drawing.Size(50, 14)
        Me.lblGear8Location.TabIndex = 204
        Me.lblGear8Location.Text = "Gear 8"
        Me.lblGear8Location.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGear8RngVal
        '
        Me.lblGear8RngVal.Enabled = False
        Me.lblGear8RngVal.Location = New System.Drawing.Point(193, 247)
        Me.lblGear8RngVal.Name = "lblGear8RngVal"
        Me.lblGear8RngVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear8RngVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear8RngVal.TabIndex = 203
        Me.lblGear8RngVal.Text = "-000.00"
        '
        'lblGear8LocationZVal
        '
        Me.lblGear8LocationZVal.Enabled = False
        Me.lblGear8LocationZVal.Location = New System.Drawing.Point(143, 247)
        Me.lblGear8LocationZVal.Name = "lblGear8LocationZVal"
        Me.lblGear8LocationZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear8LocationZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear8LocationZVal.TabIndex = 202
        Me.lblGear8LocationZVal.Text = "-000.00"
        '
        'lblGear8LocationYVal
        '
        Me.lblGear8LocationYVal.Enabled = False
        Me.lblGear8LocationYVal.Location = New System.Drawing.Point(100, 247)
        Me.lblGear8LocationYVal.Name = "lblGear8LocationYVal"
        Me.lblGear8LocationYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear8LocationYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear8LocationYVal.TabIndex = 201
        Me.lblGear8LocationYVal.Text = "-000.00"
        '
        'lblGear8LocationXVal
        '
        Me.lblGear8LocationXVal.Enabled = False
        Me.lblGear8LocationXVal.Location = New System.Drawing.Point(57, 247)
        Me.lblGear8LocationXVal.Name = "lblGear8LocationXVal"
        Me.lblGear8LocationXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear8LocationXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear8LocationXVal.TabIndex = 200
        Me.lblGear8LocationXVal.Text = "-000.00"
        '
        'btnGear8LocChange
        '
        Me.btnGear8LocChange.Enabled = False
        Me.btnGear8LocChange.Location = New System.Drawing.Point(250, 244)
        Me.btnGear8LocChange.Name = "btnGear8LocChange"
        Me.btnGear8LocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnGear8LocChange.TabIndex = 199
        Me.btnGear8LocChange.Text = "Change"
        Me.btnGear8LocChange.UseVisualStyleBackColor = True
        '
        'txtGear8Location
        '
        Me.txtGear8Location.Enabled = False
        Me.txtGear8Location.Location = New System.Drawing.Point(285, 244)
        Me.txtGear8Location.Name = "txtGear8Location"
        Me.txtGear8Location.Size = New System.Drawing.Size(150, 20)
        Me.txtGear8Location.TabIndex = 198
        '
        'lblGear7Location
        '
        Me.lblGear7Location.Enabled = False
        Me.lblGear7Location.Location = New System.Drawing.Point(7, 221)
        Me.lblGear7Location.Name = "lblGear7Location"
        Me.lblGear7Location.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear7Location.Size = New System.Drawing.Size(50, 14)
        Me.lblGear7Location.TabIndex = 197
        Me.lblGear7Location.Text = "Gear 7"
        Me.lblGear7Location.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGear7RngVal
        '
        Me.lblGear7RngVal.Enabled = False
        Me.lblGear7RngVal.Location = New System.Drawing.Point(193, 221)
        Me.lblGear7RngVal.Name = "lblGear7RngVal"
        Me.lblGear7RngVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear7RngVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear7RngVal.TabIndex = 196
        Me.lblGear7RngVal.Text = "-000.00"
        '
        'lblGear7LocationZVal
        '
        Me.lblGear7LocationZVal.Enabled = False
        Me.lblGear7LocationZVal.Location = New System.Drawing.Point(143, 221)
        Me.lblGear7LocationZVal.Name = "lblGear7LocationZVal"
        Me.lblGear7LocationZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear7LocationZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear7LocationZVal.TabIndex = 195
        Me.lblGear7LocationZVal.Text = "-000.00"
        '
        'lblGear7LocationYVal
        '
        Me.lblGear7LocationYVal.Enabled = False
        Me.lblGear7LocationYVal.Location = New System.Drawing.Point(100, 221)
        Me.lblGear7LocationYVal.Name = "lblGear7LocationYVal"
        Me.lblGear7LocationYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear7LocationYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear7LocationYVal.TabIndex = 194
        Me.lblGear7LocationYVal.Text = "-000.00"
        '
        'lblGear7LocationXVal
        '
        Me.lblGear7LocationXVal.Enabled = False
        Me.lblGear7LocationXVal.Location = New System.Drawing.Point(57, 221)
        Me.lblGear7LocationXVal.Name = "lblGear7LocationXVal"
        Me.lblGear7LocationXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear7LocationXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear7LocationXVal.TabIndex = 193
        Me.lblGear7LocationXVal.Text = "-000.00"
        '
        'btnGear7LocChange
        '
        Me.btnGear7LocChange.Enabled = False
        Me.btnGear7LocChange.Location = New System.Drawing.Point(250, 218)
        Me.btnGear7LocChange.Name = "btnGear7LocChange"
        Me.btnGear7LocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnGear7LocChange.TabIndex = 192
        Me.btnGear7LocChange.Text = "Change"
        Me.btnGear7LocChange.UseVisualStyleBackColor = True
        '
        'txtGear7Location
        '
        Me.txtGear7Location.Enabled = False
        Me.txtGear7Location.Location = New System.Drawing.Point(285, 218)
        Me.txtGear7Location.Name = "txtGear7Location"
        Me.txtGear7Location.Size = New System.Drawing.Size(150, 20)
        Me.txtGear7Location.TabIndex = 191
        '
        'lblGear6Location
        '
        Me.lblGear6Location.Enabled = False
        Me.lblGear6Location.Location = New System.Drawing.Point(7, 195)
        Me.lblGear6Location.Name = "lblGear6Location"
        Me.lblGear6Location.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear6Location.Size = New System.Drawing.Size(50, 14)
        Me.lblGear6Location.TabIndex = 190
        Me.lblGear6Location.Text = "Gear 6"
        Me.lblGear6Location.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGear6RngVal
        '
        Me.lblGear6RngVal.Enabled = False
        Me.lblGear6RngVal.Location = New System.Drawing.Point(193, 195)
        Me.lblGear6RngVal.Name = "lblGear6RngVal"
        Me.lblGear6RngVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear6RngVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear6RngVal.TabIndex = 189
        Me.lblGear6RngVal.Text = "-000.00"
        '
        'lblGear6LocationZVal
        '
        Me.lblGear6LocationZVal.Enabled = False
        Me.lblGear6LocationZVal.Location = New System.Drawing.Point(143, 195)
        Me.lblGear6LocationZVal.Name = "lblGear6LocationZVal"
        Me.lblGear6LocationZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear6LocationZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear6LocationZVal.TabIndex = 188
        Me.lblGear6LocationZVal.Text = "-000.00"
        '
        'lblGear6LocationYVal
        '
        Me.lblGear6LocationYVal.Enabled = False
        Me.lblGear6LocationYVal.Location = New System.Drawing.Point(100, 195)
        Me.lblGear6LocationYVal.Name = "lblGear6LocationYVal"
        Me.lblGear6LocationYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear6LocationYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear6LocationYVal.TabIndex = 187
        Me.lblGear6LocationYVal.Text = "-000.00"
        '
        'lblGear6LocationXVal
        '
        Me.lblGear6LocationXVal.Enabled = False
        Me.lblGear6LocationXVal.Location = New System.Drawing.Point(57, 195)
        Me.lblGear6LocationXVal.Name = "lblGear6LocationXVal"
        Me.lblGear6LocationXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear6LocationXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear6LocationXVal.TabIndex = 186
        Me.lblGear6LocationXVal.Text = "-000.00"
        '
        'btnGear6LocChange
        '
        Me.btnGear6LocChange.Enabled = False
        Me.btnGear6LocChange.Location = New System.Drawing.Point(250, 192)
        Me.btnGear6LocChange.Name = "btnGear6LocChange"
        Me.btnGear6LocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnGear6LocChange.TabIndex = 185
        Me.btnGear6LocChange.Text = "Change"
        Me.btnGear6LocChange.UseVisualStyleBackColor = True
        '
        'txtGear6Location
        '
        Me.txtGear6Location.Enabled = False
        Me.txtGear6Location.Location = New System.Drawing.Point(285, 192)
        Me.txtGear6Location.Name = "txtGear6Location"
        Me.txtGear6Location.Size = New System.Drawing.Size(150, 20)
        Me.txtGear6Location.TabIndex = 184
        '
        'lblGear5Location
        '
        Me.lblGear5Location.Enabled = False
        Me.lblGear5Location.Location = New System.Drawing.Point(7, 169)
        Me.lblGear5Location.Name = "lblGear5Location"
        Me.lblGear5Location.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear5Location.Size = New System.Drawing.Size(50, 14)
        Me.lblGear5Location.TabIndex = 183
        Me.lblGear5Location.Text = "Gear 5"
        Me.lblGear5Location.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGear5RngVal
        '
        Me.lblGear5RngVal.Enabled = False
        Me.lblGear5RngVal.Location = New System.Drawing.Point(193, 169)
        Me.lblGear5RngVal.Name = "lblGear5RngVal"
        Me.lblGear5RngVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear5RngVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear5RngVal.TabIndex = 182
        Me.lblGear5RngVal.Text = "-000.00"
        '
        'lblGear5LocationZVal
        '
        Me.lblGear5LocationZVal.Enabled = False
        Me.lblGear5LocationZVal.Location = New System.Drawing.Point(143, 169)
        Me.lblGear5LocationZVal.Name = "lblGear5LocationZVal"
        Me.lblGear5LocationZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear5LocationZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear5LocationZVal.TabIndex = 181
        Me.lblGear5LocationZVal.Text = "-000.00"
        '
        'lblGear5LocationYVal
        '
        Me.lblGear5LocationYVal.Enabled = False
        Me.lblGear5LocationYVal.Location = New System.Drawing.Point(100, 169)
        Me.lblGear5LocationYVal.Name = "lblGear5LocationYVal"
        Me.lblGear5LocationYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear5LocationYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear5LocationYVal.TabIndex = 180
        Me.lblGear5LocationYVal.Text = "-000.00"
        '
        'lblGear5LocationXVal
        '
        Me.lblGear5LocationXVal.Enabled = False
        Me.lblGear5LocationXVal.Location = New System.Drawing.Point(57, 169)
        Me.lblGear5LocationXVal.Name = "lblGear5LocationXVal"
        Me.lblGear5LocationXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear5LocationXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear5LocationXVal.TabIndex = 179
        Me.lblGear5LocationXVal.Text = "-000.00"
        '
        'btnGear5LocChange
        '
        Me.btnGear5LocChange.Enabled = False
        Me.btnGear5LocChange.Location = New System.Drawing.Point(250, 166)
        Me.btnGear5LocChange.Name = "btnGear5LocChange"
        Me.btnGear5LocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnGear5LocChange.TabIndex = 178
        Me.btnGear5LocChange.Text = "Change"
        Me.btnGear5LocChange.UseVisualStyleBackColor = True
        '
        'txtGear5Location
        '
        Me.txtGear5Location.Enabled = False
        Me.txtGear5Location.Location = New System.Drawing.Point(285, 166)
        Me.txtGear5Location.Name = "txtGear5Location"
        Me.txtGear5Location.Size = New System.Drawing.Size(150, 20)
        Me.txtGear5Location.TabIndex = 177
        '
        'lblGear4Location
        '
        Me.lblGear4Location.Enabled = False
        Me.lblGear4Location.Location = New System.Drawing.Point(7, 143)
        Me.lblGear4Location.Name = "lblGear4Location"
        Me.lblGear4Location.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear4Location.Size = New System.Drawing.Size(50, 14)
        Me.lblGear4Location.TabIndex = 176
        Me.lblGear4Location.Text = "Gear 4"
        Me.lblGear4Location.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGear3Location
        '
        Me.lblGear3Location.Location = New System.Drawing.Point(7, 117)
        Me.lblGear3Location.Name = "lblGear3Location"
        Me.lblGear3Location.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear3Location.Size = New System.Drawing.Size(50, 14)
        Me.lblGear3Location.TabIndex = 175
        Me.lblGear3Location.Text = "Gear 3"
        Me.lblGear3Location.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGear2Location
        '
        Me.lblGear2Location.Location = New System.Drawing.Point(7, 92)
        Me.lblGear2Location.Name = "lblGear2Location"
        Me.lblGear2Location.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear2Location.Size = New System.Drawing.Size(50, 14)
        Me.lblGear2Location.TabIndex = 174
        Me.lblGear2Location.Text = "Gear 2"
        Me.lblGear2Location.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGear4RngVal
        '
        Me.lblGear4RngVal.Enabled = False
        Me.lblGear4RngVal.Location = New System.Drawing.Point(193, 143)
        Me.lblGear4RngVal.Name = "lblGear4RngVal"
        Me.lblGear4RngVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear4RngVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear4RngVal.TabIndex = 173
        Me.lblGear4RngVal.Text = "-000.00"
        '
        'lblGear3RngVal
        '
        Me.lblGear3RngVal.Location = New System.Drawing.Point(193, 117)
        Me.lblGear3RngVal.Name = "lblGear3RngVal"
        Me.lblGear3RngVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear3RngVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear3RngVal.TabIndex = 172
        Me.lblGear3RngVal.Text = "-000.00"
        '
        'lblGear2RngVal
        '
        Me.lblGear2RngVal.Location = New System.Drawing.Point(193, 91)
        Me.lblGear2RngVal.Name = "lblGear2RngVal"
        Me.lblGear2RngVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear2RngVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear2RngVal.TabIndex = 171
        Me.lblGear2RngVal.Text = "-000.00"
        '
        'lblGear1RngVal
        '
        Me.lblGear1RngVal.Location = New System.Drawing.Point(193, 65)
        Me.lblGear1RngVal.Name = "lblGear1RngVal"
        Me.lblGear1RngVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear1RngVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear1RngVal.TabIndex = 170
        Me.lblGear1RngVal.Text = "-000.00"
        '
        'lblGear4LocationZVal
        '
        Me.lblGear4LocationZVal.Enabled = False
        Me.lblGear4LocationZVal.Location = New System.Drawing.Point(143, 143)
        Me.lblGear4LocationZVal.Name = "lblGear4LocationZVal"
        Me.lblGear4LocationZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear4LocationZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear4LocationZVal.TabIndex = 169
        Me.lblGear4LocationZVal.Text = "-000.00"
        '
        'lblGear4LocationYVal
        '
        Me.lblGear4LocationYVal.Enabled = False
        Me.lblGear4LocationYVal.Location = New System.Drawing.Point(100, 143)
        Me.lblGear4LocationYVal.Name = "lblGear4LocationYVal"
        Me.lblGear4LocationYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear4LocationYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear4LocationYVal.TabIndex = 168
        Me.lblGear4LocationYVal.Text = "-000.00"
        '
        'lblGear4LocationXVal
        '
        Me.lblGear4LocationXVal.Enabled = False
        Me.lblGear4LocationXVal.Location = New System.Drawing.Point(57, 143)
        Me.lblGear4LocationXVal.Name = "lblGear4LocationXVal"
        Me.lblGear4LocationXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear4LocationXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear4LocationXVal.TabIndex = 167
        Me.lblGear4LocationXVal.Text = "-000.00"
        '
        'lblGear3LocationZVal
        '
        Me.lblGear3LocationZVal.Location = New System.Drawing.Point(143, 117)
        Me.lblGear3LocationZVal.Name = "lblGear3LocationZVal"
        Me.lblGear3LocationZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear3LocationZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear3LocationZVal.TabIndex = 166
        Me.lblGear3LocationZVal.Text = "-000.00"
        '
        'lblGear3LocationYVal
        '
        Me.lblGear3LocationYVal.Location = New System.Drawing.Point(100, 117)
        Me.lblGear3LocationYVal.Name = "lblGear3LocationYVal"
        Me.lblGear3LocationYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear3LocationYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear3LocationYVal.TabIndex = 165
        Me.lblGear3LocationYVal.Text = "-000.00"
        '
        'lblGear3LocationXVal
        '
        Me.lblGear3LocationXVal.Location = New System.Drawing.Point(57, 117)
        Me.lblGear3LocationXVal.Name = "lblGear3LocationXVal"
        Me.lblGear3LocationXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear3LocationXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear3LocationXVal.TabIndex = 164
        Me.lblGear3LocationXVal.Text = "-000.00"
        '
        'lblGear2LocationZVal
        '
        Me.lblGear2LocationZVal.Location = New System.Drawing.Point(143, 91)
        Me.lblGear2LocationZVal.Name = "lblGear2LocationZVal"
        Me.lblGear2LocationZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear2LocationZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear2LocationZVal.TabIndex = 163
        Me.lblGear2LocationZVal.Text = "-000.00"
        '
        'lblGear2LocationYVal
        '
        Me.lblGear2LocationYVal.Location = New System.Drawing.Point(100, 91)
        Me.lblGear2LocationYVal.Name = "lblGear2LocationYVal"
        Me.lblGear2LocationYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear2LocationYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear2LocationYVal.TabIndex = 162
        Me.lblGear2LocationYVal.Text = "-000.00"
        '
        'lblGear2LocationXVal
        '
        Me.lblGear2LocationXVal.Location = New System.Drawing.Point(57, 91)
        Me.lblGear2LocationXVal.Name = "lblGear2LocationXVal"
        Me.lblGear2LocationXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear2LocationXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear2LocationXVal.TabIndex = 161
        Me.lblGear2LocationXVal.Text = "-000.00"
        '
        'lblGear1LocationZVal
        '
        Me.lblGear1LocationZVal.Location = New System.Drawing.Point(143, 65)
        Me.lblGear1LocationZVal.Name = "lblGear1LocationZVal"
        Me.lblGear1LocationZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear1LocationZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear1LocationZVal.TabIndex = 160
        Me.lblGear1LocationZVal.Text = "-000.00"
        '
        'lblGear1LocationYVal
        '
        Me.lblGear1LocationYVal.Location = New System.Drawing.Point(100, 65)
        Me.lblGear1LocationYVal.Name = "lblGear1LocationYVal"
        Me.lblGear1LocationYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear1LocationYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear1LocationYVal.TabIndex = 159
        Me.lblGear1LocationYVal.Text = "-000.00"
        '
        'btnGear4LocChange
        '
        Me.btnGear4LocChange.Enabled = False
        Me.btnGear4LocChange.Location = New System.Drawing.Point(250, 140)
        Me.btnGear4LocChange.Name = "btnGear4LocChange"
        Me.btnGear4LocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnGear4LocChange.TabIndex = 158
        Me.btnGear4LocChange.Text = "Change"
        Me.btnGear4LocChange.UseVisualStyleBackColor = True
        '
        'btnGear3LocChange
        '
        Me.btnGear3LocChange.Location = New System.Drawing.Point(250, 113)
        Me.btnGear3LocChange.Name = "btnGear3LocChange"
        Me.btnGear3LocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnGear3LocChange.TabIndex = 157
        Me.btnGear3LocChange.Text = "Change"
        Me.btnGear3LocChange.UseVisualStyleBackColor = True
        '
        'txtGear4Location
        '
        Me.txtGear4Location.Enabled = False
        Me.txtGear4Location.Location = New System.Drawing.Point(285, 140)
        Me.txtGear4Location.Name = "txtGear4Location"
        Me.txtGear4Location.Size = New System.Drawing.Size(150, 20)
        Me.txtGear4Location.TabIndex = 156
        '
        'txtGear3Location
        '
        Me.txtGear3Location.Location = New System.Drawing.Point(285, 114)
        Me.txtGear3Location.Name = "txtGear3Location"
        Me.txtGear3Location.Size = New System.Drawing.Size(150, 20)
        Me.txtGear3Location.TabIndex = 154
        '
        'btnGear2LocChange
        '
        Me.btnGear2LocChange.Location = New System.Drawing.Point(250, 88)
        Me.btnGear2LocChange.Name = "btnGear2LocChange"
        Me.btnGear2LocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnGear2LocChange.TabIndex = 152
        Me.btnGear2LocChange.Text = "Change"
        Me.btnGear2LocChange.UseVisualStyleBackColor = True
        '
        'btnGear1LocChange
        '
        Me.btnGear1LocChange.Location = New System.Drawing.Point(250, 61)
        Me.btnGear1LocChange.Name = "btnGear1LocChange"
        Me.btnGear1LocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnGear1LocChange.TabIndex = 151
        Me.btnGear1LocChange.Text = "Change"
        Me.btnGear1LocChange.UseVisualStyleBackColor = True
        '
        'txtGear2Location
        '
        Me.txtGear2Location.Location = New System.Drawing.Point(285, 88)
        Me.txtGear2Location.Name = "txtGear2Location"
        Me.txtGear2Location.Size = New System.Drawing.Size(150, 20)
        Me.txtGear2Location.TabIndex = 150
        '
        'txtGear1Location
        '
        Me.txtGear1Location.Location = New System.Drawing.Point(285, 62)
        Me.txtGear1Location.Name = "txtGear1Location"
        Me.txtGear1Location.Size = New System.Drawing.Size(150, 20)
        Me.txtGear1Location.TabIndex = 148
        '
        'lblGear1LocationXVal
        '
        Me.lblGear1LocationXVal.Location = New System.Drawing.Point(57, 65)
        Me.lblGear1LocationXVal.Name = "lblGear1LocationXVal"
        Me.lblGear1LocationXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear1LocationXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGear1LocationXVal.TabIndex = 147
        Me.lblGear1LocationXVal.Text = "-000.00"
        '
        'lblGear1Location
        '
        Me.lblGear1Location.Location = New System.Drawing.Point(7, 65)
        Me.lblGear1Location.Name = "lblGear1Location"
        Me.lblGear1Location.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGear1Location.Size = New System.Drawing.Size(50, 14)
        Me.lblGear1Location.TabIndex = 146
        Me.lblGear1Location.Text = "Gear 1"
        Me.lblGear1Location.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtSinkRate
        '
        Me.txtSinkRate.Location = New System.Drawing.Point(425, 310)
        Me.txtSinkRate.Name = "txtSinkRate"
        Me.txtSinkRate.Size = New System.Drawing.Size(150, 20)
        Me.txtSinkRate.TabIndex = 97
        '
        'txtLgDrag
        '
        Me.txtLgDrag.Location = New System.Drawing.Point(425, 277)
        Me.txtLgDrag.Name = "txtLgDrag"
        Me.txtLgDrag.Size = New System.Drawing.Size(150, 20)
        Me.txtLgDrag.TabIndex = 96
        '
        'txtNrGear
        '
        Me.txtNrGear.Location = New System.Drawing.Point(114, 19)
        Me.txtNrGear.Name = "txtNrGear"
        Me.txtNrGear.Size = New System.Drawing.Size(150, 20)
        Me.txtNrGear.TabIndex = 95
        '
        'lblSinkRateInfo
        '
        Me.lblSinkRateInfo.Location = New System.Drawing.Point(124, 314)
        Me.lblSinkRateInfo.Name = "lblSinkRateInfo"
        Me.lblSinkRateInfo.Size = New System.Drawing.Size(173, 14)
        Me.lblSinkRateInfo.TabIndex = 54
        Me.lblSinkRateInfo.Text = "Damage check during touch down"
        '
        'lblSinkRateVal
        '
        Me.lblSinkRateVal.Location = New System.Drawing.Point(64, 314)
        Me.lblSinkRateVal.Name = "lblSinkRateVal"
        Me.lblSinkRateVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSinkRateVal.Size = New System.Drawing.Size(40, 13)
        Me.lblSinkRateVal.TabIndex = 53
        Me.lblSinkRateVal.Text = "0"
        '
        'numSinkRate
        '
        Me.numSinkRate.Location = New System.Drawing.Point(105, 311)
        Me.numSinkRate.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.numSinkRate.Name = "numSinkRate"
        Me.numSinkRate.Size = New System.Drawing.Size(18, 20)
        Me.numSinkRate.TabIndex = 52
        Me.numSinkRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSinkRate
        '
        Me.lblSinkRate.Location = New System.Drawing.Point(6, 313)
        Me.lblSinkRate.Name = "lblSinkRate"
        Me.lblSinkRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSinkRate.Size = New System.Drawing.Size(57, 14)
        Me.lblSinkRate.TabIndex = 51
        Me.lblSinkRate.Text = "Sink Rate"
        '
        'grpGearQuickControl
        '
        Me.grpGearQuickControl.Controls.Add(Me.btnGearAllAft)
        Me.grpGearQuickControl.Controls.Add(Me.btnGearAllForward)
        Me.grpGearQuickControl.Controls.Add(Me.btnGearAllDown)
        Me.grpGearQuickControl.Controls.Add(Me.btnGearAllUp)
        Me.grpGearQuickControl.Controls.Add(Me.lblGearAllForAft)
        Me.grpGearQuickControl.Controls.Add(Me.lblGearAllUpDown)
        Me.grpGearQuickControl.ForeColor = System.Drawing.Color.Black
        Me.grpGearQuickControl.Location = New System.Drawing.Point(442, 57)
        Me.grpGearQuickControl.Name = "grpGearQuickControl"
        Me.grpGearQuickControl.Size = New System.Drawing.Size(130, 119)
        Me.grpGearQuickControl.TabIndex = 9
        Me.grpGearQuickControl.TabStop = False
        Me.grpGearQuickControl.Text = "Gear Quick Move"
        '
        'btnGearAllAft
        '
        Me.btnGearAllAft.Location = New System.Drawing.Point(87, 89)
        Me.btnGearAllAft.Name = "btnGearAllAft"
        Me.btnGearAllAft.Size = New System.Drawing.Size(36, 23)
        Me.btnGearAllAft.TabIndex = 71
        Me.btnGearAllAft.Text = "Aft"
        Me.btnGearAllAft.UseVisualStyleBackColor = True
        '
        'btnGearAllForward
        '
        Me.btnGearAllForward.Location = New System.Drawing.Point(87, 67)
        Me.btnGearAllForward.Name = "btnGearAllForward"
        Me.btnGearAllForward.Size = New System.Drawing.Size(36, 23)
        Me.btnGearAllForward.TabIndex = 70
        Me.btnGearAllForward.Text = "Fwd"
        Me.btnGearAllForward.UseVisualStyleBackColor = True
        '
        'btnGearAllDown
        '
        Me.btnGearAllDown.Location = New System.Drawing.Point(87, 38)
        Me.btnGearAllDown.Name = "btnGearAllDown"
        Me.btnGearAllDown.Size = New System.Drawing.Size(36, 23)
        Me.btnGearAllDown.TabIndex = 69
        Me.btnGearAllDown.Text = "Dn"
        Me.btnGearAllDown.UseVisualStyleBackColor = True
        '
        'btnGearAllUp
        '
        Me.btnGearAllUp.Location = New System.Drawing.Point(87, 16)
        Me.btnGearAllUp.Name = "btnGearAllUp"
        Me.btnGearAllUp.Size = New System.Drawing.Size(36, 23)
        Me.btnGearAllUp.TabIndex = 68
        Me.btnGearAllUp.Text = "Up"
        Me.btnGearAllUp.UseVisualStyleBackColor = True
        '
        'lblGearAllForAft
        '
        Me.lblGearAllForAft.AutoSize = True
        Me.lblGearAllForAft.Location = New System.Drawing.Point(19, 81)
        Me.lblGearAllForAft.Name = "lblGearAllForAft"
        Me.lblGearAllForAft.Size = New System.Drawing.Size(62, 14)
        Me.lblGearAllForAft.TabIndex = 67
        Me.lblGearAllForAft.Text = "All For / Aft"
        '
        'lblGearAllUpDown
        '
        Me.lblGearAllUpDown.AutoSize = True
        Me.lblGearAllUpDown.Location = New System.Drawing.Point(8, 33)
        Me.lblGearAllUpDown.Name = "lblGearAllUpDown"
        Me.lblGearAllUpDown.Size = New System.Drawing.Size(73, 14)
        Me.lblGearAllUpDown.TabIndex = 65
        Me.lblGearAllUpDown.Text = "All Up / Down"
        '
        'lblLgDragVal
        '
        Me.lblLgDragVal.Location = New System.Drawing.Point(379, 279)
        Me.lblLgDragVal.Name = "lblLgDragVal"
        Me.lblLgDragVal.Size = New System.Drawing.Size(40, 14)
        Me.lblLgDragVal.TabIndex = 40
        Me.lblLgDragVal.Text = "0.000"
        '
        'trbGearDrag
        '
        Me.trbGearDrag.AutoSize = False
        Me.trbGearDrag.Location = New System.Drawing.Point(64, 274)
        Me.trbGearDrag.Maximum = 10000
        Me.trbGearDrag.Name = "trbGearDrag"
        Me.trbGearDrag.Size = New System.Drawing.Size(309, 30)
        Me.trbGearDrag.TabIndex = 39
        Me.trbGearDrag.TickFrequency = 1000
        '
        'lblLgDrag
        '
        Me.lblLgDrag.Location = New System.Drawing.Point(3, 280)
        Me.lblLgDrag.Name = "lblLgDrag"
        Me.lblLgDrag.Size = New System.Drawing.Size(57, 14)
        Me.lblLgDrag.TabIndex = 38
        Me.lblLgDrag.Text = "Gear Drag"
        '
        'numNrGear
        '
        Me.numNrGear.Location = New System.Drawing.Point(78, 19)
        Me.numNrGear.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.numNrGear.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numNrGear.Name = "numNrGear"
        Me.numNrGear.Size = New System.Drawing.Size(30, 20)
        Me.numNrGear.TabIndex = 36
        Me.numNrGear.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numNrGear.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'lblNrGear
        '
        Me.lblNrGear.Location = New System.Drawing.Point(11, 22)
        Me.lblNrGear.Name = "lblNrGear"
        Me.lblNrGear.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNrGear.Size = New System.Drawing.Size(66, 14)
        Me.lblNrGear.TabIndex = 34
        Me.lblNrGear.Text = "Num of gear"
        '
        'grpGearAfm
        '
        Me.grpGearAfm.Controls.Add(Me.lblNWSRateDown)
        Me.grpGearAfm.Controls.Add(Me.lblNWSRateUp)
        Me.grpGearAfm.Controls.Add(Me.txtNWSRateDown)
        Me.grpGearAfm.Controls.Add(Me.txtNWSRateUp)
        Me.grpGearAfm.Controls.Add(Me.numNWSRateUp)
        Me.grpGearAfm.Controls.Add(Me.lblNWSRateUpVal)
        Me.grpGearAfm.Controls.Add(Me.numNWSRateDown)
        Me.grpGearAfm.Controls.Add(Me.lblNWSRateDownVal)
        Me.grpGearAfm.ForeColor = System.Drawing.Color.Black
        Me.grpGearAfm.Location = New System.Drawing.Point(3, 434)
        Me.grpGearAfm.Name = "grpGearAfm"
        Me.grpGearAfm.Size = New System.Drawing.Size(390, 73)
        Me.grpGearAfm.TabIndex = 110
        Me.grpGearAfm.TabStop = False
        Me.grpGearAfm.Text = "Advanced Flight Model"
        '
        'lblNWSRateDown
        '
        Me.lblNWSRateDown.Location = New System.Drawing.Point(11, 45)
        Me.lblNWSRateDown.Name = "lblNWSRateDown"
        Me.lblNWSRateDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNWSRateDown.Size = New System.Drawing.Size(93, 13)
        Me.lblNWSRateDown.TabIndex = 119
        Me.lblNWSRateDown.Text = "NWS Rate Down"
        '
        'lblNWSRateUp
        '
        Me.lblNWSRateUp.Location = New System.Drawing.Point(17, 22)
        Me.lblNWSRateUp.Name = "lblNWSRateUp"
        Me.lblNWSRateUp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNWSRateUp.Size = New System.Drawing.Size(87, 13)
        Me.lblNWSRateUp.TabIndex = 118
        Me.lblNWSRateUp.Text = "NWS Rate Up"
        '
        'txtNWSRateDown
        '
        Me.txtNWSRateDown.Location = New System.Drawing.Point(227, 45)
        Me.txtNWSRateDown.Name = "txtNWSRateDown"
        Me.txtNWSRateDown.Size = New System.Drawing.Size(150, 20)
        Me.txtNWSRateDown.TabIndex = 104
        '
        'txtNWSRateUp
        '
        Me.txtNWSRateUp.Location = New System.Drawing.Point(227, 19)
        Me.txtNWSRateUp.Name = "txtNWSRateUp"
        Me.txtNWSRateUp.Size = New System.Drawing.Size(150, 20)
        Me.txtNWSRateUp.TabIndex = 103
        '
        'numNWSRateUp
        '
        Me.numNWSRateUp.Location = New System.Drawing.Point(146, 19)
        Me.numNWSRateUp.Name = "numNWSRateUp"
        Me.numNWSRateUp.Size = New System.Drawing.Size(18, 20)
        Me.numNWSRateUp.TabIndex = 59
        Me.numNWSRateUp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNWSRateUpVal
        '
        Me.lblNWSRateUpVal.Location = New System.Drawing.Point(120, 22)
        Me.lblNWSRateUpVal.Name = "lblNWSRateUpVal"
        Me.lblNWSRateUpVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNWSRateUpVal.Size = New System.Drawing.Size(25, 13)
        Me.lblNWSRateUpVal.TabIndex = 60
        Me.lblNWSRateUpVal.Text = "0.0"
        '
        'numNWSRateDown
        '
        Me.numNWSRateDown.Location = New System.Drawing.Point(146, 43)
        Me.numNWSRateDown.Name = "numNWSRateDown"
        Me.numNWSRateDown.Size = New System.Drawing.Size(18, 20)
        Me.numNWSRateDown.TabIndex = 62
        Me.numNWSRateDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNWSRateDownVal
        '
        Me.lblNWSRateDownVal.Location = New System.Drawing.Point(120, 46)
        Me.lblNWSRateDownVal.Name = "lblNWSRateDownVal"
        Me.lblNWSRateDownVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNWSRateDownVal.Size = New System.Drawing.Size(25, 13)
        Me.lblNWSRateDownVal.TabIndex = 63
        Me.lblNWSRateDownVal.Text = "0.0"
        '
        'ttpGear
        '
        Me.ttpGear.IsBalloon = True
        '
        'grpGearWow
        '
        Me.grpGearWow.Controls.Add(Me.lblNLGWOWPercentageInfo)
        Me.grpGearWow.Controls.Add(Me.lblNLGWOWPercentage)
        Me.grpGearWow.Controls.Add(Me.txtNLGWOWPercentage)
        Me.grpGearWow.Controls.Add(Me.numNLGWOWPercentage)
        Me.grpGearWow.Controls.Add(Me.lblNLGWOWPercentageVal)
        Me.grpGearWow.Controls.Add(Me.lblMLGWOWPercentageInfo)
        Me.grpGearWow.Controls.Add(Me.lblMLGWOWPercentage)
        Me.grpGearWow.Controls.Add(Me.txtMLGWOWPercentage)
        Me.grpGearWow.Controls.Add(Me.numMLGWOWPercentage)
        Me.grpGearWow.Controls.Add(Me.lblMLGWOWPercentageVal)
        Me.grpGearWow.ForeColor = System.Drawing.Color.Black
        Me.grpGearWow.Location = New System.Drawing.Point(3, 349)
        Me.grpGearWow.Name = "grpGearWow"
        Me.grpGearWow.Size = New System.Drawing.Size(390, 75)
        Me.grpGearWow.TabIndex = 117
        Me.grpGearWow.TabStop = False
        Me.grpGearWow.Text = "Gear Weight On Wheels"
        '
        'lblNLGWOWPercentageInfo
        '
        Me.lblNLGWOWPercentageInfo.Location = New System.Drawing.Point(165, 48)
        Me.lblNLGWOWPercentageInfo.Name = "lblNLGWOWPercentageInfo"
        Me.lblNLGWOWPercentageInfo.Size = New System.Drawing.Size(38, 14)
        Me.lblNLGWOWPercentageInfo.TabIndex = 113
        Me.lblNLGWOWPercentageInfo.Text = "%"
        '
        'lblNLGWOWPercentage
        '
        Me.lblNLGWOWPercentage.Location = New System.Drawing.Point(17, 48)
        Me.lblNLGWOWPercentage.Name = "lblNLGWOWPercentage"
        Me.lblNLGWOWPercentage.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNLGWOWPercentage.Size = New System.Drawing.Size(87, 13)
        Me.lblNLGWOWPercentage.TabIndex = 112
        Me.lblNLGWOWPercentage.Text = "Nose LG WOW"
        '
        'txtNLGWOWPercentage
        '
        Me.txtNLGWOWPercentage.Location = New System.Drawing.Point(227, 45)
        Me.txtNLGWOWPercentage.Name = "txtNLGWOWPercentage"
        Me.txtNLGWOWPercentage.Size = New System.Drawing.Size(150, 20)
        Me.txtNLGWOWPercentage.TabIndex = 111
        '
        'numNLGWOWPercentage
        '
        Me.numNLGWOWPercentage.Location = New System.Drawing.Point(146, 45)
        Me.numNLGWOWPercentage.Name = "numNLGWOWPercentage"
        Me.numNLGWOWPercentage.Size = New System.Drawing.Size(18, 20)
        Me.numNLGWOWPercentage.TabIndex = 109
        Me.numNLGWOWPercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNLGWOWPercentageVal
        '
        Me.lblNLGWOWPercentageVal.Location = New System.Drawing.Point(120, 48)
        Me.lblNLGWOWPercentageVal.Name = "lblNLGWOWPercentageVal"
        Me.lblNLGWOWPercentageVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNLGWOWPercentageVal.Size = New System.Drawing.Size(25, 13)
        Me.lblNLGWOWPercentageVal.TabIndex = 110
        Me.lblNLGWOWPercentageVal.Text = "0"
        '
        'lblMLGWOWPercentageInfo
        '
        Me.lblMLGWOWPercentageInfo.Location = New System.Drawing.Point(165, 22)
        Me.lblMLGWOWPercentageInfo.Name = "lblMLGWOWPercentageInfo"
        Me.lblMLGWOWPercentageInfo.Size = New System.Drawing.Size(38, 14)
        Me.lblMLGWOWPercentageInfo.TabIndex = 108
        Me.lblMLGWOWPercentageInfo.Text = "%"
        '
        'lblMLGWOWPercentage
        '
        Me.lblMLGWOWPercentage.Location = New System.Drawing.Point(17, 22)
        Me.lblMLGWOWPercentage.Name = "lblMLGWOWPercentage"
        Me.lblMLGWOWPercentage.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblMLGWOWPercentage.Size = New System.Drawing.Size(87, 13)
        Me.lblMLGWOWPercentage.TabIndex = 107
        Me.lblMLGWOWPercentage.Text = "Main  LG WOW"
        '
        'txtMLGWOWPercentage
        '
        Me.txtMLGWOWPercentage.Location = New System.Drawing.Point(227, 19)
        Me.txtMLGWOWPercentage.Name = "txtMLGWOWPercentage"
        Me.txtMLGWOWPercentage.Size = New System.Drawing.Size(150, 20)
        Me.txtMLGWOWPercentage.TabIndex = 106
        '
        'numMLGWOWPercentage
        '
        Me.numMLGWOWPercentage.Location = New System.Drawing.Point(146, 19)
        Me.numMLGWOWPercentage.Name = "numMLGWOWPercentage"
        Me.numMLGWOWPercentage.Size = New System.Drawing.Size(18, 20)
        Me.numMLGWOWPercentage.TabIndex = 104
        Me.numMLGWOWPercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMLGWOWPercentageVal
        '
        Me.lblMLGWOWPercentageVal.Location = New System.Drawing.Point(120, 22)
        Me.lblMLGWOWPercentageVal.Name = "lblMLGWOWPercentageVal"
        Me.lblMLGWOWPercentageVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblMLGWOWPercentageVal.Size = New System.Drawing.Size(25, 13)
        Me.lblMLGWOWPercentageVal.TabIndex = 105
        Me.lblMLGWOWPercentageVal.Text = "0"
        '
        'grpCatapult
        '
        Me.grpCatapult.Controls.Add(Me.chbCarrierBased)
        Me.grpCatapult.Controls.Add(Me.lblCOMPRESSIONPerc)
        Me.grpCatapult.Controls.Add(Me.lblCATAPULTDist)
        Me.grpCatapult.Controls.Add(Me.txtCOMPRESSIONPerc)
        Me.grpCatapult.Controls.Add(Me.txtCATAPULTDist)
        Me.grpCatapult.Controls.Add(Me.numCATAPULTDist)
        Me.grpCatapult.Controls.Add(Me.lblCATAPULTDistVal)
        Me.grpCatapult.Controls.Add(Me.numCOMPRESSIONPerc)
        Me.grpCatapult.Controls.Add(Me.lblCOMPRESSIONPercVal)
        Me.grpCatapult.ForeColor = System.Drawing.Color.Black
        Me.grpCatapult.Location = New System.Drawing.Point(3, 513)
        Me.grpCatapult.Name = "grpCatapult"
        Me.grpCatapult.Size = New System.Drawing.Size(390, 106)
        Me.grpCatapult.TabIndex = 120
        Me.grpCatapult.TabStop = False
        Me.grpCatapult.Text = "Catapult"
        '
        'chbCarrierBased
        '
        Me.chbCarrierBased.AutoSize = True
        Me.chbCarrierBased.Checked = True
        Me.chbCarrierBased.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbCarrierBased.Location = New System.Drawing.Point(17, 19)
        Me.chbCarrierBased.Name = "chbCarrierBased"
        Me.chbCarrierBased.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chbCarrierBased.Size = New System.Drawing.Size(135, 17)
        Me.chbCarrierBased.TabIndex = 120
        Me.chbCarrierBased.Text = "Aircraft is Carrier Based"
        Me.chbCarrierBased.UseVisualStyleBackColor = True
        '
        'lblCOMPRESSIONPerc
        '
        Me.lblCOMPRESSIONPerc.Location = New System.Drawing.Point(8, 74)
        Me.lblCOMPRESSIONPerc.Name = "lblCOMPRESSIONPerc"
        Me.lblCOMPRESSIONPerc.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCOMPRESSIONPerc.Size = New System.Drawing.Size(96, 13)
        Me.lblCOMPRESSIONPerc.TabIndex = 119
        Me.lblCOMPRESSIONPerc.Text = "Compression Perc"
        '
        'lblCATAPULTDist
        '
        Me.lblCATAPULTDist.Location = New System.Drawing.Point(17, 51)
        Me.lblCATAPULTDist.Name = "lblCATAPULTDist"
        Me.lblCATAPULTDist.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCATAPULTDist.Size = New System.Drawing.Size(87, 13)
        Me.lblCATAPULTDist.TabIndex = 118
        Me.lblCATAPULTDist.Text = "Catapult Dist"
        '
        'txtCOMPRESSIONPerc
        '
        Me.txtCOMPRESSIONPerc.Location = New System.Drawing.Point(227, 74)
        Me.txtCOMPRESSIONPerc.Name = "txtCOMPRESSIONPerc"
        Me.txtCOMPRESSIONPerc.Size = New System.Drawing.Size(150, 20)
        Me.txtCOMPRESSIONPerc.TabIndex = 104
        '
        'txtCATAPULTDist
        '
        Me.txtCATAPULTDist.Location = New System.Drawing.Point(227, 48)
        Me.txtCATAPULTDist.Name = "txtCATAPULTDist"
        Me.txtCATAPULTDist.Size = New System.Drawing.Size(150, 20)
        Me.txtCATAPULTDist.TabIndex = 103
        '
        'numCATAPULTDist
        '
        Me.numCATAPULTDist.Location = New System.Drawing.Point(146, 48)
        Me.numCATAPULTDist.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numCATAPULTDist.Name = "numCATAPULTDist"
        Me.numCATAPULTDist.Size = New System.Drawing.Size(18, 20)
        Me.numCATAPULTDist.TabIndex = 59
        Me.numCATAPULTDist.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCATAPULTDistVal
        '
        Me.lblCATAPULTDistVal.Location = New System.Drawing.Point(120, 51)
        Me.lblCATAPULTDistVal.Name = "lblCATAPULTDistVal"
        Me.lblCATAPULTDistVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCATAPULTDistVal.Size = New System.Drawing.Size(25, 13)
        Me.lblCATAPULTDistVal.TabIndex = 60
        Me.lblCATAPULTDistVal.Text = "150"
        '
        'numCOMPRESSIONPerc
        '
        Me.numCOMPRESSIONPerc.Location = New System.Drawing.Point(146, 72)
        Me.numCOMPRESSIONPerc.Name = "numCOMPRESSIONPerc"
        Me.numCOMPRESSIONPerc.Size = New System.Drawing.Size(18, 20)
        Me.numCOMPRESSIONPerc.TabIndex = 62
        Me.numCOMPRESSIONPerc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCOMPRESSIONPercVal
        '
        Me.lblCOMPRESSIONPercVal.Location = New System.Drawing.Point(120, 75)
        Me.lblCOMPRESSIONPercVal.Name = "lblCOMPRESSIONPercVal"
        Me.lblCOMPRESSIONPercVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCOMPRESSIONPercVal.Size = New System.Drawing.Size(25, 13)
        Me.lblCOMPRESSIONPercVal.TabIndex = 63
        Me.lblCOMPRESSIONPercVal.Text = "0"
        '
        'lblGearLabels
        '
        Me.lblGearLabels.Location = New System.Drawing.Point(64, 47)
        Me.lblGearLabels.Name = "lblGearLabels"
        Me.lblGearLabels.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGearLabels.Size = New System.Drawing.Size(162, 14)
        Me.lblGearLabels.TabIndex = 205
        Me.lblGearLabels.Text = "X           Y            Z              Rng"
        '
        'cntGear
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.grpCatapult)
        Me.Controls.Add(Me.grpGearWow)
        Me.Controls.Add(Me.grpGearAnimation)
        Me.Controls.Add(Me.grpGearLocation)
        Me.Controls.Add(Me.grpGearAfm)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "cntGear"
        Me.Size = New System.Drawing.Size(1228, 622)
        Me.grpGearAnimation.ResumeLayout(False)
        Me.grpGearAnimation.PerformLayout()
        Me.grpWheelRadius.ResumeLayout(False)
        Me.grpWheelRadius.PerformLayout()
        CType(Me.numAnimWheelRadius8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimWheelRadius7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimWheelRadius6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimWheelRadius5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimWheelRadius4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimWheelRadius1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimWheelRadius2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimWheelRadius3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGearMaxComp.ResumeLayout(False)
        Me.grpGearMaxComp.PerformLayout()
        CType(Me.numAnimGearMaxComp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimGearMaxComp2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimGearMaxComp8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimGearMaxComp3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimGearMaxComp7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimGearMaxComp4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimGearMaxComp6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimGearMaxComp5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGearMaxExt.ResumeLayout(False)
        Me.grpGearMaxExt.PerformLayout()
        CType(Me.numAnimGearMaxExt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimGearMaxExt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimGearMaxExt3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimGearMaxExt4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimGearMaxExt5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimGearMaxExt6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimGearMaxExt8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimGearMaxExt7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGearLocation.ResumeLayout(False)
        Me.grpGearLocation.PerformLayout()
        CType(Me.numSinkRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGearQuickControl.ResumeLayout(False)
        Me.grpGearQuickControl.PerformLayout()
        CType(Me.trbGearDrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNrGear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGearAfm.ResumeLayout(False)
        Me.grpGearAfm.PerformLayout()
        CType(Me.numNWSRateUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNWSRateDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGearWow.ResumeLayout(False)
        Me.grpGearWow.PerformLayout()
        CType(Me.numNLGWOWPercentage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMLGWOWPercentage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCatapult.ResumeLayout(False)
        Me.grpCatapult.PerformLayout()
        CType(Me.numCATAPULTDist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCOMPRESSIONPerc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
