Partial Class cntSoundEngInt
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cntSoundEngInt))
        Me.txtSndAbInt2 = New System.Windows.Forms.TextBox()
        Me.lblSndAbInt2 = New System.Windows.Forms.Label()
        Me.cboSndAbInt2 = New System.Windows.Forms.ComboBox()
        Me.txtSndAbInt = New System.Windows.Forms.TextBox()
        Me.lblSndAbInt = New System.Windows.Forms.Label()
        Me.cboSndAbInt = New System.Windows.Forms.ComboBox()
        Me.txtSndInt3 = New System.Windows.Forms.TextBox()
        Me.lblSndInt3 = New System.Windows.Forms.Label()
        Me.cboSndInt3 = New System.Windows.Forms.ComboBox()
        Me.txtSndInt2 = New System.Windows.Forms.TextBox()
        Me.lblSndInt2 = New System.Windows.Forms.Label()
        Me.cboSndInt2 = New System.Windows.Forms.ComboBox()
        Me.txtSndInt = New System.Windows.Forms.TextBox()
        Me.lblSndInt = New System.Windows.Forms.Label()
        Me.cboSndInt = New System.Windows.Forms.ComboBox()
        Me.grpSoundInternal = New System.Windows.Forms.GroupBox()
        Me.dgvSndIntPitchChart = New System.Windows.Forms.DataGridView()
        Me.btnSndInt = New System.Windows.Forms.Button()
        Me.dgvSndIntChart = New System.Windows.Forms.DataGridView()
        Me.lblSndIntPitchChartVal = New System.Windows.Forms.Label()
        Me.lblSndIntPitchChart = New System.Windows.Forms.Label()
        Me.numSndIntPitchChart = New System.Windows.Forms.NumericUpDown()
        Me.lblSndIntChartVal = New System.Windows.Forms.Label()
        Me.lblSndIntChart = New System.Windows.Forms.Label()
        Me.numSndIntChart = New System.Windows.Forms.NumericUpDown()
        Me.grpSoundInternal2 = New System.Windows.Forms.GroupBox()
        Me.btnSndInt2 = New System.Windows.Forms.Button()
        Me.lblSndInt2PitchChartVal = New System.Windows.Forms.Label()
        Me.lblSndInt2PitchChart = New System.Windows.Forms.Label()
        Me.numSndInt2PitchChart = New System.Windows.Forms.NumericUpDown()
        Me.dgvSndInt2Chart = New System.Windows.Forms.DataGridView()
        Me.lblSndInt2ChartVal = New System.Windows.Forms.Label()
        Me.lblSndInt2Chart = New System.Windows.Forms.Label()
        Me.numSndInt2Chart = New System.Windows.Forms.NumericUpDown()
        Me.grpSoundInternal3 = New System.Windows.Forms.GroupBox()
        Me.btnSndInt3 = New System.Windows.Forms.Button()
        Me.lblSndInt3PitchChartVal = New System.Windows.Forms.Label()
        Me.lblSndInt3PitchChart = New System.Windows.Forms.Label()
        Me.numSndInt3PitchChart = New System.Windows.Forms.NumericUpDown()
        Me.lblSndInt3ChartVal = New System.Windows.Forms.Label()
        Me.lblSndInt3Chart = New System.Windows.Forms.Label()
        Me.numSndInt3Chart = New System.Windows.Forms.NumericUpDown()
        Me.grpSoundAbInternal = New System.Windows.Forms.GroupBox()
        Me.btnSndAbInt = New System.Windows.Forms.Button()
        Me.lblSndAbIntPitchChartVal = New System.Windows.Forms.Label()
        Me.lblSndAbIntPitchChart = New System.Windows.Forms.Label()
        Me.numSndAbIntPitchChart = New System.Windows.Forms.NumericUpDown()
        Me.lblSndAbIntChartVal = New System.Windows.Forms.Label()
        Me.lblSndAbIntChart = New System.Windows.Forms.Label()
        Me.numSndAbIntChart = New System.Windows.Forms.NumericUpDown()
        Me.grpSoundAbInternal2 = New System.Windows.Forms.GroupBox()
        Me.btnSndAbInt2 = New System.Windows.Forms.Button()
        Me.lblSndAbInt2PitchChart = New System.Windows.Forms.Label()
        Me.numSndAbInt2PitchChart = New System.Windows.Forms.NumericUpDown()
        Me.lblSndAbInt2ChartVal = New System.Windows.Forms.Label()
        Me.lblSndAbInt2Chart = New System.Windows.Forms.Label()
        Me.numSndAbInt2Chart = New System.Windows.Forms.NumericUpDown()
        Me.lblSndAbInt2PitchChartVal = New System.Windows.Forms.Label()
        Me.ttpSoundInt = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblThrAb = New System.Windows.Forms.Label()
        Me.lblThrMil = New System.Windows.Forms.Label()
        Me.lblThrIdle = New System.Windows.Forms.Label()
        Me.lblThrOff = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblThr40 = New System.Windows.Forms.Label()
        Me.lblThr30 = New System.Windows.Forms.Label()
        Me.lblThr20 = New System.Windows.Forms.Label()
        Me.lblThr0 = New System.Windows.Forms.Label()
        Me.lblThr10 = New System.Windows.Forms.Label()
        Me.lblPitchValue = New System.Windows.Forms.Label()
        Me.lblVolumeVal = New System.Windows.Forms.Label()
        Me.lblRpmVal = New System.Windows.Forms.Label()
        Me.lblRpm = New System.Windows.Forms.Label()
        Me.trbRpm = New System.Windows.Forms.TrackBar()
        Me.dgvSndInt2PitchChart = New System.Windows.Forms.DataGridView()
        Me.dgvSndInt3Chart = New System.Windows.Forms.DataGridView()
        Me.dgvSndInt3PitchChart = New System.Windows.Forms.DataGridView()
        Me.dgvSndAbIntChart = New System.Windows.Forms.DataGridView()
        Me.dgvSndAbIntPitchChart = New System.Windows.Forms.DataGridView()
        Me.dgvSndAbInt2Chart = New System.Windows.Forms.DataGridView()
        Me.dgvSndAbInt2PitchChart = New System.Windows.Forms.DataGridView()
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
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn133 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn134 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn135 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn136 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn137 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn138 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn139 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn140 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn141 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn142 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn143 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn144 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn145 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn146 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn147 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn148 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn149 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn150 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn151 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn152 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn153 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn154 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn155 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn156 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn157 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn158 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn159 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn160 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn161 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn162 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn163 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn164 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn165 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn166 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn167 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn168 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn169 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn170 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn171 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn172 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn173 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn174 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn175 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn176 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn177 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn178 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn179 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn180 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn181 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn182 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn183 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn184 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn185 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn186 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn187 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn188 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn121 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn122 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn123 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn124 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn125 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn126 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn127 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn128 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn129 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn130 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn131 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn132 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn189 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn190 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn191 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn192 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn193 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn194 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn195 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn196 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn111 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn112 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn113 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn115 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn116 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn119 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn120 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn197 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn198 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn199 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn200 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn201 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn202 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn203 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn204 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpSoundInternal.SuspendLayout()
        CType(Me.dgvSndIntPitchChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndIntChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndIntPitchChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndIntChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSoundInternal2.SuspendLayout()
        CType(Me.numSndInt2PitchChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndInt2Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndInt2Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSoundInternal3.SuspendLayout()
        CType(Me.numSndInt3PitchChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndInt3Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSoundAbInternal.SuspendLayout()
        CType(Me.numSndAbIntPitchChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndAbIntChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSoundAbInternal2.SuspendLayout()
        CType(Me.numSndAbInt2PitchChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndAbInt2Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbRpm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndInt2PitchChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndInt3Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndInt3PitchChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndAbIntChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndAbIntPitchChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndAbInt2Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndAbInt2PitchChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtSndAbInt2
        '
        Me.txtSndAbInt2.Location = New System.Drawing.Point(317, 19)
        Me.txtSndAbInt2.Name = "txtSndAbInt2"
        Me.txtSndAbInt2.Size = New System.Drawing.Size(221, 20)
        Me.txtSndAbInt2.TabIndex = 115
        '
        'lblSndAbInt2
        '
        Me.lblSndAbInt2.Location = New System.Drawing.Point(6, 22)
        Me.lblSndAbInt2.Name = "lblSndAbInt2"
        Me.lblSndAbInt2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAbInt2.Size = New System.Drawing.Size(70, 14)
        Me.lblSndAbInt2.TabIndex = 114
        Me.lblSndAbInt2.Text = "AB Internal 2"
        '
        'cboSndAbInt2
        '
        Me.cboSndAbInt2.FormattingEnabled = True
        Me.cboSndAbInt2.Location = New System.Drawing.Point(82, 19)
        Me.cboSndAbInt2.Name = "cboSndAbInt2"
        Me.cboSndAbInt2.Size = New System.Drawing.Size(200, 22)
        Me.cboSndAbInt2.TabIndex = 113
        '
        'txtSndAbInt
        '
        Me.txtSndAbInt.Location = New System.Drawing.Point(317, 19)
        Me.txtSndAbInt.Name = "txtSndAbInt"
        Me.txtSndAbInt.Size = New System.Drawing.Size(221, 20)
        Me.txtSndAbInt.TabIndex = 112
        '
        'lblSndAbInt
        '
        Me.lblSndAbInt.Location = New System.Drawing.Point(6, 22)
        Me.lblSndAbInt.Name = "lblSndAbInt"
        Me.lblSndAbInt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAbInt.Size = New System.Drawing.Size(70, 14)
        Me.lblSndAbInt.TabIndex = 111
        Me.lblSndAbInt.Text = "AB Internal 1"
        '
        'cboSndAbInt
        '
        Me.cboSndAbInt.FormattingEnabled = True
        Me.cboSndAbInt.Location = New System.Drawing.Point(82, 19)
        Me.cboSndAbInt.Name = "cboSndAbInt"
        Me.cboSndAbInt.Size = New System.Drawing.Size(200, 22)
        Me.cboSndAbInt.TabIndex = 110
        '
        'txtSndInt3
        '
        Me.txtSndInt3.Location = New System.Drawing.Point(317, 19)
        Me.txtSndInt3.Name = "txtSndInt3"
        Me.txtSndInt3.Size = New System.Drawing.Size(221, 20)
        Me.txtSndInt3.TabIndex = 109
        '
        'lblSndInt3
        '
        Me.lblSndInt3.Location = New System.Drawing.Point(6, 22)
        Me.lblSndInt3.Name = "lblSndInt3"
        Me.lblSndInt3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndInt3.Size = New System.Drawing.Size(70, 14)
        Me.lblSndInt3.TabIndex = 108
        Me.lblSndInt3.Text = "Internal 3"
        '
        'cboSndInt3
        '
        Me.cboSndInt3.FormattingEnabled = True
        Me.cboSndInt3.Location = New System.Drawing.Point(82, 19)
        Me.cboSndInt3.Name = "cboSndInt3"
        Me.cboSndInt3.Size = New System.Drawing.Size(200, 22)
        Me.cboSndInt3.TabIndex = 107
        '
        'txtSndInt2
        '
        Me.txtSndInt2.Location = New System.Drawing.Point(317, 19)
        Me.txtSndInt2.Name = "txtSndInt2"
        Me.txtSndInt2.Size = New System.Drawing.Size(221, 20)
        Me.txtSndInt2.TabIndex = 106
        '
        'lblSndInt2
        '
        Me.lblSndInt2.Location = New System.Drawing.Point(6, 22)
        Me.lblSndInt2.Name = "lblSndInt2"
        Me.lblSndInt2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndInt2.Size = New System.Drawing.Size(70, 14)
        Me.lblSndInt2.TabIndex = 105
        Me.lblSndInt2.Text = "Internal 2"
        '
        'cboSndInt2
        '
        Me.cboSndInt2.FormattingEnabled = True
        Me.cboSndInt2.Location = New System.Drawing.Point(82, 19)
        Me.cboSndInt2.Name = "cboSndInt2"
        Me.cboSndInt2.Size = New System.Drawing.Size(200, 22)
        Me.cboSndInt2.TabIndex = 104
        '
        'txtSndInt
        '
        Me.txtSndInt.Location = New System.Drawing.Point(317, 19)
        Me.txtSndInt.Name = "txtSndInt"
        Me.txtSndInt.Size = New System.Drawing.Size(221, 20)
        Me.txtSndInt.TabIndex = 103
        '
        'lblSndInt
        '
        Me.lblSndInt.Location = New System.Drawing.Point(6, 22)
        Me.lblSndInt.Name = "lblSndInt"
        Me.lblSndInt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndInt.Size = New System.Drawing.Size(70, 14)
        Me.lblSndInt.TabIndex = 102
        Me.lblSndInt.Text = "Internal 1"
        '
        'cboSndInt
        '
        Me.cboSndInt.FormattingEnabled = True
        Me.cboSndInt.Location = New System.Drawing.Point(82, 19)
        Me.cboSndInt.Name = "cboSndInt"
        Me.cboSndInt.Size = New System.Drawing.Size(200, 22)
        Me.cboSndInt.TabIndex = 101
        '
        'grpSoundInternal
        '
        Me.grpSoundInternal.Controls.Add(Me.btnSndInt)
        Me.grpSoundInternal.Controls.Add(Me.dgvSndIntChart)
        Me.grpSoundInternal.Controls.Add(Me.lblSndIntPitchChartVal)
        Me.grpSoundInternal.Controls.Add(Me.lblSndIntPitchChart)
        Me.grpSoundInternal.Controls.Add(Me.numSndIntPitchChart)
        Me.grpSoundInternal.Controls.Add(Me.lblSndIntChartVal)
        Me.grpSoundInternal.Controls.Add(Me.lblSndIntChart)
        Me.grpSoundInternal.Controls.Add(Me.numSndIntChart)
        Me.grpSoundInternal.Controls.Add(Me.cboSndInt)
        Me.grpSoundInternal.Controls.Add(Me.lblSndInt)
        Me.grpSoundInternal.Controls.Add(Me.txtSndInt)
        Me.grpSoundInternal.Controls.Add(Me.dgvSndIntPitchChart)
        Me.grpSoundInternal.ForeColor = System.Drawing.Color.Black
        Me.grpSoundInternal.Location = New System.Drawing.Point(11, 3)
        Me.grpSoundInternal.Name = "grpSoundInternal"
        Me.grpSoundInternal.Size = New System.Drawing.Size(547, 198)
        Me.grpSoundInternal.TabIndex = 216
        Me.grpSoundInternal.TabStop = False
        Me.grpSoundInternal.Text = "Internal"
        '
        'dgvSndIntPitchChart
        '
        Me.dgvSndIntPitchChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndIntPitchChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104})
        Me.dgvSndIntPitchChart.Location = New System.Drawing.Point(82, 122)
        Me.dgvSndIntPitchChart.Name = "dgvSndIntPitchChart"
        Me.dgvSndIntPitchChart.RowHeadersVisible = False
        Me.dgvSndIntPitchChart.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgvSndIntPitchChart.Size = New System.Drawing.Size(456, 64)
        Me.dgvSndIntPitchChart.TabIndex = 222
        '
        'btnSndInt
        '
        Me.btnSndInt.BackgroundImage = CType(resources.GetObject("btnSndInt.BackgroundImage"), System.Drawing.Image)
        Me.btnSndInt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndInt.Location = New System.Drawing.Point(288, 17)
        Me.btnSndInt.Name = "btnSndInt"
        Me.btnSndInt.Size = New System.Drawing.Size(24, 24)
        Me.btnSndInt.TabIndex = 218
        Me.btnSndInt.UseVisualStyleBackColor = True
        '
        'dgvSndIntChart
        '
        Me.dgvSndIntChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndIntChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8})
        Me.dgvSndIntChart.Location = New System.Drawing.Point(82, 47)
        Me.dgvSndIntChart.Name = "dgvSndIntChart"
        Me.dgvSndIntChart.RowHeadersVisible = False
        Me.dgvSndIntChart.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgvSndIntChart.Size = New System.Drawing.Size(456, 64)
        Me.dgvSndIntChart.TabIndex = 215
        '
        'lblSndIntPitchChartVal
        '
        Me.lblSndIntPitchChartVal.Location = New System.Drawing.Point(30, 144)
        Me.lblSndIntPitchChartVal.Name = "lblSndIntPitchChartVal"
        Me.lblSndIntPitchChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndIntPitchChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndIntPitchChartVal.TabIndex = 214
        Me.lblSndIntPitchChartVal.Text = "0"
        '
        'lblSndIntPitchChart
        '
        Me.lblSndIntPitchChart.Location = New System.Drawing.Point(7, 124)
        Me.lblSndIntPitchChart.Name = "lblSndIntPitchChart"
        Me.lblSndIntPitchChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndIntPitchChart.Size = New System.Drawing.Size(69, 14)
        Me.lblSndIntPitchChart.TabIndex = 212
        Me.lblSndIntPitchChart.Text = "Int Pitch"
        '
        'numSndIntPitchChart
        '
        Me.numSndIntPitchChart.Location = New System.Drawing.Point(55, 141)
        Me.numSndIntPitchChart.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSndIntPitchChart.Name = "numSndIntPitchChart"
        Me.numSndIntPitchChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndIntPitchChart.TabIndex = 213
        Me.numSndIntPitchChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSndIntChartVal
        '
        Me.lblSndIntChartVal.Location = New System.Drawing.Point(29, 69)
        Me.lblSndIntChartVal.Name = "lblSndIntChartVal"
        Me.lblSndIntChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndIntChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndIntChartVal.TabIndex = 185
        Me.lblSndIntChartVal.Text = "0"
        '
        'lblSndIntChart
        '
        Me.lblSndIntChart.Location = New System.Drawing.Point(6, 49)
        Me.lblSndIntChart.Name = "lblSndIntChart"
        Me.lblSndIntChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndIntChart.Size = New System.Drawing.Size(69, 14)
        Me.lblSndIntChart.TabIndex = 182
        Me.lblSndIntChart.Text = "Int Chart"
        '
        'numSndIntChart
        '
        Me.numSndIntChart.Location = New System.Drawing.Point(54, 66)
        Me.numSndIntChart.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSndIntChart.Name = "numSndIntChart"
        Me.numSndIntChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndIntChart.TabIndex = 184
        Me.numSndIntChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpSoundInternal2
        '
        Me.grpSoundInternal2.Controls.Add(Me.dgvSndInt2PitchChart)
        Me.grpSoundInternal2.Controls.Add(Me.btnSndInt2)
        Me.grpSoundInternal2.Controls.Add(Me.lblSndInt2PitchChartVal)
        Me.grpSoundInternal2.Controls.Add(Me.lblSndInt2PitchChart)
        Me.grpSoundInternal2.Controls.Add(Me.numSndInt2PitchChart)
        Me.grpSoundInternal2.Controls.Add(Me.lblSndInt2ChartVal)
        Me.grpSoundInternal2.Controls.Add(Me.lblSndInt2Chart)
        Me.grpSoundInternal2.Controls.Add(Me.numSndInt2Chart)
        Me.grpSoundInternal2.Controls.Add(Me.cboSndInt2)
        Me.grpSoundInternal2.Controls.Add(Me.txtSndInt2)
        Me.grpSoundInternal2.Controls.Add(Me.lblSndInt2)
        Me.grpSoundInternal2.Controls.Add(Me.dgvSndInt2Chart)
        Me.grpSoundInternal2.ForeColor = System.Drawing.Color.Black
        Me.grpSoundInternal2.Location = New System.Drawing.Point(11, 207)
        Me.grpSoundInternal2.Name = "grpSoundInternal2"
        Me.grpSoundInternal2.Size = New System.Drawing.Size(547, 198)
        Me.grpSoundInternal2.TabIndex = 217
        Me.grpSoundInternal2.TabStop = False
        Me.grpSoundInternal2.Text = "Internal 2"
        '
        'btnSndInt2
        '
        Me.btnSndInt2.BackgroundImage = CType(resources.GetObject("btnSndInt2.BackgroundImage"), System.Drawing.Image)
        Me.btnSndInt2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndInt2.Location = New System.Drawing.Point(288, 17)
        Me.btnSndInt2.Name = "btnSndInt2"
        Me.btnSndInt2.Size = New System.Drawing.Size(24, 24)
        Me.btnSndInt2.TabIndex = 218
        Me.btnSndInt2.UseVisualStyleBackColor = True
        '
        'lblSndInt2PitchChartVal
        '
        Me.lblSndInt2PitchChartVal.Location = New System.Drawing.Point(30, 144)
        Me.lblSndInt2PitchChartVal.Name = "lblSndInt2PitchChartVal"
        Me.lblSndInt2PitchChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndInt2PitchChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndInt2PitchChartVal.TabIndex = 214
        Me.lblSndInt2PitchChartVal.Text = "0"
        '
        'lblSndInt2PitchChart
        '
        Me.lblSndInt2PitchChart.Location = New System.Drawing.Point(7, 124)
        Me.lblSndInt2PitchChart.Name = "lblSndInt2PitchChart"
        Me.lblSndInt2PitchChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndInt2PitchChart.Size = New System.Drawing.Size(69, 14)
        Me.lblSndInt2PitchChart.TabIndex = 212
        Me.lblSndInt2PitchChart.Text = "Int 2 Pitch"
        '
        'numSndInt2PitchChart
        '
        Me.numSndInt2PitchChart.Location = New System.Drawing.Point(55, 141)
        Me.numSndInt2PitchChart.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSndInt2PitchChart.Name = "numSndInt2PitchChart"
        Me.numSndInt2PitchChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndInt2PitchChart.TabIndex = 213
        Me.numSndInt2PitchChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dgvSndInt2Chart
        '
        Me.dgvSndInt2Chart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndInt2Chart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn133, Me.DataGridViewTextBoxColumn134, Me.DataGridViewTextBoxColumn135, Me.DataGridViewTextBoxColumn136})
        Me.dgvSndInt2Chart.Location = New System.Drawing.Point(82, 47)
        Me.dgvSndInt2Chart.Name = "dgvSndInt2Chart"
        Me.dgvSndInt2Chart.RowHeadersVisible = False
        Me.dgvSndInt2Chart.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgvSndInt2Chart.Size = New System.Drawing.Size(456, 64)
        Me.dgvSndInt2Chart.TabIndex = 210
        '
        'lblSndInt2ChartVal
        '
        Me.lblSndInt2ChartVal.Location = New System.Drawing.Point(29, 69)
        Me.lblSndInt2ChartVal.Name = "lblSndInt2ChartVal"
        Me.lblSndInt2ChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndInt2ChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndInt2ChartVal.TabIndex = 185
        Me.lblSndInt2ChartVal.Text = "0"
        '
        'lblSndInt2Chart
        '
        Me.lblSndInt2Chart.Location = New System.Drawing.Point(7, 49)
        Me.lblSndInt2Chart.Name = "lblSndInt2Chart"
        Me.lblSndInt2Chart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndInt2Chart.Size = New System.Drawing.Size(69, 14)
        Me.lblSndInt2Chart.TabIndex = 182
        Me.lblSndInt2Chart.Text = "Int 2 Chart"
        '
        'numSndInt2Chart
        '
        Me.numSndInt2Chart.Location = New System.Drawing.Point(54, 66)
        Me.numSndInt2Chart.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSndInt2Chart.Name = "numSndInt2Chart"
        Me.numSndInt2Chart.Size = New System.Drawing.Size(18, 20)
        Me.numSndInt2Chart.TabIndex = 184
        Me.numSndInt2Chart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpSoundInternal3
        '
        Me.grpSoundInternal3.Controls.Add(Me.dgvSndInt3PitchChart)
        Me.grpSoundInternal3.Controls.Add(Me.dgvSndInt3Chart)
        Me.grpSoundInternal3.Controls.Add(Me.btnSndInt3)
        Me.grpSoundInternal3.Controls.Add(Me.lblSndInt3PitchChartVal)
        Me.grpSoundInternal3.Controls.Add(Me.lblSndInt3PitchChart)
        Me.grpSoundInternal3.Controls.Add(Me.numSndInt3PitchChart)
        Me.grpSoundInternal3.Controls.Add(Me.lblSndInt3ChartVal)
        Me.grpSoundInternal3.Controls.Add(Me.txtSndInt3)
        Me.grpSoundInternal3.Controls.Add(Me.lblSndInt3Chart)
        Me.grpSoundInternal3.Controls.Add(Me.lblSndInt3)
        Me.grpSoundInternal3.Controls.Add(Me.numSndInt3Chart)
        Me.grpSoundInternal3.Controls.Add(Me.cboSndInt3)
        Me.grpSoundInternal3.ForeColor = System.Drawing.Color.Black
        Me.grpSoundInternal3.Location = New System.Drawing.Point(11, 411)
        Me.grpSoundInternal3.Name = "grpSoundInternal3"
        Me.grpSoundInternal3.Size = New System.Drawing.Size(547, 198)
        Me.grpSoundInternal3.TabIndex = 218
        Me.grpSoundInternal3.TabStop = False
        Me.grpSoundInternal3.Text = "Internal 3"
        '
        'btnSndInt3
        '
        Me.btnSndInt3.BackgroundImage = CType(resources.GetObject("btnSndInt3.BackgroundImage"), System.Drawing.Image)
        Me.btnSndInt3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndInt3.Location = New System.Drawing.Point(288, 17)
        Me.btnSndInt3.Name = "btnSndInt3"
        Me.btnSndInt3.Size = New System.Drawing.Size(24, 24)
        Me.btnSndInt3.TabIndex = 219
        Me.btnSndInt3.UseVisualStyleBackColor = True
        '
        'lblSndInt3PitchChartVal
        '
        Me.lblSndInt3PitchChartVal.Location = New System.Drawing.Point(29, 144)
        Me.lblSndInt3PitchChartVal.Name = "lblSndInt3PitchChartVal"
        Me.lblSndInt3PitchChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndInt3PitchChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndInt3PitchChartVal.TabIndex = 214
        Me.lblSndInt3PitchChartVal.Text = "0"
        '
        'lblSndInt3PitchChart
        '
        Me.lblSndInt3PitchChart.Location = New System.Drawing.Point(7, 124)
        Me.lblSndInt3PitchChart.Name = "lblSndInt3PitchChart"
        Me.lblSndInt3PitchChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndInt3PitchChart.Size = New System.Drawing.Size(69, 14)
        Me.lblSndInt3PitchChart.TabIndex = 212
        Me.lblSndInt3PitchChart.Text = "Int 3 Pitch"
        '
        'numSndInt3PitchChart
        '
        Me.numSndInt3PitchChart.Location = New System.Drawing.Point(54, 141)
        Me.numSndInt3PitchChart.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSndInt3PitchChart.Name = "numSndInt3PitchChart"
        Me.numSndInt3PitchChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndInt3PitchChart.TabIndex = 213
        Me.numSndInt3PitchChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSndInt3ChartVal
        '
        Me.lblSndInt3ChartVal.Location = New System.Drawing.Point(29, 69)
        Me.lblSndInt3ChartVal.Name = "lblSndInt3ChartVal"
        Me.lblSndInt3ChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndInt3ChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndInt3ChartVal.TabIndex = 185
        Me.lblSndInt3ChartVal.Text = "0"
        '
        'lblSndInt3Chart
        '
        Me.lblSndInt3Chart.Location = New System.Drawing.Point(7, 49)
        Me.lblSndInt3Chart.Name = "lblSndInt3Chart"
        Me.lblSndInt3Chart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndInt3Chart.Size = New System.Drawing.Size(69, 14)
        Me.lblSndInt3Chart.TabIndex = 182
        Me.lblSndInt3Chart.Text = "Int 3 Chart"
        '
        'numSndInt3Chart
        '
        Me.numSndInt3Chart.Location = New System.Drawing.Point(54, 66)
        Me.numSndInt3Chart.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSndInt3Chart.Name = "numSndInt3Chart"
        Me.numSndInt3Chart.Size = New System.Drawing.Size(18, 20)
        Me.numSndInt3Chart.TabIndex = 184
        Me.numSndInt3Chart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpSoundAbInternal
        '
        Me.grpSoundAbInternal.Controls.Add(Me.dgvSndAbIntPitchChart)
        Me.grpSoundAbInternal.Controls.Add(Me.dgvSndAbIntChart)
        Me.grpSoundAbInternal.Controls.Add(Me.btnSndAbInt)
        Me.grpSoundAbInternal.Controls.Add(Me.lblSndAbIntPitchChartVal)
        Me.grpSoundAbInternal.Controls.Add(Me.txtSndAbInt)
        Me.grpSoundAbInternal.Controls.Add(Me.lblSndAbIntPitchChart)
        Me.grpSoundAbInternal.Controls.Add(Me.lblSndAbInt)
        Me.grpSoundAbInternal.Controls.Add(Me.numSndAbIntPitchChart)
        Me.grpSoundAbInternal.Controls.Add(Me.cboSndAbInt)
        Me.grpSoundAbInternal.Controls.Add(Me.lblSndAbIntChartVal)
        Me.grpSoundAbInternal.Controls.Add(Me.lblSndAbIntChart)
        Me.grpSoundAbInternal.Controls.Add(Me.numSndAbIntChart)
        Me.grpSoundAbInternal.ForeColor = System.Drawing.Color.Black
        Me.grpSoundAbInternal.Location = New System.Drawing.Point(580, 3)
        Me.grpSoundAbInternal.Name = "grpSoundAbInternal"
        Me.grpSoundAbInternal.Size = New System.Drawing.Size(547, 198)
        Me.grpSoundAbInternal.TabIndex = 219
        Me.grpSoundAbInternal.TabStop = False
        Me.grpSoundAbInternal.Text = "AB Internal"
        '
        'btnSndAbInt
        '
        Me.btnSndAbInt.BackgroundImage = CType(resources.GetObject("btnSndAbInt.BackgroundImage"), System.Drawing.Image)
        Me.btnSndAbInt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndAbInt.Location = New System.Drawing.Point(287, 17)
        Me.btnSndAbInt.Name = "btnSndAbInt"
        Me.btnSndAbInt.Size = New System.Drawing.Size(24, 24)
        Me.btnSndAbInt.TabIndex = 218
        Me.btnSndAbInt.UseVisualStyleBackColor = True
        '
        'lblSndAbIntPitchChartVal
        '
        Me.lblSndAbIntPitchChartVal.Location = New System.Drawing.Point(33, 144)
        Me.lblSndAbIntPitchChartVal.Name = "lblSndAbIntPitchChartVal"
        Me.lblSndAbIntPitchChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAbIntPitchChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndAbIntPitchChartVal.TabIndex = 214
        Me.lblSndAbIntPitchChartVal.Text = "0"
        '
        'lblSndAbIntPitchChart
        '
        Me.lblSndAbIntPitchChart.Location = New System.Drawing.Point(7, 124)
        Me.lblSndAbIntPitchChart.Name = "lblSndAbIntPitchChart"
        Me.lblSndAbIntPitchChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAbIntPitchChart.Size = New System.Drawing.Size(69, 14)
        Me.lblSndAbIntPitchChart.TabIndex = 212
        Me.lblSndAbIntPitchChart.Text = "AB Int Pitch"
        '
        'numSndAbIntPitchChart
        '
        Me.numSndAbIntPitchChart.Location = New System.Drawing.Point(58, 141)
        Me.numSndAbIntPitchChart.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSndAbIntPitchChart.Name = "numSndAbIntPitchChart"
        Me.numSndAbIntPitchChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndAbIntPitchChart.TabIndex = 213
        Me.numSndAbIntPitchChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSndAbIntChartVal
        '
        Me.lblSndAbIntChartVal.Location = New System.Drawing.Point(33, 69)
        Me.lblSndAbIntChartVal.Name = "lblSndAbIntChartVal"
        Me.lblSndAbIntChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAbIntChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndAbIntChartVal.TabIndex = 185
        Me.lblSndAbIntChartVal.Text = "0"
        '
        'lblSndAbIntChart
        '
        Me.lblSndAbIntChart.Location = New System.Drawing.Point(7, 49)
        Me.lblSndAbIntChart.Name = "lblSndAbIntChart"
        Me.lblSndAbIntChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAbIntChart.Size = New System.Drawing.Size(69, 14)
        Me.lblSndAbIntChart.TabIndex = 182
        Me.lblSndAbIntChart.Text = "AB Int Chart"
        '
        'numSndAbIntChart
        '
        Me.numSndAbIntChart.Location = New System.Drawing.Point(58, 66)
        Me.numSndAbIntChart.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSndAbIntChart.Name = "numSndAbIntChart"
        Me.numSndAbIntChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndAbIntChart.TabIndex = 184
        Me.numSndAbIntChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpSoundAbInternal2
        '
        Me.grpSoundAbInternal2.Controls.Add(Me.dgvSndAbInt2PitchChart)
        Me.grpSoundAbInternal2.Controls.Add(Me.dgvSndAbInt2Chart)
        Me.grpSoundAbInternal2.Controls.Add(Me.btnSndAbInt2)
        Me.grpSoundAbInternal2.Controls.Add(Me.txtSndAbInt2)
        Me.grpSoundAbInternal2.Controls.Add(Me.lblSndAbInt2)
        Me.grpSoundAbInternal2.Controls.Add(Me.cboSndAbInt2)
        Me.grpSoundAbInternal2.Controls.Add(Me.lblSndAbInt2PitchChart)
        Me.grpSoundAbInternal2.Controls.Add(Me.numSndAbInt2PitchChart)
        Me.grpSoundAbInternal2.Controls.Add(Me.lblSndAbInt2ChartVal)
        Me.grpSoundAbInternal2.Controls.Add(Me.lblSndAbInt2Chart)
        Me.grpSoundAbInternal2.Controls.Add(Me.numSndAbInt2Chart)
        Me.grpSoundAbInternal2.Controls.Add(Me.lblSndAbInt2PitchChartVal)
        Me.grpSoundAbInternal2.ForeColor = System.Drawing.Color.Black
        Me.grpSoundAbInternal2.Location = New System.Drawing.Point(580, 207)
        Me.grpSoundAbInternal2.Name = "grpSoundAbInternal2"
        Me.grpSoundAbInternal2.Size = New System.Drawing.Size(547, 198)
        Me.grpSoundAbInternal2.TabIndex = 220
        Me.grpSoundAbInternal2.TabStop = False
        Me.grpSoundAbInternal2.Text = "AB Internal 2"
        '
        'btnSndAbInt2
        '
        Me.btnSndAbInt2.BackgroundImage = CType(resources.GetObject("btnSndAbInt2.BackgroundImage"), System.Drawing.Image)
        Me.btnSndAbInt2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndAbInt2.Location = New System.Drawing.Point(287, 17)
        Me.btnSndAbInt2.Name = "btnSndAbInt2"
        Me.btnSndAbInt2.Size = New System.Drawing.Size(24, 24)
        Me.btnSndAbInt2.TabIndex = 219
        Me.btnSndAbInt2.UseVisualStyleBackColor = True
        '
        'lblSndAbInt2PitchChart
        '
        Me.lblSndAbInt2PitchChart.Location = New System.Drawing.Point(5, 124)
        Me.lblSndAbInt2PitchChart.Name = "lblSndAbInt2PitchChart"
        Me.lblSndAbInt2PitchChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAbInt2PitchChart.Size = New System.Drawing.Size(74, 14)
        Me.lblSndAbInt2PitchChart.TabIndex = 212
        Me.lblSndAbInt2PitchChart.Text = "AB Int 2  Pitch"
        '
        'numSndAbInt2PitchChart
        '
        Me.numSndAbInt2PitchChart.Location = New System.Drawing.Point(58, 144)
        Me.numSndAbInt2PitchChart.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSndAbInt2PitchChart.Name = "numSndAbInt2PitchChart"
        Me.numSndAbInt2PitchChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndAbInt2PitchChart.TabIndex = 213
        Me.numSndAbInt2PitchChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSndAbInt2ChartVal
        '
        Me.lblSndAbInt2ChartVal.Location = New System.Drawing.Point(33, 69)
        Me.lblSndAbInt2ChartVal.Name = "lblSndAbInt2ChartVal"
        Me.lblSndAbInt2ChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAbInt2ChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndAbInt2ChartVal.TabIndex = 185
        Me.lblSndAbInt2ChartVal.Text = "0"
        '
        'lblSndAbInt2Chart
        '
        Me.lblSndAbInt2Chart.Location = New System.Drawing.Point(6, 49)
        Me.lblSndAbInt2Chart.Name = "lblSndAbInt2Chart"
        Me.lblSndAbInt2Chart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAbInt2Chart.Size = New System.Drawing.Size(74, 14)
        Me.lblSndAbInt2Chart.TabIndex = 182
        Me.lblSndAbInt2Chart.Text = "AB Int 2 Chart"
        '
        'numSndAbInt2Chart
        '
        Me.numSndAbInt2Chart.Location = New System.Drawing.Point(58, 66)
        Me.numSndAbInt2Chart.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSndAbInt2Chart.Name = "numSndAbInt2Chart"
        Me.numSndAbInt2Chart.Size = New System.Drawing.Size(18, 20)
        Me.numSndAbInt2Chart.TabIndex = 184
        Me.numSndAbInt2Chart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSndAbInt2PitchChartVal
        '
        Me.lblSndAbInt2PitchChartVal.Location = New System.Drawing.Point(33, 147)
        Me.lblSndAbInt2PitchChartVal.Name = "lblSndAbInt2PitchChartVal"
        Me.lblSndAbInt2PitchChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAbInt2PitchChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndAbInt2PitchChartVal.TabIndex = 214
        Me.lblSndAbInt2PitchChartVal.Text = "0"
        '
        'ttpSoundInt
        '
        Me.ttpSoundInt.AutoPopDelay = 5000
        Me.ttpSoundInt.InitialDelay = 200
        Me.ttpSoundInt.IsBalloon = True
        Me.ttpSoundInt.ReshowDelay = 100
        '
        'lblThrAb
        '
        Me.lblThrAb.AutoSize = True
        Me.lblThrAb.Location = New System.Drawing.Point(1067, 478)
        Me.lblThrAb.Name = "lblThrAb"
        Me.lblThrAb.Size = New System.Drawing.Size(22, 14)
        Me.lblThrAb.TabIndex = 267
        Me.lblThrAb.Text = "AB"
        '
        'lblThrMil
        '
        Me.lblThrMil.AutoSize = True
        Me.lblThrMil.Location = New System.Drawing.Point(1026, 478)
        Me.lblThrMil.Name = "lblThrMil"
        Me.lblThrMil.Size = New System.Drawing.Size(19, 14)
        Me.lblThrMil.TabIndex = 266
        Me.lblThrMil.Text = "Mil"
        '
        'lblThrIdle
        '
        Me.lblThrIdle.AutoSize = True
        Me.lblThrIdle.Location = New System.Drawing.Point(897, 478)
        Me.lblThrIdle.Name = "lblThrIdle"
        Me.lblThrIdle.Size = New System.Drawing.Size(23, 14)
        Me.lblThrIdle.TabIndex = 265
        Me.lblThrIdle.Text = "Idle"
        '
        'lblThrOff
        '
        Me.lblThrOff.AutoSize = True
        Me.lblThrOff.Location = New System.Drawing.Point(601, 478)
        Me.lblThrOff.Name = "lblThrOff"
        Me.lblThrOff.Size = New System.Drawing.Size(23, 14)
        Me.lblThrOff.TabIndex = 264
        Me.lblThrOff.Text = "Off"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(1065, 464)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(25, 14)
        Me.Label10.TabIndex = 263
        Me.Label10.Text = "110"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(1022, 464)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 14)
        Me.Label9.TabIndex = 262
        Me.Label9.Text = "100"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(984, 464)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(19, 14)
        Me.Label8.TabIndex = 261
        Me.Label8.Text = "90"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(941, 464)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 14)
        Me.Label7.TabIndex = 260
        Me.Label7.Text = "80"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(899, 464)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 14)
        Me.Label6.TabIndex = 259
        Me.Label6.Text = "70"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(857, 464)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 14)
        Me.Label5.TabIndex = 258
        Me.Label5.Text = "60"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(815, 464)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 14)
        Me.Label4.TabIndex = 257
        Me.Label4.Text = "50"
        '
        'lblThr40
        '
        Me.lblThr40.AutoSize = True
        Me.lblThr40.Location = New System.Drawing.Point(773, 464)
        Me.lblThr40.Name = "lblThr40"
        Me.lblThr40.Size = New System.Drawing.Size(19, 14)
        Me.lblThr40.TabIndex = 256
        Me.lblThr40.Text = "40"
        '
        'lblThr30
        '
        Me.lblThr30.AutoSize = True
        Me.lblThr30.Location = New System.Drawing.Point(731, 464)
        Me.lblThr30.Name = "lblThr30"
        Me.lblThr30.Size = New System.Drawing.Size(19, 14)
        Me.lblThr30.TabIndex = 255
        Me.lblThr30.Text = "30"
        '
        'lblThr20
        '
        Me.lblThr20.AutoSize = True
        Me.lblThr20.Location = New System.Drawing.Point(688, 464)
        Me.lblThr20.Name = "lblThr20"
        Me.lblThr20.Size = New System.Drawing.Size(19, 14)
        Me.lblThr20.TabIndex = 254
        Me.lblThr20.Text = "20"
        '
        'lblThr0
        '
        Me.lblThr0.AutoSize = True
        Me.lblThr0.Location = New System.Drawing.Point(606, 464)
        Me.lblThr0.Name = "lblThr0"
        Me.lblThr0.Size = New System.Drawing.Size(13, 14)
        Me.lblThr0.TabIndex = 253
        Me.lblThr0.Text = "0"
        '
        'lblThr10
        '
        Me.lblThr10.AutoSize = True
        Me.lblThr10.Location = New System.Drawing.Point(646, 464)
        Me.lblThr10.Name = "lblThr10"
        Me.lblThr10.Size = New System.Drawing.Size(19, 14)
        Me.lblThr10.TabIndex = 252
        Me.lblThr10.Text = "10"
        '
        'lblPitchValue
        '
        Me.lblPitchValue.Location = New System.Drawing.Point(588, 527)
        Me.lblPitchValue.Name = "lblPitchValue"
        Me.lblPitchValue.Size = New System.Drawing.Size(86, 14)
        Me.lblPitchValue.TabIndex = 251
        Me.lblPitchValue.Text = "Pitch: 1"
        '
        'lblVolumeVal
        '
        Me.lblVolumeVal.Location = New System.Drawing.Point(588, 505)
        Me.lblVolumeVal.Name = "lblVolumeVal"
        Me.lblVolumeVal.Size = New System.Drawing.Size(86, 14)
        Me.lblVolumeVal.TabIndex = 250
        Me.lblVolumeVal.Text = "Volume: 110%"
        '
        'lblRpmVal
        '
        Me.lblRpmVal.Location = New System.Drawing.Point(1089, 438)
        Me.lblRpmVal.Name = "lblRpmVal"
        Me.lblRpmVal.Size = New System.Drawing.Size(45, 14)
        Me.lblRpmVal.TabIndex = 249
        Me.lblRpmVal.Text = "110.0%"
        Me.lblRpmVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRpm
        '
        Me.lblRpm.AutoSize = True
        Me.lblRpm.Location = New System.Drawing.Point(574, 438)
        Me.lblRpm.Name = "lblRpm"
        Me.lblRpm.Size = New System.Drawing.Size(28, 14)
        Me.lblRpm.TabIndex = 248
        Me.lblRpm.Text = "RPM"
        '
        'trbRpm
        '
        Me.trbRpm.AutoSize = False
        Me.trbRpm.Location = New System.Drawing.Point(599, 433)
        Me.trbRpm.Maximum = 110
        Me.trbRpm.Name = "trbRpm"
        Me.trbRpm.Size = New System.Drawing.Size(491, 41)
        Me.trbRpm.TabIndex = 247
        Me.trbRpm.TickFrequency = 10
        Me.trbRpm.Value = 1
        '
        'dgvSndInt2PitchChart
        '
        Me.dgvSndInt2PitchChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndInt2PitchChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn137, Me.DataGridViewTextBoxColumn138, Me.DataGridViewTextBoxColumn139, Me.DataGridViewTextBoxColumn140, Me.DataGridViewTextBoxColumn141, Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn144, Me.DataGridViewTextBoxColumn145, Me.DataGridViewTextBoxColumn146, Me.DataGridViewTextBoxColumn147, Me.DataGridViewTextBoxColumn148, Me.DataGridViewTextBoxColumn149, Me.DataGridViewTextBoxColumn150, Me.DataGridViewTextBoxColumn151, Me.DataGridViewTextBoxColumn152, Me.DataGridViewTextBoxColumn153, Me.DataGridViewTextBoxColumn154, Me.DataGridViewTextBoxColumn155, Me.DataGridViewTextBoxColumn156})
        Me.dgvSndInt2PitchChart.Location = New System.Drawing.Point(82, 120)
        Me.dgvSndInt2PitchChart.Name = "dgvSndInt2PitchChart"
        Me.dgvSndInt2PitchChart.RowHeadersVisible = False
        Me.dgvSndInt2PitchChart.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgvSndInt2PitchChart.Size = New System.Drawing.Size(456, 64)
        Me.dgvSndInt2PitchChart.TabIndex = 223
        '
        'dgvSndInt3Chart
        '
        Me.dgvSndInt3Chart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndInt3Chart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn157, Me.DataGridViewTextBoxColumn158, Me.DataGridViewTextBoxColumn159, Me.DataGridViewTextBoxColumn160, Me.DataGridViewTextBoxColumn161, Me.DataGridViewTextBoxColumn162, Me.DataGridViewTextBoxColumn163, Me.DataGridViewTextBoxColumn164})
        Me.dgvSndInt3Chart.Location = New System.Drawing.Point(82, 47)
        Me.dgvSndInt3Chart.Name = "dgvSndInt3Chart"
        Me.dgvSndInt3Chart.RowHeadersVisible = False
        Me.dgvSndInt3Chart.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgvSndInt3Chart.Size = New System.Drawing.Size(456, 64)
        Me.dgvSndInt3Chart.TabIndex = 223
        '
        'dgvSndInt3PitchChart
        '
        Me.dgvSndInt3PitchChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndInt3PitchChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn165, Me.DataGridViewTextBoxColumn166, Me.DataGridViewTextBoxColumn167, Me.DataGridViewTextBoxColumn168, Me.DataGridViewTextBoxColumn169, Me.DataGridViewTextBoxColumn170, Me.DataGridViewTextBoxColumn171, Me.DataGridViewTextBoxColumn172})
        Me.dgvSndInt3PitchChart.Location = New System.Drawing.Point(82, 120)
        Me.dgvSndInt3PitchChart.Name = "dgvSndInt3PitchChart"
        Me.dgvSndInt3PitchChart.RowHeadersVisible = False
        Me.dgvSndInt3PitchChart.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgvSndInt3PitchChart.Size = New System.Drawing.Size(456, 64)
        Me.dgvSndInt3PitchChart.TabIndex = 223
        '
        'dgvSndAbIntChart
        '
        Me.dgvSndAbIntChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndAbIntChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn173, Me.DataGridViewTextBoxColumn174, Me.DataGridViewTextBoxColumn175, Me.DataGridViewTextBoxColumn176, Me.DataGridViewTextBoxColumn177, Me.DataGridViewTextBoxColumn178, Me.DataGridViewTextBoxColumn179, Me.DataGridViewTextBoxColumn180})
        Me.dgvSndAbIntChart.Location = New System.Drawing.Point(82, 47)
        Me.dgvSndAbIntChart.Name = "dgvSndAbIntChart"
        Me.dgvSndAbIntChart.RowHeadersVisible = False
        Me.dgvSndAbIntChart.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgvSndAbIntChart.Size = New System.Drawing.Size(456, 64)
        Me.dgvSndAbIntChart.TabIndex = 223
        '
        'dgvSndAbIntPitchChart
        '
        Me.dgvSndAbIntPitchChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndAbIntPitchChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn181, Me.DataGridViewTextBoxColumn182, Me.DataGridViewTextBoxColumn183, Me.DataGridViewTextBoxColumn184, Me.DataGridViewTextBoxColumn185, Me.DataGridViewTextBoxColumn186, Me.DataGridViewTextBoxColumn187, Me.DataGridViewTextBoxColumn188})
        Me.dgvSndAbIntPitchChart.Location = New System.Drawing.Point(82, 122)
        Me.dgvSndAbIntPitchChart.Name = "dgvSndAbIntPitchChart"
        Me.dgvSndAbIntPitchChart.RowHeadersVisible = False
        Me.dgvSndAbIntPitchChart.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgvSndAbIntPitchChart.Size = New System.Drawing.Size(456, 64)
        Me.dgvSndAbIntPitchChart.TabIndex = 223
        '
        'dgvSndAbInt2Chart
        '
        Me.dgvSndAbInt2Chart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndAbInt2Chart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122, Me.DataGridViewTextBoxColumn123, Me.DataGridViewTextBoxColumn124, Me.DataGridViewTextBoxColumn125, Me.DataGridViewTextBoxColumn126, Me.DataGridViewTextBoxColumn127, Me.DataGridViewTextBoxColumn128, Me.DataGridViewTextBoxColumn129, Me.DataGridViewTextBoxColumn130, Me.DataGridViewTextBoxColumn131, Me.DataGridViewTextBoxColumn132, Me.DataGridViewTextBoxColumn189, Me.DataGridViewTextBoxColumn190, Me.DataGridViewTextBoxColumn191, Me.DataGridViewTextBoxColumn192, Me.DataGridViewTextBoxColumn193, Me.DataGridViewTextBoxColumn194, Me.DataGridViewTextBoxColumn195, Me.DataGridViewTextBoxColumn196})
        Me.dgvSndAbInt2Chart.Location = New System.Drawing.Point(82, 47)
        Me.dgvSndAbInt2Chart.Name = "dgvSndAbInt2Chart"
        Me.dgvSndAbInt2Chart.RowHeadersVisible = False
        Me.dgvSndAbInt2Chart.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgvSndAbInt2Chart.Size = New System.Drawing.Size(456, 64)
        Me.dgvSndAbInt2Chart.TabIndex = 223
        '
        'dgvSndAbInt2PitchChart
        '
        Me.dgvSndAbInt2PitchChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndAbInt2PitchChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn118, Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120, Me.DataGridViewTextBoxColumn197, Me.DataGridViewTextBoxColumn198, Me.DataGridViewTextBoxColumn199, Me.DataGridViewTextBoxColumn200, Me.DataGridViewTextBoxColumn201, Me.DataGridViewTextBoxColumn202, Me.DataGridViewTextBoxColumn203, Me.DataGridViewTextBoxColumn204})
        Me.dgvSndAbInt2PitchChart.Location = New System.Drawing.Point(82, 120)
        Me.dgvSndAbInt2PitchChart.Name = "dgvSndAbInt2PitchChart"
        Me.dgvSndAbInt2PitchChart.RowHeadersVisible = False
        Me.dgvSndAbInt2PitchChart.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgvSndAbInt2PitchChart.Size = New System.Drawing.Size(456, 64)
        Me.dgvSndAbInt2PitchChart.TabIndex = 223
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
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.HeaderText = "RPM 7"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        Me.DataGridViewTextBoxColumn105.Width = 44
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.HeaderText = "Vol 7"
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
        Me.DataGridViewTextBoxColumn108.HeaderText = "Vol 8"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        Me.DataGridViewTextBoxColumn108.Width = 44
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
        'DataGridViewTextBoxColumn137
        '
        Me.DataGridViewTextBoxColumn137.HeaderText = "RPM 1"
        Me.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137"
        Me.DataGridViewTextBoxColumn137.Width = 44
        '
        'DataGridViewTextBoxColumn138
        '
        Me.DataGridViewTextBoxColumn138.HeaderText = "P 1"
        Me.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138"
        Me.DataGridViewTextBoxColumn138.Width = 44
        '
        'DataGridViewTextBoxColumn139
        '
        Me.DataGridViewTextBoxColumn139.HeaderText = "RPM 2"
        Me.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        Me.DataGridViewTextBoxColumn139.Width = 44
        '
        'DataGridViewTextBoxColumn140
        '
        Me.DataGridViewTextBoxColumn140.HeaderText = "P 2"
        Me.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        Me.DataGridViewTextBoxColumn140.Width = 44
        '
        'DataGridViewTextBoxColumn141
        '
        Me.DataGridViewTextBoxColumn141.HeaderText = "RPM 3"
        Me.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        Me.DataGridViewTextBoxColumn141.Width = 44
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.HeaderText = "P 3"
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        Me.DataGridViewTextBoxColumn142.Width = 44
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.HeaderText = "RPM 4"
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        Me.DataGridViewTextBoxColumn143.Width = 44
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.HeaderText = "P 4"
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        Me.DataGridViewTextBoxColumn144.Width = 44
        '
        'DataGridViewTextBoxColumn145
        '
        Me.DataGridViewTextBoxColumn145.HeaderText = "RPM 5"
        Me.DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145"
        Me.DataGridViewTextBoxColumn145.Width = 44
        '
        'DataGridViewTextBoxColumn146
        '
        Me.DataGridViewTextBoxColumn146.HeaderText = "P 5"
        Me.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146"
        Me.DataGridViewTextBoxColumn146.Width = 44
        '
        'DataGridViewTextBoxColumn147
        '
        Me.DataGridViewTextBoxColumn147.HeaderText = "RPM 6"
        Me.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147"
        Me.DataGridViewTextBoxColumn147.Width = 44
        '
        'DataGridViewTextBoxColumn148
        '
        Me.DataGridViewTextBoxColumn148.HeaderText = "P 6"
        Me.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148"
        Me.DataGridViewTextBoxColumn148.Width = 44
        '
        'DataGridViewTextBoxColumn149
        '
        Me.DataGridViewTextBoxColumn149.HeaderText = "RPM 7"
        Me.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149"
        Me.DataGridViewTextBoxColumn149.Width = 44
        '
        'DataGridViewTextBoxColumn150
        '
        Me.DataGridViewTextBoxColumn150.HeaderText = "P 7"
        Me.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150"
        Me.DataGridViewTextBoxColumn150.Width = 44
        '
        'DataGridViewTextBoxColumn151
        '
        Me.DataGridViewTextBoxColumn151.HeaderText = "RPM 8"
        Me.DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151"
        Me.DataGridViewTextBoxColumn151.Width = 44
        '
        'DataGridViewTextBoxColumn152
        '
        Me.DataGridViewTextBoxColumn152.HeaderText = "P 8"
        Me.DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152"
        Me.DataGridViewTextBoxColumn152.Width = 44
        '
        'DataGridViewTextBoxColumn153
        '
        Me.DataGridViewTextBoxColumn153.HeaderText = "RPM 9"
        Me.DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153"
        Me.DataGridViewTextBoxColumn153.Width = 44
        '
        'DataGridViewTextBoxColumn154
        '
        Me.DataGridViewTextBoxColumn154.HeaderText = "P 9"
        Me.DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154"
        Me.DataGridViewTextBoxColumn154.Width = 44
        '
        'DataGridViewTextBoxColumn155
        '
        Me.DataGridViewTextBoxColumn155.HeaderText = "RPM 10"
        Me.DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155"
        Me.DataGridViewTextBoxColumn155.Width = 44
        '
        'DataGridViewTextBoxColumn156
        '
        Me.DataGridViewTextBoxColumn156.HeaderText = "P 10"
        Me.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        Me.DataGridViewTextBoxColumn156.Width = 44
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.HeaderText = "RPM 1"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Width = 44
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.HeaderText = "Vol 1"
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
        Me.DataGridViewTextBoxColumn40.HeaderText = "Vol 2"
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
        Me.DataGridViewTextBoxColumn42.HeaderText = "Vol 3"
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
        Me.DataGridViewTextBoxColumn44.HeaderText = "Vol 4"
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
        Me.DataGridViewTextBoxColumn46.HeaderText = "Vol 5"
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
        Me.DataGridViewTextBoxColumn48.HeaderText = "Vol 6"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Width = 44
        '
        'DataGridViewTextBoxColumn157
        '
        Me.DataGridViewTextBoxColumn157.HeaderText = "RPM 7"
        Me.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157"
        Me.DataGridViewTextBoxColumn157.Width = 44
        '
        'DataGridViewTextBoxColumn158
        '
        Me.DataGridViewTextBoxColumn158.HeaderText = "Vol 7"
        Me.DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158"
        Me.DataGridViewTextBoxColumn158.Width = 44
        '
        'DataGridViewTextBoxColumn159
        '
        Me.DataGridViewTextBoxColumn159.HeaderText = "RPM 8"
        Me.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159"
        Me.DataGridViewTextBoxColumn159.Width = 44
        '
        'DataGridViewTextBoxColumn160
        '
        Me.DataGridViewTextBoxColumn160.HeaderText = "Vol 8"
        Me.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160"
        Me.DataGridViewTextBoxColumn160.Width = 44
        '
        'DataGridViewTextBoxColumn161
        '
        Me.DataGridViewTextBoxColumn161.HeaderText = "RPM 9"
        Me.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161"
        Me.DataGridViewTextBoxColumn161.Width = 44
        '
        'DataGridViewTextBoxColumn162
        '
        Me.DataGridViewTextBoxColumn162.HeaderText = "Vol 9"
        Me.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162"
        Me.DataGridViewTextBoxColumn162.Width = 44
        '
        'DataGridViewTextBoxColumn163
        '
        Me.DataGridViewTextBoxColumn163.HeaderText = "RPM 10"
        Me.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163"
        Me.DataGridViewTextBoxColumn163.Width = 44
        '
        'DataGridViewTextBoxColumn164
        '
        Me.DataGridViewTextBoxColumn164.HeaderText = "Vol 10"
        Me.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164"
        Me.DataGridViewTextBoxColumn164.Width = 44
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.HeaderText = "RPM 1"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.Width = 44
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.HeaderText = "P 1"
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
        Me.DataGridViewTextBoxColumn76.HeaderText = "P 2"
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
        Me.DataGridViewTextBoxColumn78.HeaderText = "P 3"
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
        Me.DataGridViewTextBoxColumn80.HeaderText = "P 4"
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
        Me.DataGridViewTextBoxColumn82.HeaderText = "P 5"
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
        Me.DataGridViewTextBoxColumn84.HeaderText = "P 6"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.Width = 44
        '
        'DataGridViewTextBoxColumn165
        '
        Me.DataGridViewTextBoxColumn165.HeaderText = "RPM 7"
        Me.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165"
        Me.DataGridViewTextBoxColumn165.Width = 44
        '
        'DataGridViewTextBoxColumn166
        '
        Me.DataGridViewTextBoxColumn166.HeaderText = "P 7"
        Me.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166"
        Me.DataGridViewTextBoxColumn166.Width = 44
        '
        'DataGridViewTextBoxColumn167
        '
        Me.DataGridViewTextBoxColumn167.HeaderText = "RPM 8"
        Me.DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167"
        Me.DataGridViewTextBoxColumn167.Width = 44
        '
        'DataGridViewTextBoxColumn168
        '
        Me.DataGridViewTextBoxColumn168.HeaderText = "P 8"
        Me.DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168"
        Me.DataGridViewTextBoxColumn168.Width = 44
        '
        'DataGridViewTextBoxColumn169
        '
        Me.DataGridViewTextBoxColumn169.HeaderText = "RPM 9"
        Me.DataGridViewTextBoxColumn169.Name = "DataGridViewTextBoxColumn169"
        Me.DataGridViewTextBoxColumn169.Width = 44
        '
        'DataGridViewTextBoxColumn170
        '
        Me.DataGridViewTextBoxColumn170.HeaderText = "P 9"
        Me.DataGridViewTextBoxColumn170.Name = "DataGridViewTextBoxColumn170"
        Me.DataGridViewTextBoxColumn170.Width = 44
        '
        'DataGridViewTextBoxColumn171
        '
        Me.DataGridViewTextBoxColumn171.HeaderText = "RPM 10"
        Me.DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171"
        Me.DataGridViewTextBoxColumn171.Width = 44
        '
        'DataGridViewTextBoxColumn172
        '
        Me.DataGridViewTextBoxColumn172.HeaderText = "P 10"
        Me.DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172"
        Me.DataGridViewTextBoxColumn172.Width = 44
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.HeaderText = "RPM 1"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.Width = 44
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.HeaderText = "Vol 1"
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
        Me.DataGridViewTextBoxColumn64.HeaderText = "Vol 2"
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
        Me.DataGridViewTextBoxColumn66.HeaderText = "Vol 3"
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
        Me.DataGridViewTextBoxColumn68.HeaderText = "Vol 4"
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
        Me.DataGridViewTextBoxColumn70.HeaderText = "Vol 5"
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
        Me.DataGridViewTextBoxColumn72.HeaderText = "Vol 6"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.Width = 44
        '
        'DataGridViewTextBoxColumn173
        '
        Me.DataGridViewTextBoxColumn173.HeaderText = "RPM 7"
        Me.DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173"
        Me.DataGridViewTextBoxColumn173.Width = 44
        '
        'DataGridViewTextBoxColumn174
        '
        Me.DataGridViewTextBoxColumn174.HeaderText = "Vol 7"
        Me.DataGridViewTextBoxColumn174.Name = "DataGridViewTextBoxColumn174"
        Me.DataGridViewTextBoxColumn174.Width = 44
        '
        'DataGridViewTextBoxColumn175
        '
        Me.DataGridViewTextBoxColumn175.HeaderText = "RPM 8"
        Me.DataGridViewTextBoxColumn175.Name = "DataGridViewTextBoxColumn175"
        Me.DataGridViewTextBoxColumn175.Width = 44
        '
        'DataGridViewTextBoxColumn176
        '
        Me.DataGridViewTextBoxColumn176.HeaderText = "Vol 8"
        Me.DataGridViewTextBoxColumn176.Name = "DataGridViewTextBoxColumn176"
        Me.DataGridViewTextBoxColumn176.Width = 44
        '
        'DataGridViewTextBoxColumn177
        '
        Me.DataGridViewTextBoxColumn177.HeaderText = "RPM 9"
        Me.DataGridViewTextBoxColumn177.Name = "DataGridViewTextBoxColumn177"
        Me.DataGridViewTextBoxColumn177.Width = 44
        '
        'DataGridViewTextBoxColumn178
        '
        Me.DataGridViewTextBoxColumn178.HeaderText = "Vol 9"
        Me.DataGridViewTextBoxColumn178.Name = "DataGridViewTextBoxColumn178"
        Me.DataGridViewTextBoxColumn178.Width = 44
        '
        'DataGridViewTextBoxColumn179
        '
        Me.DataGridViewTextBoxColumn179.HeaderText = "RPM 10"
        Me.DataGridViewTextBoxColumn179.Name = "DataGridViewTextBoxColumn179"
        Me.DataGridViewTextBoxColumn179.Width = 44
        '
        'DataGridViewTextBoxColumn180
        '
        Me.DataGridViewTextBoxColumn180.HeaderText = "Vol 10"
        Me.DataGridViewTextBoxColumn180.Name = "DataGridViewTextBoxColumn180"
        Me.DataGridViewTextBoxColumn180.Width = 44
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "RPM 1"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 44
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "P 1"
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
        Me.DataGridViewTextBoxColumn16.HeaderText = "P 2"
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
        Me.DataGridViewTextBoxColumn18.HeaderText = "P 3"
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
        Me.DataGridViewTextBoxColumn20.HeaderText = "P 4"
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
        Me.DataGridViewTextBoxColumn22.HeaderText = "P 5"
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
        Me.DataGridViewTextBoxColumn24.HeaderText = "P 6"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 44
        '
        'DataGridViewTextBoxColumn181
        '
        Me.DataGridViewTextBoxColumn181.HeaderText = "RPM 7"
        Me.DataGridViewTextBoxColumn181.Name = "DataGridViewTextBoxColumn181"
        Me.DataGridViewTextBoxColumn181.Width = 44
        '
        'DataGridViewTextBoxColumn182
        '
        Me.DataGridViewTextBoxColumn182.HeaderText = "P 7"
        Me.DataGridViewTextBoxColumn182.Name = "DataGridViewTextBoxColumn182"
        Me.DataGridViewTextBoxColumn182.Width = 44
        '
        'DataGridViewTextBoxColumn183
        '
        Me.DataGridViewTextBoxColumn183.HeaderText = "RPM 8"
        Me.DataGridViewTextBoxColumn183.Name = "DataGridViewTextBoxColumn183"
        Me.DataGridViewTextBoxColumn183.Width = 44
        '
        'DataGridViewTextBoxColumn184
        '
        Me.DataGridViewTextBoxColumn184.HeaderText = "P 8"
        Me.DataGridViewTextBoxColumn184.Name = "DataGridViewTextBoxColumn184"
        Me.DataGridViewTextBoxColumn184.Width = 44
        '
        'DataGridViewTextBoxColumn185
        '
        Me.DataGridViewTextBoxColumn185.HeaderText = "RPM 9"
        Me.DataGridViewTextBoxColumn185.Name = "DataGridViewTextBoxColumn185"
        Me.DataGridViewTextBoxColumn185.Width = 44
        '
        'DataGridViewTextBoxColumn186
        '
        Me.DataGridViewTextBoxColumn186.HeaderText = "P 9"
        Me.DataGridViewTextBoxColumn186.Name = "DataGridViewTextBoxColumn186"
        Me.DataGridViewTextBoxColumn186.Width = 44
        '
        'DataGridViewTextBoxColumn187
        '
        Me.DataGridViewTextBoxColumn187.HeaderText = "RPM 10"
        Me.DataGridViewTextBoxColumn187.Name = "DataGridViewTextBoxColumn187"
        Me.DataGridViewTextBoxColumn187.Width = 44
        '
        'DataGridViewTextBoxColumn188
        '
        Me.DataGridViewTextBoxColumn188.HeaderText = "P 10"
        Me.DataGridViewTextBoxColumn188.Name = "DataGridViewTextBoxColumn188"
        Me.DataGridViewTextBoxColumn188.Width = 44
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.HeaderText = "RPM 1"
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        Me.DataGridViewTextBoxColumn121.Width = 44
        '
        'DataGridViewTextBoxColumn122
        '
        Me.DataGridViewTextBoxColumn122.HeaderText = "Vol 1"
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        Me.DataGridViewTextBoxColumn122.Width = 44
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.HeaderText = "RPM 2"
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        Me.DataGridViewTextBoxColumn123.Width = 44
        '
        'DataGridViewTextBoxColumn124
        '
        Me.DataGridViewTextBoxColumn124.HeaderText = "Vol 2"
        Me.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        Me.DataGridViewTextBoxColumn124.Width = 44
        '
        'DataGridViewTextBoxColumn125
        '
        Me.DataGridViewTextBoxColumn125.HeaderText = "RPM 3"
        Me.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        Me.DataGridViewTextBoxColumn125.Width = 44
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.HeaderText = "Vol 3"
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        Me.DataGridViewTextBoxColumn126.Width = 44
        '
        'DataGridViewTextBoxColumn127
        '
        Me.DataGridViewTextBoxColumn127.HeaderText = "RPM 4"
        Me.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127"
        Me.DataGridViewTextBoxColumn127.Width = 44
        '
        'DataGridViewTextBoxColumn128
        '
        Me.DataGridViewTextBoxColumn128.HeaderText = "Vol 4"
        Me.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        Me.DataGridViewTextBoxColumn128.Width = 44
        '
        'DataGridViewTextBoxColumn129
        '
        Me.DataGridViewTextBoxColumn129.HeaderText = "RPM 5"
        Me.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129"
        Me.DataGridViewTextBoxColumn129.Width = 44
        '
        'DataGridViewTextBoxColumn130
        '
        Me.DataGridViewTextBoxColumn130.HeaderText = "Vol 5"
        Me.DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130"
        Me.DataGridViewTextBoxColumn130.Width = 44
        '
        'DataGridViewTextBoxColumn131
        '
        Me.DataGridViewTextBoxColumn131.HeaderText = "RPM 6"
        Me.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        Me.DataGridViewTextBoxColumn131.Width = 44
        '
        'DataGridViewTextBoxColumn132
        '
        Me.DataGridViewTextBoxColumn132.HeaderText = "Vol 6"
        Me.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132"
        Me.DataGridViewTextBoxColumn132.Width = 44
        '
        'DataGridViewTextBoxColumn189
        '
        Me.DataGridViewTextBoxColumn189.HeaderText = "RPM 7"
        Me.DataGridViewTextBoxColumn189.Name = "DataGridViewTextBoxColumn189"
        Me.DataGridViewTextBoxColumn189.Width = 44
        '
        'DataGridViewTextBoxColumn190
        '
        Me.DataGridViewTextBoxColumn190.HeaderText = "Vol 7"
        Me.DataGridViewTextBoxColumn190.Name = "DataGridViewTextBoxColumn190"
        Me.DataGridViewTextBoxColumn190.Width = 44
        '
        'DataGridViewTextBoxColumn191
        '
        Me.DataGridViewTextBoxColumn191.HeaderText = "RPM 8"
        Me.DataGridViewTextBoxColumn191.Name = "DataGridViewTextBoxColumn191"
        Me.DataGridViewTextBoxColumn191.Width = 44
        '
        'DataGridViewTextBoxColumn192
        '
        Me.DataGridViewTextBoxColumn192.HeaderText = "Vol 8"
        Me.DataGridViewTextBoxColumn192.Name = "DataGridViewTextBoxColumn192"
        Me.DataGridViewTextBoxColumn192.Width = 44
        '
        'DataGridViewTextBoxColumn193
        '
        Me.DataGridViewTextBoxColumn193.HeaderText = "RPM 9"
        Me.DataGridViewTextBoxColumn193.Name = "DataGridViewTextBoxColumn193"
        Me.DataGridViewTextBoxColumn193.Width = 44
        '
        'DataGridViewTextBoxColumn194
        '
        Me.DataGridViewTextBoxColumn194.HeaderText = "Vol 9"
        Me.DataGridViewTextBoxColumn194.Name = "DataGridViewTextBoxColumn194"
        Me.DataGridViewTextBoxColumn194.Width = 44
        '
        'DataGridViewTextBoxColumn195
        '
        Me.DataGridViewTextBoxColumn195.HeaderText = "RPM 10"
        Me.DataGridViewTextBoxColumn195.Name = "DataGridViewTextBoxColumn195"
        Me.DataGridViewTextBoxColumn195.Width = 44
        '
        'DataGridViewTextBoxColumn196
        '
        Me.DataGridViewTextBoxColumn196.HeaderText = "Vol 10"
        Me.DataGridViewTextBoxColumn196.Name = "DataGridViewTextBoxColumn196"
        Me.DataGridViewTextBoxColumn196.Width = 44
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.HeaderText = "RPM 1"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        Me.DataGridViewTextBoxColumn109.Width = 44
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.HeaderText = "P 1"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        Me.DataGridViewTextBoxColumn110.Width = 44
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.HeaderText = "RPM 2"
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        Me.DataGridViewTextBoxColumn111.Width = 44
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.HeaderText = "P 2"
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        Me.DataGridViewTextBoxColumn112.Width = 44
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.HeaderText = "RPM 3"
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        Me.DataGridViewTextBoxColumn113.Width = 44
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.HeaderText = "P 3"
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        Me.DataGridViewTextBoxColumn114.Width = 44
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.HeaderText = "RPM 4"
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        Me.DataGridViewTextBoxColumn115.Width = 44
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.HeaderText = "P 4"
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        Me.DataGridViewTextBoxColumn116.Width = 44
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.HeaderText = "RPM 5"
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        Me.DataGridViewTextBoxColumn117.Width = 44
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.HeaderText = "P 5"
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        Me.DataGridViewTextBoxColumn118.Width = 44
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.HeaderText = "RPM 6"
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        Me.DataGridViewTextBoxColumn119.Width = 44
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.HeaderText = "P 6"
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        Me.DataGridViewTextBoxColumn120.Width = 44
        '
        'DataGridViewTextBoxColumn197
        '
        Me.DataGridViewTextBoxColumn197.HeaderText = "RPM 7"
        Me.DataGridViewTextBoxColumn197.Name = "DataGridViewTextBoxColumn197"
        Me.DataGridViewTextBoxColumn197.Width = 44
        '
        'DataGridViewTextBoxColumn198
        '
        Me.DataGridViewTextBoxColumn198.HeaderText = "P 7"
        Me.DataGridViewTextBoxColumn198.Name = "DataGridViewTextBoxColumn198"
        Me.DataGridViewTextBoxColumn198.Width = 44
        '
        'DataGridViewTextBoxColumn199
        '
        Me.DataGridViewTextBoxColumn199.HeaderText = "RPM 8"
        Me.DataGridViewTextBoxColumn199.Name = "DataGridViewTextBoxColumn199"
        Me.DataGridViewTextBoxColumn199.Width = 44
        '
        'DataGridViewTextBoxColumn200
        '
        Me.DataGridViewTextBoxColumn200.HeaderText = "P 8"
        Me.DataGridViewTextBoxColumn200.Name = "DataGridViewTextBoxColumn200"
        Me.DataGridViewTextBoxColumn200.Width = 44
        '
        'DataGridViewTextBoxColumn201
        '
        Me.DataGridViewTextBoxColumn201.HeaderText = "RPM 9"
        Me.DataGridViewTextBoxColumn201.Name = "DataGridViewTextBoxColumn201"
        Me.DataGridViewTextBoxColumn201.Width = 44
        '
        'DataGridViewTextBoxColumn202
        '
        Me.DataGridViewTextBoxColumn202.HeaderText = "P 9"
        Me.DataGridViewTextBoxColumn202.Name = "DataGridViewTextBoxColumn202"
        Me.DataGridViewTextBoxColumn202.Width = 44
        '
        'DataGridViewTextBoxColumn203
        '
        Me.DataGridViewTextBoxColumn203.HeaderText = "RPM 10"
        Me.DataGridViewTextBoxColumn203.Name = "DataGridViewTextBoxColumn203"
        Me.DataGridViewTextBoxColumn203.Width = 44
        '
        'DataGridViewTextBoxColumn204
        '
        Me.DataGridViewTextBoxColumn204.HeaderText = "P 10"
        Me.DataGridViewTextBoxColumn204.Name = "DataGridViewTextBoxColumn204"
        Me.DataGridViewTextBoxColumn204.Width = 44
        '
        'cntSoundEngInt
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
        Me.Controls.Add(Me.grpSoundAbInternal2)
        Me.Controls.Add(Me.grpSoundAbInternal)
        Me.Controls.Add(Me.grpSoundInternal3)
        Me.Controls.Add(Me.grpSoundInternal2)
        Me.Controls.Add(Me.grpSoundInternal)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "cntSoundEngInt"
        Me.Size = New System.Drawing.Size(1228, 622)
        Me.grpSoundInternal.ResumeLayout(False)
        Me.grpSoundInternal.PerformLayout()
        CType(Me.dgvSndIntPitchChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndIntChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndIntPitchChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndIntChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSoundInternal2.ResumeLayout(False)
        Me.grpSoundInternal2.PerformLayout()
        CType(Me.numSndInt2PitchChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndInt2Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndInt2Chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSoundInternal3.ResumeLayout(False)
        Me.grpSoundInternal3.PerformLayout()
        CType(Me.numSndInt3PitchChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndInt3Chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSoundAbInternal.ResumeLayout(False)
        Me.grpSoundAbInternal.PerformLayout()
        CType(Me.numSndAbIntPitchChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndAbIntChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSoundAbInternal2.ResumeLayout(False)
        Me.grpSoundAbInternal2.PerformLayout()
        CType(Me.numSndAbInt2PitchChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndAbInt2Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbRpm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndInt2PitchChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndInt3Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndInt3PitchChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndAbIntChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndAbIntPitchChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndAbInt2Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndAbInt2PitchChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
