Partial Class cntSoundEngExt
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cntSoundEngExt))
        Me.txtSndAbExt = New System.Windows.Forms.TextBox()
        Me.lblSndAbExt = New System.Windows.Forms.Label()
        Me.cboSndAbExt = New System.Windows.Forms.ComboBox()
        Me.grpSoundAbExternal = New System.Windows.Forms.GroupBox()
        Me.btnSndAbExt = New System.Windows.Forms.Button()
        Me.dgvSndAbExtPitchChart = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvSndAbExtChart = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblSndAbExtPitchChartVal = New System.Windows.Forms.Label()
        Me.lblSndAbExtPitchChart = New System.Windows.Forms.Label()
        Me.numSndAbExtPitchChart = New System.Windows.Forms.NumericUpDown()
        Me.lblSndAbExtChartVal = New System.Windows.Forms.Label()
        Me.lblSndAbExtChart = New System.Windows.Forms.Label()
        Me.numSndAbExtChart = New System.Windows.Forms.NumericUpDown()
        Me.grpSoundExternal = New System.Windows.Forms.GroupBox()
        Me.btnSndExt = New System.Windows.Forms.Button()
        Me.dgvSndExtPitchChart = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn111 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn112 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblSndExtPitchChartVal = New System.Windows.Forms.Label()
        Me.lblSndExtPitchChart = New System.Windows.Forms.Label()
        Me.numSndExtPitchChart = New System.Windows.Forms.NumericUpDown()
        Me.lblSndExtChartVal = New System.Windows.Forms.Label()
        Me.lblSndExtChart = New System.Windows.Forms.Label()
        Me.numSndExtChart = New System.Windows.Forms.NumericUpDown()
        Me.cboSndExt = New System.Windows.Forms.ComboBox()
        Me.lblSndExt = New System.Windows.Forms.Label()
        Me.txtSndExt = New System.Windows.Forms.TextBox()
        Me.dgvSndExtChart = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpSoundExternal2 = New System.Windows.Forms.GroupBox()
        Me.btnSndExt2 = New System.Windows.Forms.Button()
        Me.lblSndExt2PitchChartVal = New System.Windows.Forms.Label()
        Me.lblSndExt2PitchChart = New System.Windows.Forms.Label()
        Me.numSndExt2PitchChart = New System.Windows.Forms.NumericUpDown()
        Me.dgvSndExt2PitchChart = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn121 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn122 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn123 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn124 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn125 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn126 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn127 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn128 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvSndExt2Chart = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn113 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn115 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn116 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn119 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn120 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblSndExt2ChartVal = New System.Windows.Forms.Label()
        Me.lblSndExt2Chart = New System.Windows.Forms.Label()
        Me.numSndExt2Chart = New System.Windows.Forms.NumericUpDown()
        Me.cboSndExt2 = New System.Windows.Forms.ComboBox()
        Me.lblSndExt2 = New System.Windows.Forms.Label()
        Me.txtSndExt2 = New System.Windows.Forms.TextBox()
        Me.grpSoundExternal3 = New System.Windows.Forms.GroupBox()
        Me.btnSndExt3 = New System.Windows.Forms.Button()
        Me.lblSndExt3PitchChartVal = New System.Windows.Forms.Label()
        Me.lblSndExt3PitchChart = New System.Windows.Forms.Label()
        Me.numSndExt3PitchChart = New System.Windows.Forms.NumericUpDown()
        Me.dgvSndExt3PitchChart = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn137 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn138 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn139 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn140 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn141 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn142 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn143 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn144 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvSndExt3Chart = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn129 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn130 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn131 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn132 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn133 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn134 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn135 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn136 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblSndExt3ChartVal = New System.Windows.Forms.Label()
        Me.lblSndExt3Chart = New System.Windows.Forms.Label()
        Me.numSndExt3Chart = New System.Windows.Forms.NumericUpDown()
        Me.cboSndExt3 = New System.Windows.Forms.ComboBox()
        Me.lblSndExt3 = New System.Windows.Forms.Label()
        Me.txtSndExt3 = New System.Windows.Forms.TextBox()
        Me.ttpSoundExt = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblRpmVal = New System.Windows.Forms.Label()
        Me.lblRpm = New System.Windows.Forms.Label()
        Me.trbRpm = New System.Windows.Forms.TrackBar()
        Me.lblVolumeVal = New System.Windows.Forms.Label()
        Me.lblPitchValue = New System.Windows.Forms.Label()
        Me.lblThr10 = New System.Windows.Forms.Label()
        Me.lblThr0 = New System.Windows.Forms.Label()
        Me.lblThr20 = New System.Windows.Forms.Label()
        Me.lblThr30 = New System.Windows.Forms.Label()
        Me.lblThr40 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblThrOff = New System.Windows.Forms.Label()
        Me.lblThrIdle = New System.Windows.Forms.Label()
        Me.lblThrMil = New System.Windows.Forms.Label()
        Me.lblThrAb = New System.Windows.Forms.Label()
        Me.grpSoundAbExternal.SuspendLayout()
        CType(Me.dgvSndAbExtPitchChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndAbExtChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndAbExtPitchChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndAbExtChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSoundExternal.SuspendLayout()
        CType(Me.dgvSndExtPitchChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndExtPitchChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndExtChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndExtChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSoundExternal2.SuspendLayout()
        CType(Me.numSndExt2PitchChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndExt2PitchChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndExt2Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndExt2Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSoundExternal3.SuspendLayout()
        CType(Me.numSndExt3PitchChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndExt3PitchChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndExt3Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndExt3Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbRpm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtSndAbExt
        '
        Me.txtSndAbExt.Location = New System.Drawing.Point(317, 19)
        Me.txtSndAbExt.Name = "txtSndAbExt"
        Me.txtSndAbExt.Size = New System.Drawing.Size(267, 20)
        Me.txtSndAbExt.TabIndex = 100
        '
        'lblSndAbExt
        '
        Me.lblSndAbExt.Location = New System.Drawing.Point(5, 22)
        Me.lblSndAbExt.Name = "lblSndAbExt"
        Me.lblSndAbExt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAbExt.Size = New System.Drawing.Size(70, 14)
        Me.lblSndAbExt.TabIndex = 99
        Me.lblSndAbExt.Text = "External"
        '
        'cboSndAbExt
        '
        Me.cboSndAbExt.FormattingEnabled = True
        Me.cboSndAbExt.Location = New System.Drawing.Point(81, 19)
        Me.cboSndAbExt.Name = "cboSndAbExt"
        Me.cboSndAbExt.Size = New System.Drawing.Size(200, 22)
        Me.cboSndAbExt.TabIndex = 98
        '
        'grpSoundAbExternal
        '
        Me.grpSoundAbExternal.Controls.Add(Me.btnSndAbExt)
        Me.grpSoundAbExternal.Controls.Add(Me.dgvSndAbExtPitchChart)
        Me.grpSoundAbExternal.Controls.Add(Me.dgvSndAbExtChart)
        Me.grpSoundAbExternal.Controls.Add(Me.lblSndAbExtPitchChartVal)
        Me.grpSoundAbExternal.Controls.Add(Me.lblSndAbExtPitchChart)
        Me.grpSoundAbExternal.Controls.Add(Me.numSndAbExtPitchChart)
        Me.grpSoundAbExternal.Controls.Add(Me.lblSndAbExtChartVal)
        Me.grpSoundAbExternal.Controls.Add(Me.lblSndAbExtChart)
        Me.grpSoundAbExternal.Controls.Add(Me.numSndAbExtChart)
        Me.grpSoundAbExternal.Controls.Add(Me.cboSndAbExt)
        Me.grpSoundAbExternal.Controls.Add(Me.lblSndAbExt)
        Me.grpSoundAbExternal.Controls.Add(Me.txtSndAbExt)
        Me.grpSoundAbExternal.ForeColor = System.Drawing.Color.Black
        Me.grpSoundAbExternal.Location = New System.Drawing.Point(620, 257)
        Me.grpSoundAbExternal.Name = "grpSoundAbExternal"
        Me.grpSoundAbExternal.Size = New System.Drawing.Size(594, 245)
        Me.grpSoundAbExternal.TabIndex = 118
        Me.grpSoundAbExternal.TabStop = False
        Me.grpSoundAbExternal.Text = "AB External"
        '
        'btnSndAbExt
        '
        Me.btnSndAbExt.BackgroundImage = CType(resources.GetObject("btnSndAbExt.BackgroundImage"), System.Drawing.Image)
        Me.btnSndAbExt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndAbExt.Location = New System.Drawing.Point(287, 17)
        Me.btnSndAbExt.Name = "btnSndAbExt"
        Me.btnSndAbExt.Size = New System.Drawing.Size(24, 24)
        Me.btnSndAbExt.TabIndex = 218
        Me.btnSndAbExt.UseVisualStyleBackColor = True
        '
        'dgvSndAbExtPitchChart
        '
        Me.dgvSndAbExtPitchChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndAbExtPitchChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104})
        Me.dgvSndAbExtPitchChart.Location = New System.Drawing.Point(8, 171)
        Me.dgvSndAbExtPitchChart.Name = "dgvSndAbExtPitchChart"
        Me.dgvSndAbExtPitchChart.RowHeadersVisible = False
        Me.dgvSndAbExtPitchChart.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgvSndAbExtPitchChart.Size = New System.Drawing.Size(576, 64)
        Me.dgvSndAbExtPitchChart.TabIndex = 216
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "RPM 1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 44
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "P 1"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 44
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "RPM 2"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 44
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "P 2"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 44
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "RPM 3"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 44
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "P 3"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 44
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "RPM 4"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 44
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "P 4"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 44
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "RPM 5"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 44
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "P 5"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 44
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "RPM 6"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 44
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "P 6"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 44
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.HeaderText = "RPM 7"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.Width = 44
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.HeaderText = "P 7"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.Width = 44
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.HeaderText = "RPM 8"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.Width = 44
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.HeaderText = "P 8"
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.Width = 44
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.HeaderText = "RPM 9"
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        Me.DataGridViewTextBoxColumn101.Width = 44
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.HeaderText = "P 9"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        Me.DataGridViewTextBoxColumn102.Width = 44
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.HeaderText = "RPM 10"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        Me.DataGridViewTextBoxColumn103.Width = 44
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.HeaderText = "P 10"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        Me.DataGridViewTextBoxColumn104.Width = 44
        '
        'dgvSndAbExtChart
        '
        Me.dgvSndAbExtChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndAbExtChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8})
        Me.dgvSndAbExtChart.Location = New System.Drawing.Point(8, 73)
        Me.dgvSndAbExtChart.Name = "dgvSndAbExtChart"
        Me.dgvSndAbExtChart.RowHeadersVisible = False
        Me.dgvSndAbExtChart.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgvSndAbExtChart.Size = New System.Drawing.Size(576, 64)
        Me.dgvSndAbExtChart.TabIndex = 215
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "RPM 1"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 44
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Vol 1"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 44
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "RPM 2"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 44
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "Vol 2"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 44
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "RPM 3"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 44
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "Vol 3"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 44
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "RPM 4"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 44
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "Vol 4"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 44
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "RPM 5"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 44
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "Vol 5"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 44
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "RPM 6"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 44
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "Vol 6"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 44
        '
        'Column1
        '
        Me.Column1.HeaderText = "RPM 7"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 44
        '
        'Column2
        '
        Me.Column2.HeaderText = "Vol 7"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 44
        '
        'Column3
        '
        Me.Column3.HeaderText = "RPM 8"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 44
        '
        'Column4
        '
        Me.Column4.HeaderText = "Vol 8"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 44
        '
        'Column5
        '
        Me.Column5.HeaderText = "RPM 9"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 44
        '
        'Column6
        '
        Me.Column6.HeaderText = "Vol 9"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 44
        '
        'Column7
        '
        Me.Column7.HeaderText = "RPM 10"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 44
        '
        'Column8
        '
        Me.Column8.HeaderText = "Vol 10"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 44
        '
        'lblSndAbExtPitchChartVal
        '
        Me.lblSndAbExtPitchChartVal.Location = New System.Drawing.Point(82, 150)
        Me.lblSndAbExtPitchChartVal.Name = "lblSndAbExtPitchChartVal"
        Me.lblSndAbExtPitchChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAbExtPitchChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndAbExtPitchChartVal.TabIndex = 214
        Me.lblSndAbExtPitchChartVal.Text = "0"
        '
        'lblSndAbExtPitchChart
        '
        Me.lblSndAbExtPitchChart.Location = New System.Drawing.Point(7, 149)
        Me.lblSndAbExtPitchChart.Name = "lblSndAbExtPitchChart"
        Me.lblSndAbExtPitchChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAbExtPitchChart.Size = New System.Drawing.Size(69, 14)
        Me.lblSndAbExtPitchChart.TabIndex = 212
        Me.lblSndAbExtPitchChart.Text = "AB Ext Pitch"
        '
        'numSndAbExtPitchChart
        '
        Me.numSndAbExtPitchChart.Location = New System.Drawing.Point(107, 147)
        Me.numSndAbExtPitchChart.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSndAbExtPitchChart.Name = "numSndAbExtPitchChart"
        Me.numSndAbExtPitchChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndAbExtPitchChart.TabIndex = 213
        Me.numSndAbExtPitchChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSndAbExtChartVal
        '
        Me.lblSndAbExtChartVal.Location = New System.Drawing.Point(82, 50)
        Me.lblSndAbExtChartVal.Name = "lblSndAbExtChartVal"
        Me.lblSndAbExtChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAbExtChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndAbExtChartVal.TabIndex = 185
        Me.lblSndAbExtChartVal.Text = "0"
        '
        'lblSndAbExtChart
        '
        Me.lblSndAbExtChart.Location = New System.Drawing.Point(7, 49)
        Me.lblSndAbExtChart.Name = "lblSndAbExtChart"
        Me.lblSndAbExtChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAbExtChart.Size = New System.Drawing.Size(69, 14)
        Me.lblSndAbExtChart.TabIndex = 182
        Me.lblSndAbExtChart.Text = "AB Ext Chart"
        '
        'numSndAbExtChart
        '
        Me.numSndAbExtChart.Location = New System.Drawing.Point(107, 47)
        Me.numSndAbExtChart.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSndAbExtChart.Name = "numSndAbExtChart"
        Me.numSndAbExtChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndAbExtChart.TabIndex = 184
        Me.numSndAbExtChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpSoundExternal
        '
        Me.grpSoundExternal.Controls.Add(Me.btnSndExt)
        Me.grpSoundExternal.Controls.Add(Me.dgvSndExtPitchChart)
        Me.grpSoundExternal.Controls.Add(Me.lblSndExtPitchChartVal)
        Me.grpSoundExternal.Controls.Add(Me.lblSndExtPitchChart)
        Me.grpSoundExternal.Controls.Add(Me.numSndExtPitchChart)
        Me.grpSoundExternal.Controls.Add(Me.lblSndExtChartVal)
        Me.grpSoundExternal.Controls.Add(Me.lblSndExtChart)
        Me.grpSoundExternal.Controls.Add(Me.numSndExtChart)
        Me.grpSoundExternal.Controls.Add(Me.cboSndExt)
        Me.grpSoundExternal.Controls.Add(Me.lblSndExt)
        Me.grpSoundExternal.Controls.Add(Me.txtSndExt)
        Me.grpSoundExternal.Controls.Add(Me.dgvSndExtChart)
        Me.grpSoundExternal.ForeColor = System.Drawing.Color.Black
        Me.grpSoundExternal.Location = New System.Drawing.Point(11, 3)
        Me.grpSoundExternal.Name = "grpSoundExternal"
        Me.grpSoundExternal.Size = New System.Drawing.Size(594, 245)
        Me.grpSoundExternal.TabIndex = 215
        Me.grpSoundExternal.TabStop = False
        Me.grpSoundExternal.Text = "External"
        '
        'btnSndExt
        '
        Me.btnSndExt.BackgroundImage = CType(resources.GetObject("btnSndExt.BackgroundImage"), System.Drawing.Image)
        Me.btnSndExt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndExt.Location = New System.Drawing.Point(287, 17)
        Me.btnSndExt.Name = "btnSndExt"
        Me.btnSndExt.Size = New System.Drawing.Size(24, 24)
        Me.btnSndExt.TabIndex = 217
        Me.btnSndExt.UseVisualStyleBackColor = True
        '
        'dgvSndExtPitchChart
        '
        Me.dgvSndExtPitchChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndExtPitchChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112})
        Me.dgvSndExtPitchChart.Location = New System.Drawing.Point(8, 171)
        Me.dgvSndExtPitchChart.Name = "dgvSndExtPitchChart"
        Me.dgvSndExtPitchChart.RowHeadersVisible = False
        Me.dgvSndExtPitchChart.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgvSndExtPitchChart.Size = New System.Drawing.Size(576, 64)
        Me.dgvSndExtPitchChart.TabIndex = 216
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "RPM 1"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 44
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "P 1"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 44
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "RPM 2"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 44
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "P 2"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 44
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "RPM 3"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Width = 44
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "P 3"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Width = 44
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = "RPM 4"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Width = 44
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.HeaderText = "P 4"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Width = 44
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.HeaderText = "RPM 5"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Width = 44
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.HeaderText = "P 5"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Width = 44
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.HeaderText = "RPM 6"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Width = 44
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.HeaderText = "P 6"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 44
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.HeaderText = "RPM 7"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        Me.DataGridViewTextBoxColumn105.Width = 44
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.HeaderText = "P 7"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        Me.DataGridViewTextBoxColumn106.Width = 44
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.HeaderText = "RPM 8"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        Me.DataGridViewTextBoxColumn107.Width = 44
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.HeaderText = "P 8"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        Me.DataGridViewTextBoxColumn108.Width = 44
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.HeaderText = "RPM 9"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        Me.DataGridViewTextBoxColumn109.Width = 44
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.HeaderText = "P 9"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        Me.DataGridViewTextBoxColumn110.Width = 44
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.HeaderText = "RPM 10"
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        Me.DataGridViewTextBoxColumn111.Width = 44
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.HeaderText = "P 10"
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        Me.DataGridViewTextBoxColumn112.Width = 44
        '
        'lblSndExtPitchChartVal
        '
        Me.lblSndExtPitchChartVal.Location = New System.Drawing.Point(82, 150)
        Me.lblSndExtPitchChartVal.Name = "lblSndExtPitchChartVal"
        Me.lblSndExtPitchChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndExtPitchChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndExtPitchChartVal.TabIndex = 214
        Me.lblSndExtPitchChartVal.Text = "0"
        '
        'lblSndExtPitchChart
        '
        Me.lblSndExtPitchChart.Location = New System.Drawing.Point(7, 149)
        Me.lblSndExtPitchChart.Name = "lblSndExtPitchChart"
        Me.lblSndExtPitchChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndExtPitchChart.Size = New System.Drawing.Size(69, 14)
        Me.lblSndExtPitchChart.TabIndex = 212
        Me.lblSndExtPitchChart.Text = "Ext Pitch"
        '
        'numSndExtPitchChart
        '
        Me.numSndExtPitchChart.Location = New System.Drawing.Point(107, 147)
        Me.numSndExtPitchChart.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSndExtPitchChart.Name = "numSndExtPitchChart"
        Me.numSndExtPitchChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndExtPitchChart.TabIndex = 213
        Me.numSndExtPitchChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSndExtChartVal
        '
        Me.lblSndExtChartVal.Location = New System.Drawing.Point(82, 50)
        Me.lblSndExtChartVal.Name = "lblSndExtChartVal"
        Me.lblSndExtChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndExtChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndExtChartVal.TabIndex = 185
        Me.lblSndExtChartVal.Text = "0"
        '
        'lblSndExtChart
        '
        Me.lblSndExtChart.Location = New System.Drawing.Point(7, 49)
        Me.lblSndExtChart.Name = "lblSndExtChart"
        Me.lblSndExtChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndExtChart.Size = New System.Drawing.Size(69, 14)
        Me.lblSndExtChart.TabIndex = 182
        Me.lblSndExtChart.Text = "Ext Chart"
        '
        'numSndExtChart
        '
        Me.numSndExtChart.Location = New System.Drawing.Point(107, 47)
        Me.numSndExtChart.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSndExtChart.Name = "numSndExtChart"
        Me.numSndExtChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndExtChart.TabIndex = 184
        Me.numSndExtChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboSndExt
        '
        Me.cboSndExt.FormattingEnabled = True
        Me.cboSndExt.Location = New System.Drawing.Point(81, 19)
        Me.cboSndExt.Name = "cboSndExt"
        Me.cboSndExt.Size = New System.Drawing.Size(200, 22)
        Me.cboSndExt.TabIndex = 98
        '
        'lblSndExt
        '
        Me.lblSndExt.Location = New System.Drawing.Point(5, 22)
        Me.lblSndExt.Name = "lblSndExt"
        Me.lblSndExt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndExt.Size = New System.Drawing.Size(70, 14)
        Me.lblSndExt.TabIndex = 99
        Me.lblSndExt.Text = "External"
        '
        'txtSndExt
        '
        Me.txtSndExt.Location = New System.Drawing.Point(317, 19)
        Me.txtSndExt.Name = "txtSndExt"
        Me.txtSndExt.Size = New System.Drawing.Size(267, 20)
        Me.txtSndExt.TabIndex = 100
        '
        'dgvSndExtChart
        '
        Me.dgvSndExtChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndExtChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column16})
        Me.dgvSndExtChart.Location = New System.Drawing.Point(8, 73)
        Me.dgvSndExtChart.Name = "dgvSndExtChart"
        Me.dgvSndExtChart.RowHeadersVisible = False
        Me.dgvSndExtChart.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgvSndExtChart.Size = New System.Drawing.Size(576, 64)
        Me.dgvSndExtChart.TabIndex = 215
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.HeaderText = "RPM 1"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.Width = 44
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.HeaderText = "Vol 1"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.Width = 44
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.HeaderText = "RPM 2"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.Width = 44
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.HeaderText = "Vol 2"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.Width = 44
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.HeaderText = "RPM 3"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.Width = 44
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.HeaderText = "Vol 3"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.Width = 44
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.HeaderText = "RPM 4"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.Width = 44
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.HeaderText = "Vol 4"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn92.Width = 44
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.HeaderText = "RPM 5"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        Me.DataGridViewTextBoxColumn93.Width = 44
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.HeaderText = "Vol 5"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        Me.DataGridViewTextBoxColumn94.Width = 44
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.HeaderText = "RPM 6"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        Me.DataGridViewTextBoxColumn95.Width = 44
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.HeaderText = "Vol 6"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.Width = 44
        '
        'Column9
        '
        Me.Column9.HeaderText = "RPM 7"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 44
        '
        'Column10
        '
        Me.Column10.HeaderText = "Vol 7"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 44
        '
        'Column11
        '
        Me.Column11.HeaderText = "RPM 8"
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 44
        '
        'Column12
        '
        Me.Column12.HeaderText = "Vol 8"
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 44
        '
        'Column13
        '
        Me.Column13.HeaderText = "RPM 9"
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 44
        '
        'Column14
        '
        Me.Column14.HeaderText = "Vol 9"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 44
        '
        'Column15
        '
        Me.Column15.HeaderText = "RPM 10"
        Me.Column15.Name = "Column15"
        Me.Column15.Width = 44
        '
        'Column16
        '
        Me.Column16.HeaderText = "Vol 10"
        Me.Column16.Name = "Column16"
        Me.Column16.Width = 44
        '
        'grpSoundExternal2
        '
        Me.grpSoundExternal2.Controls.Add(Me.btnSndExt2)
        Me.grpSoundExternal2.Controls.Add(Me.lblSndExt2PitchChartVal)
        Me.grpSoundExternal2.Controls.Add(Me.lblSndExt2PitchChart)
        Me.grpSoundExternal2.Controls.Add(Me.numSndExt2PitchChart)
        Me.grpSoundExternal2.Controls.Add(Me.dgvSndExt2PitchChart)
        Me.grpSoundExternal2.Controls.Add(Me.dgvSndExt2Chart)
        Me.grpSoundExternal2.Controls.Add(Me.lblSndExt2ChartVal)
        Me.grpSoundExternal2.Controls.Add(Me.lblSndExt2Chart)
        Me.grpSoundExternal2.Controls.Add(Me.numSndExt2Chart)
        Me.grpSoundExternal2.Controls.Add(Me.cboSndExt2)
        Me.grpSoundExternal2.Controls.Add(Me.lblSndExt2)
        Me.grpSoundExternal2.Controls.Add(Me.txtSndExt2)
        Me.grpSoundExternal2.ForeColor = System.Drawing.Color.Black
        Me.grpSoundExternal2.Location = New System.Drawing.Point(11, 257)
        Me.grpSoundExternal2.Name = "grpSoundExternal2"
        Me.grpSoundExternal2.Size = New System.Drawing.Size(594, 245)
        Me.grpSoundExternal2.TabIndex = 216
        Me.grpSoundExternal2.TabStop = False
        Me.grpSoundExternal2.Text = "External 2"
        '
        'btnSndExt2
        '
        Me.btnSndExt2.BackgroundImage = CType(resources.GetObject("btnSndExt2.BackgroundImage"), System.Drawing.Image)
        Me.btnSndExt2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndExt2.Location = New System.Drawing.Point(287, 17)
        Me.btnSndExt2.Name = "btnSndExt2"
        Me.btnSndExt2.Size = New System.Drawing.Size(24, 24)
        Me.btnSndExt2.TabIndex = 218
        Me.btnSndExt2.UseVisualStyleBackColor = True
        '
        'lblSndExt2PitchChartVal
        '
        Me.lblSndExt2PitchChartVal.Location = New System.Drawing.Point(82, 150)
        Me.lblSndExt2PitchChartVal.Name = "lblSndExt2PitchChartVal"
        Me.lblSndExt2PitchChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndExt2PitchChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndExt2PitchChartVal.TabIndex = 214
        Me.lblSndExt2PitchChartVal.Text = "0"
        '
        'lblSndExt2PitchChart
        '
        Me.lblSndExt2PitchChart.Location = New System.Drawing.Point(7, 149)
        Me.lblSndExt2PitchChart.Name = "lblSndExt2PitchChart"
        Me.lblSndExt2PitchChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndExt2PitchChart.Size = New System.Drawing.Size(69, 14)
        Me.lblSndExt2PitchChart.TabIndex = 212
        Me.lblSndExt2PitchChart.Text = "Ext 2 Pitch"
        '
        'numSndExt2PitchChart
        '
        Me.numSndExt2PitchChart.Location = New System.Drawing.Point(107, 147)
        Me.numSndExt2PitchChart.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSndExt2PitchChart.Name = "numSndExt2PitchChart"
        Me.numSndExt2PitchChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndExt2PitchChart.TabIndex = 213
        Me.numSndExt2PitchChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dgvSndExt2PitchChart
        '
        Me.dgvSndExt2PitchChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndExt2PitchChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122, Me.DataGridViewTextBoxColumn123, Me.DataGridViewTextBoxColumn124, Me.DataGridViewTextBoxColumn125, Me.DataGridViewTextBoxColumn126, Me.DataGridViewTextBoxColumn127, Me.DataGridViewTextBoxColumn128})
        Me.dgvSndExt2PitchChart.Location = New System.Drawing.Point(8, 171)
        Me.dgvSndExt2PitchChart.Name = "dgvSndExt2PitchChart"
        Me.dgvSndExt2PitchChart.RowHeadersVisible = False
        Me.dgvSndExt2PitchChart.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgvSndExt2PitchChart.Size = New System.Drawing.Size(576, 64)
        Me.dgvSndExt2PitchChart.TabIndex = 211
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.HeaderText = "RPM 1"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Width = 44
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.HeaderText = "P 1"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Width = 44
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.HeaderText = "RPM 2"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Width = 44
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.HeaderText = "P 2"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Width = 44
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.HeaderText = "RPM 3"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Width = 44
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.HeaderText = "P 3"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Width = 44
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.HeaderText = "RPM 4"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Width = 44
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.HeaderText = "P 4"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Width = 44
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.HeaderText = "RPM 5"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Width = 44
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.HeaderText = "P 5"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Width = 44
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.HeaderText = "RPM 6"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Width = 44
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.HeaderText = "P 6"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Width = 44
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.HeaderText = "RPM 7"
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        Me.DataGridViewTextBoxColumn121.Width = 44
        '
        'DataGridViewTextBoxColumn122
        '
        Me.DataGridViewTextBoxColumn122.HeaderText = "P 7"
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        Me.DataGridViewTextBoxColumn122.Width = 44
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.HeaderText = "RPM 8"
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        Me.DataGridViewTextBoxColumn123.Width = 44
        '
        'DataGridViewTextBoxColumn124
        '
        Me.DataGridViewTextBoxColumn124.HeaderText = "P 8"
        Me.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        Me.DataGridViewTextBoxColumn124.Width = 44
        '
        'DataGridViewTextBoxColumn125
        '
        Me.DataGridViewTextBoxColumn125.HeaderText = "RPM 9"
        Me.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        Me.DataGridViewTextBoxColumn125.Width = 44
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.HeaderText = "P 9"
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        Me.DataGridViewTextBoxColumn126.Width = 44
        '
        'DataGridViewTextBoxColumn127
        '
        Me.DataGridViewTextBoxColumn127.HeaderText = "RPM 10"
        Me.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127"
        Me.DataGridViewTextBoxColumn127.Width = 44
        '
        'DataGridViewTextBoxColumn128
        '
        Me.DataGridViewTextBoxColumn128.HeaderText = "P 10"
        Me.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        Me.DataGridViewTextBoxColumn128.Width = 44
        '
        'dgvSndExt2Chart
        '
        Me.dgvSndExt2Chart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndExt2Chart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn118, Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120})
        Me.dgvSndExt2Chart.Location = New System.Drawing.Point(8, 73)
        Me.dgvSndExt2Chart.Name = "dgvSndExt2Chart"
        Me.dgvSndExt2Chart.RowHeadersVisible = False
        Me.dgvSndExt2Chart.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgvSndExt2Chart.Size = New System.Drawing.Size(576, 64)
        Me.dgvSndExt2Chart.TabIndex = 210
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.HeaderText = "RPM 1"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.Width = 44
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.HeaderText = "Vol 1"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.Width = 44
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.HeaderText = "RPM 2"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.Width = 44
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.HeaderText = "Vol 2"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.Width = 44
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.HeaderText = "RPM 3"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.Width = 44
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.HeaderText = "Vol 3"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.Width = 44
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.HeaderText = "RPM 4"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.Width = 44
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.HeaderText = "Vol 4"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.Width = 44
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.HeaderText = "RPM 5"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.Width = 44
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.HeaderText = "Vol 5"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.Width = 44
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.HeaderText = "RPM 6"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.Width = 44
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.HeaderText = "Vol 6"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.Width = 44
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.HeaderText = "RPM 7"
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        Me.DataGridViewTextBoxColumn113.Width = 44
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.HeaderText = "Vol 7"
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        Me.DataGridViewTextBoxColumn114.Width = 44
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.HeaderText = "RPM 8"
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        Me.DataGridViewTextBoxColumn115.Width = 44
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.HeaderText = "Vol 8"
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        Me.DataGridViewTextBoxColumn116.Width = 44
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.HeaderText = "RPM 9"
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        Me.DataGridViewTextBoxColumn117.Width = 44
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.HeaderText = "Vol 9"
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        Me.DataGridViewTextBoxColumn118.Width = 44
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.HeaderText = "RPM 10"
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        Me.DataGridViewTextBoxColumn119.Width = 44
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.HeaderText = "Vol 10"
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        Me.DataGridViewTextBoxColumn120.Width = 44
        '
        'lblSndExt2ChartVal
        '
        Me.lblSndExt2ChartVal.Location = New System.Drawing.Point(82, 50)
        Me.lblSndExt2ChartVal.Name = "lblSndExt2ChartVal"
        Me.lblSndExt2ChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndExt2ChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndExt2ChartVal.TabIndex = 185
        Me.lblSndExt2ChartVal.Text = "0"
        '
        'lblSndExt2Chart
        '
        Me.lblSndExt2Chart.Location = New System.Drawing.Point(7, 49)
        Me.lblSndExt2Chart.Name = "lblSndExt2Chart"
        Me.lblSndExt2Chart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndExt2Chart.Size = New System.Drawing.Size(69, 14)
        Me.lblSndExt2Chart.TabIndex = 182
        Me.lblSndExt2Chart.Text = "Ext 2 Chart"
        '
        'numSndExt2Chart
        '
        Me.numSndExt2Chart.Location = New System.Drawing.Point(107, 47)
        Me.numSndExt2Chart.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSndExt2Chart.Name = "numSndExt2Chart"
        Me.numSndExt2Chart.Size = New System.Drawing.Size(18, 20)
        Me.numSndExt2Chart.TabIndex = 184
        Me.numSndExt2Chart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboSndExt2
        '
        Me.cboSndExt2.FormattingEnabled = True
        Me.cboSndExt2.Location = New System.Drawing.Point(81, 19)
        Me.cboSndExt2.Name = "cboSndExt2"
        Me.cboSndExt2.Size = New System.Drawing.Size(200, 22)
        Me.cboSndExt2.TabIndex = 98
        '
        'lblSndExt2
        '
        Me.lblSndExt2.Location = New System.Drawing.Point(5, 22)
        Me.lblSndExt2.Name = "lblSndExt2"
        Me.lblSndExt2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndExt2.Size = New System.Drawing.Size(70, 14)
        Me.lblSndExt2.TabIndex = 99
        Me.lblSndExt2.Text = "External 2"
        '
        'txtSndExt2
        '
        Me.txtSndExt2.Location = New System.Drawing.Point(317, 19)
        Me.txtSndExt2.Name = "txtSndExt2"
        Me.txtSndExt2.Size = New System.Drawing.Size(267, 20)
        Me.txtSndExt2.TabIndex = 100
        '
        'grpSoundExternal3
        '
        Me.grpSoundExternal3.Controls.Add(Me.btnSndExt3)
        Me.grpSoundExternal3.Controls.Add(Me.lblSndExt3PitchChartVal)
        Me.grpSoundExternal3.Controls.Add(Me.lblSndExt3PitchChart)
        Me.grpSoundExternal3.Controls.Add(Me.numSndExt3PitchChart)
        Me.grpSoundExternal3.Controls.Add(Me.dgvSndExt3PitchChart)
        Me.grpSoundExternal3.Controls.Add(Me.dgvSndExt3Chart)
        Me.grpSoundExternal3.Controls.Add(Me.lblSndExt3ChartVal)
        Me.grpSoundExternal3.Controls.Add(Me.lblSndExt3Chart)
        Me.grpSoundExternal3.Controls.Add(Me.numSndExt3Chart)
        Me.grpSoundExternal3.Controls.Add(Me.cboSndExt3)
        Me.grpSoundExternal3.Controls.Add(Me.lblSndExt3)
        Me.grpSoundExternal3.Controls.Add(Me.txtSndExt3)
        Me.grpSoundExternal3.ForeColor = System.Drawing.Color.Black
        Me.grpSoundExternal3.Location = New System.Drawing.Point(620, 3)
        Me.grpSoundExternal3.Name = "grpSoundExternal3"
        Me.grpSoundExternal3.Size = New System.Drawing.Size(594, 245)
        Me.grpSoundExternal3.TabIndex = 217
        Me.grpSoundExternal3.TabStop = False
        Me.grpSoundExternal3.Text = "External 3"
        '
        'btnSndExt3
        '
        Me.btnSndExt3.BackgroundImage = CType(resources.GetObject("btnSndExt3.BackgroundImage"), System.Drawing.Image)
        Me.btnSndExt3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndExt3.Location = New System.Drawing.Point(287, 17)
        Me.btnSndExt3.Name = "btnSndExt3"
        Me.btnSndExt3.Size = New System.Drawing.Size(24, 24)
        Me.btnSndExt3.TabIndex = 219
        Me.btnSndExt3.UseVisualStyleBackColor = True
        '
        'lblSndExt3PitchChartVal
        '
        Me.lblSndExt3PitchChartVal.Location = New System.Drawing.Point(82, 150)
        Me.lblSndExt3PitchChartVal.Name = "lblSndExt3PitchChartVal"
        Me.lblSndExt3PitchChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndExt3PitchChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndExt3PitchChartVal.TabIndex = 214
        Me.lblSndExt3PitchChartVal.Text = "0"
        '
        'lblSndExt3PitchChart
        '
        Me.lblSndExt3PitchChart.Location = New System.Drawing.Point(7, 149)
        Me.lblSndExt3PitchChart.Name = "lblSndExt3PitchChart"
        Me.lblSndExt3PitchChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndExt3PitchChart.Size = New System.Drawing.Size(69, 14)
        Me.lblSndExt3PitchChart.TabIndex = 212
        Me.lblSndExt3PitchChart.Text = "Ext 3 Pitch"
        '
        'numSndExt3PitchChart
        '
        Me.numSndExt3PitchChart.Location = New System.Drawing.Point(107, 147)
        Me.numSndExt3PitchChart.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSndExt3PitchChart.Name = "numSndExt3PitchChart"
        Me.numSndExt3PitchChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndExt3PitchChart.TabIndex = 213
        Me.numSndExt3PitchChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dgvSndExt3PitchChart
        '
        Me.dgvSndExt3PitchChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndExt3PitchChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn137, Me.DataGridViewTextBoxColumn138, Me.DataGridViewTextBoxColumn139, Me.DataGridViewTextBoxColumn140, Me.DataGridViewTextBoxColumn141, Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn144})
        Me.dgvSndExt3PitchChart.Location = New System.Drawing.Point(8, 171)
        Me.dgvSndExt3PitchChart.Name = "dgvSndExt3PitchChart"
        Me.dgvSndExt3PitchChart.RowHeadersVisible = False
        Me.dgvSndExt3PitchChart.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgvSndExt3PitchChart.Size = New System.Drawing.Size(576, 64)
        Me.dgvSndExt3PitchChart.TabIndex = 211
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.HeaderText = "RPM 1"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.Width = 44
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.HeaderText = "P 1"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.Width = 44
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.HeaderText = "RPM 2"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.Width = 44
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.HeaderText = "P 2"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.Width = 44
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.HeaderText = "RPM 3"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.Width = 44
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.HeaderText = "P 3"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.Width = 44
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.HeaderText = "RPM 4"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.Width = 44
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.HeaderText = "P 4"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.Width = 44
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.HeaderText = "RPM 5"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.Width = 44
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.HeaderText = "P 5"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.Width = 44
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.HeaderText = "RPM 6"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.Width = 44
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.HeaderText = "P 6"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.Width = 44
        '
        'DataGridViewTextBoxColumn137
        '
        Me.DataGridViewTextBoxColumn137.HeaderText = "RPM 7"
        Me.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137"
        Me.DataGridViewTextBoxColumn137.Width = 44
        '
        'DataGridViewTextBoxColumn138
        '
        Me.DataGridViewTextBoxColumn138.HeaderText = "P 7"
        Me.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138"
        Me.DataGridViewTextBoxColumn138.Width = 44
        '
        'DataGridViewTextBoxColumn139
        '
        Me.DataGridViewTextBoxColumn139.HeaderText = "RPM 8"
        Me.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        Me.DataGridViewTextBoxColumn139.Width = 44
        '
        'DataGridViewTextBoxColumn140
        '
        Me.DataGridViewTextBoxColumn140.HeaderText = "P 8"
        Me.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        Me.DataGridViewTextBoxColumn140.Width = 44
        '
        'DataGridViewTextBoxColumn141
        '
        Me.DataGridViewTextBoxColumn141.HeaderText = "RPM 9"
        Me.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        Me.DataGridViewTextBoxColumn141.Width = 44
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.HeaderText = "P 9"
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        Me.DataGridViewTextBoxColumn142.Width = 44
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.HeaderText = "RPM 10"
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        Me.DataGridViewTextBoxColumn143.Width = 44
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.HeaderText = "P 10"
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        Me.DataGridViewTextBoxColumn144.Width = 44
        '
        'dgvSndExt3Chart
        '
        Me.dgvSndExt3Chart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndExt3Chart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn129, Me.DataGridViewTextBoxColumn130, Me.DataGridViewTextBoxColumn131, Me.DataGridViewTextBoxColumn132, Me.DataGridViewTextBoxColumn133, Me.DataGridViewTextBoxColumn134, Me.DataGridViewTextBoxColumn135, Me.DataGridViewTextBoxColumn136})
        Me.dgvSndExt3Chart.Location = New System.Drawing.Point(8, 73)
        Me.dgvSndExt3Chart.Name = "dgvSndExt3Chart"
        Me.dgvSndExt3Chart.RowHeadersVisible = False
        Me.dgvSndExt3Chart.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgvSndExt3Chart.Size = New System.Drawing.Size(576, 64)
        Me.dgvSndExt3Chart.TabIndex = 210
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.HeaderText = "RPM 1"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.Width = 44
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.HeaderText = "Vol 1"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.Width = 44
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.HeaderText = "RPM 2"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.Width = 44
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.HeaderText = "Vol 2"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.Width = 44
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.HeaderText = "RPM 3"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.Width = 44
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.HeaderText = "Vol 3"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.Width = 44
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.HeaderText = "RPM 4"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.Width = 44
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.HeaderText = "Vol 4"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.Width = 44
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.HeaderText = "RPM 5"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.Width = 44
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.HeaderText = "Vol 5"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.Width = 44
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.HeaderText = "RPM 6"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.Width = 44
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.HeaderText = "Vol 6"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.Width = 44
        '
        'DataGridViewTextBoxColumn129
        '
        Me.DataGridViewTextBoxColumn129.HeaderText = "RPM 7"
        Me.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129"
        Me.DataGridViewTextBoxColumn129.Width = 44
        '
        'DataGridViewTextBoxColumn130
        '
        Me.DataGridViewTextBoxColumn130.HeaderText = "Vol 7"
        Me.DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130"
        Me.DataGridViewTextBoxColumn130.Width = 44
        '
        'DataGridViewTextBoxColumn131
        '
        Me.DataGridViewTextBoxColumn131.HeaderText = "RPM 8"
        Me.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        Me.DataGridViewTextBoxColumn131.Width = 44
        '
        'DataGridViewTextBoxColumn132
        '
        Me.DataGridViewTextBoxColumn132.HeaderText = "Vol 8"
        Me.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132"
        Me.DataGridViewTextBoxColumn132.Width = 44
        '
        'DataGridViewTextBoxColumn133
        '
        Me.DataGridViewTextBoxColumn133.HeaderText = "RPM 9"
        Me.DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133"
        Me.DataGridViewTextBoxColumn133.Width = 44
        '
        'DataGridViewTextBoxColumn134
        '
        Me.DataGridViewTextBoxColumn134.HeaderText = "Vol 9"
        Me.DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134"
        Me.DataGridViewTextBoxColumn134.Width = 44
        '
        'DataGridViewTextBoxColumn135
        '
        Me.DataGridViewTextBoxColumn135.HeaderText = "RPM 10"
        Me.DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135"
        Me.DataGridViewTextBoxColumn135.Width = 44
        '
        'DataGridViewTextBoxColumn136
        '
        Me.DataGridViewTextBoxColumn136.HeaderText = "Vol 10"
        Me.DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136"
        Me.DataGridViewTextBoxColumn136.Width = 44
        '
        'lblSndExt3ChartVal
        '
        Me.lblSndExt3ChartVal.Location = New System.Drawing.Point(82, 50)
        Me.lblSndExt3ChartVal.Name = "lblSndExt3ChartVal"
        Me.lblSndExt3ChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndExt3ChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndExt3ChartVal.TabIndex = 185
        Me.lblSndExt3ChartVal.Text = "0"
        '
        'lblSndExt3Chart
        '
        Me.lblSndExt3Chart.Location = New System.Drawing.Point(7, 49)
        Me.lblSndExt3Chart.Name = "lblSndExt3Chart"
        Me.lblSndExt3Chart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndExt3Chart.Size = New System.Drawing.Size(69, 14)
        Me.lblSndExt3Chart.TabIndex = 182
        Me.lblSndExt3Chart.Text = "Ext 3 Chart"
        '
        'numSndExt3Chart
        '
        Me.numSndExt3Chart.Location = New System.Drawing.Point(107, 47)
        Me.numSndExt3Chart.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSndExt3Chart.Name = "numSndExt3Chart"
        Me.numSndExt3Chart.Size = New System.Drawing.Size(18, 20)
        Me.numSndExt3Chart.TabIndex = 184
        Me.numSndExt3Chart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboSndExt3
        '
        Me.cboSndExt3.FormattingEnabled = True
        Me.cboSndExt3.Location = New System.Drawing.Point(81, 19)
        Me.cboSndExt3.Name = "cboSndExt3"
        Me.cboSndExt3.Size = New System.Drawing.Size(200, 22)
        Me.cboSndExt3.TabIndex = 98
        '
        'lblSndExt3
        '
        Me.lblSndExt3.Location = New System.Drawing.Point(5, 22)
        Me.lblSndExt3.Name = "lblSndExt3"
        Me.lblSndExt3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndExt3.Size = New System.Drawing.Size(70, 14)
        Me.lblSndExt3.TabIndex = 99
        Me.lblSndExt3.Text = "External 3"
        '
        'txtSndExt3
        '
        Me.txtSndExt3.Location = New System.Drawing.Point(317, 19)
        Me.txtSndExt3.Name = "txtSndExt3"
        Me.txtSndExt3.Size = New System.Drawing.Size(267, 20)
        Me.txtSndExt3.TabIndex = 100
        '
        'ttpSoundExt
        '
        Me.ttpSoundExt.AutoPopDelay = 5000
        Me.ttpSoundExt.InitialDelay = 200
        Me.ttpSoundExt.IsBalloon = True
        Me.ttpSoundExt.ReshowDelay = 100
        '
        'lblRpmVal
        '
        Me.lblRpmVal.Location = New System.Drawing.Point(1157, 528)
        Me.lblRpmVal.Name = "lblRpmVal"
        Me.lblRpmVal.Size = New System.Drawing.Size(45, 14)
        Me.lblRpmVal.TabIndex = 226
        Me.lblRpmVal.Text = "110.0%"
        Me.lblRpmVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRpm
        '
        Me.lblRpm.AutoSize = True
        Me.lblRpm.Location = New System.Drawing.Point(642, 528)
        Me.lblRpm.Name = "lblRpm"
        Me.lblRpm.Size = New System.Drawing.Size(28, 14)
        Me.lblRpm.TabIndex = 225
        Me.lblRpm.Text = "RPM"
        '
        'trbRpm
        '
        Me.trbRpm.AutoSize = False
        Me.trbRpm.Location = New System.Drawing.Point(667, 523)
        Me.trbRpm.Maximum = 110
        Me.trbRpm.Name = "trbRpm"
        Me.trbRpm.Size = New System.Drawing.Size(491, 41)
        Me.trbRpm.TabIndex = 224
        Me.trbRpm.TickFrequency = 10
        Me.trbRpm.Value = 1
        '
        'lblVolumeVal
        '
        Me.lblVolumeVal.Location = New System.Drawing.Point(656, 595)
        Me.lblVolumeVal.Name = "lblVolumeVal"
        Me.lblVolumeVal.Size = New System.Drawing.Size(86, 14)
        Me.lblVolumeVal.TabIndex = 227
        Me.lblVolumeVal.Text = "Volume: 110%"
        '
        'lblPitchValue
        '
        Me.lblPitchValue.Location = New System.Drawing.Point(799, 595)
        Me.lblPitchValue.Name = "lblPitchValue"
        Me.lblPitchValue.Size = New System.Drawing.Size(86, 14)
        Me.lblPitchValue.TabIndex = 230
        Me.lblPitchValue.Text = "Pitch: 1"
        '
        'lblThr10
        '
        Me.lblThr10.AutoSize = True
        Me.lblThr10.Location = New System.Drawing.Point(714, 554)
        Me.lblThr10.Name = "lblThr10"
        Me.lblThr10.Size = New System.Drawing.Size(19, 14)
        Me.lblThr10.TabIndex = 231
        Me.lblThr10.Text = "10"
        '
        'lblThr0
        '
        Me.lblThr0.AutoSize = True
        Me.lblThr0.Location = New System.Drawing.Point(674, 554)
        Me.lblThr0.Name = "lblThr0"
        Me.lblThr0.Size = New System.Drawing.Size(13, 14)
        Me.lblThr0.TabIndex = 232
        Me.lblThr0.Text = "0"
        '
        'lblThr20
        '
        Me.lblThr20.AutoSize = True
        Me.lblThr20.Location = New System.Drawing.Point(756, 554)
        Me.lblThr20.Name = "lblThr20"
        Me.lblThr20.Size = New System.Drawing.Size(19, 14)
        Me.lblThr20.TabIndex = 233
        Me.lblThr20.Text = "20"
        '
        'lblThr30
        '
        Me.lblThr30.AutoSize = True
        Me.lblThr30.Location = New System.Drawing.Point(799, 554)
        Me.lblThr30.Name = "lblThr30"
        Me.lblThr30.Size = New System.Drawing.Size(19, 14)
        Me.lblThr30.TabIndex = 234
        Me.lblThr30.Text = "30"
        '
        'lblThr40
        '
        Me.lblThr40.AutoSize = True
        Me.lblThr40.Location = New System.Drawing.Point(841, 554)
        Me.lblThr40.Name = "lblThr40"
        Me.lblThr40.Size = New System.Drawing.Size(19, 14)
        Me.lblThr40.TabIndex = 235
        Me.lblThr40.Text = "40"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(883, 554)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 14)
        Me.Label4.TabIndex = 236
        Me.Label4.Text = "50"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(925, 554)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 14)
        Me.Label5.TabIndex = 237
        Me.Label5.Text = "60"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(967, 554)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 14)
        Me.Label6.TabIndex = 238
        Me.Label6.Text = "70"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(1009, 554)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 14)
        Me.Label7.TabIndex = 239
        Me.Label7.Text = "80"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(1052, 554)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(19, 14)
        Me.Label8.TabIndex = 240
        Me.Label8.Text = "90"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(1090, 554)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 14)
        Me.Label9.TabIndex = 241
        Me.Label9.Text = "100"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(1133, 554)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(25, 14)
        Me.Label10.TabIndex = 242
        Me.Label10.Text = "110"
        '
        'lblThrOff
        '
        Me.lblThrOff.AutoSize = True
        Me.lblThrOff.Location = New System.Drawing.Point(669, 568)
        Me.lblThrOff.Name = "lblThrOff"
        Me.lblThrOff.Size = New System.Drawing.Size(23, 14)
        Me.lblThrOff.TabIndex = 243
        Me.lblThrOff.Text = "Off"
        '
        'lblThrIdle
        '
        Me.lblThrIdle.AutoSize = True
        Me.lblThrIdle.Location = New System.Drawing.Point(965, 568)
        Me.lblThrIdle.Name = "lblThrIdle"
        Me.lblThrIdle.Size = New System.Drawing.Size(23, 14)
        Me.lblThrIdle.TabIndex = 244
        Me.lblThrIdle.Text = "Idle"
        '
        'lblThrMil
        '
        Me.lblThrMil.AutoSize = True
        Me.lblThrMil.Location = New System.Drawing.Point(1094, 568)
        Me.lblThrMil.Name = "lblThrMil"
        Me.lblThrMil.Size = New System.Drawing.Size(19, 14)
        Me.lblThrMil.TabIndex = 245
        Me.lblThrMil.Text = "Mil"
        '
        'lblThrAb
        '
        Me.lblThrAb.AutoSize = True
        Me.lblThrAb.Location = New System.Drawing.Point(1135, 568)
        Me.lblThrAb.Name = "lblThrAb"
        Me.lblThrAb.Size = New System.Drawing.Size(22, 14)
        Me.lblThrAb.TabIndex = 246
        Me.lblThrAb.Text = "AB"
        '
        'cntSoundEngExt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.lblThrAb)
        Me.Controls.Add(Me.lblThrMil)
        Me.Controls.Add(Me.lblThrIdle)
        Me.Controls.Add(Me.lblThrOff)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblThr40)
        Me.Controls.Add(Me.lblThr30)
        Me.Controls.Add(Me.lblThr20)
        Me.Controls.Add(Me.lblThr0)
        Me.Controls.Add(Me.lblThr10)
        Me.Controls.Add(Me.lblPitchValue)
        Me.Controls.Add(Me.lblVolumeVal)
        Me.Controls.Add(Me.lblRpmVal)
        Me.Controls.Add(Me.lblRpm)
        Me.Controls.Add(Me.trbRpm)
        Me.Controls.Add(Me.grpSoundExternal3)
        Me.Controls.Add(Me.grpSoundExternal2)
        Me.Controls.Add(Me.grpSoundExternal)
        Me.Controls.Add(Me.grpSoundAbExternal)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "cntSoundEngExt"
        Me.Size = New System.Drawing.Size(1228, 622)
        Me.grpSoundAbExternal.ResumeLayout(False)
        Me.grpSoundAbExternal.PerformLayout()
        CType(Me.dgvSndAbExtPitchChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndAbExtChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndAbExtPitchChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndAbExtChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSoundExternal.ResumeLayout(False)
        Me.grpSoundExternal.PerformLayout()
        CType(Me.dgvSndExtPitchChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndExtPitchChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndExtChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndExtChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSoundExternal2.ResumeLayout(False)
        Me.grpSoundExternal2.PerformLayout()
        CType(Me.numSndExt2PitchChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndExt2PitchChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndExt2Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndExt2Chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSoundExternal3.ResumeLayout(False)
        Me.grpSoundExternal3.PerformLayout()
        CType(Me.numSndExt3PitchChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndExt3PitchChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndExt3Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndExt3Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbRpm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
