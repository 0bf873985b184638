Partial Public Class cntSoundAero
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.grpSoundAero1 = New System.Windows.Forms.GroupBox()
        Me.dgvSndAero1GChart = New System.Windows.Forms.DataGridView()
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
        Me.lblSndAero1GChartVal = New System.Windows.Forms.Label()
        Me.lblSndAero1GChart = New System.Windows.Forms.Label()
        Me.numSndAero1GChart = New System.Windows.Forms.NumericUpDown()
        Me.dgvSndAero1SpeedChart = New System.Windows.Forms.DataGridView()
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
        Me.dgvSndAero1AOAChart = New System.Windows.Forms.DataGridView()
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
        Me.lblSndAero1SpeedChartVal = New System.Windows.Forms.Label()
        Me.lblSndAero1SpeedChart = New System.Windows.Forms.Label()
        Me.numSndAero1SpeedChart = New System.Windows.Forms.NumericUpDown()
        Me.lblSndAero1AOAChartVal = New System.Windows.Forms.Label()
        Me.lblSndAero1AOAChart = New System.Windows.Forms.Label()
        Me.numSndAero1AOAChart = New System.Windows.Forms.NumericUpDown()
        Me.cboSndAero1 = New System.Windows.Forms.ComboBox()
        Me.lblSndAero1 = New System.Windows.Forms.Label()
        Me.txtSndAero1 = New System.Windows.Forms.TextBox()
        Me.grpSoundAero2 = New System.Windows.Forms.GroupBox()
        Me.dgvSndAero2GChart = New System.Windows.Forms.DataGridView()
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
        Me.lblSndAero2GChartVal = New System.Windows.Forms.Label()
        Me.lblSndAero2GChart = New System.Windows.Forms.Label()
        Me.numSndAero2GChart = New System.Windows.Forms.NumericUpDown()
        Me.dgvSndAero2SpeedChart = New System.Windows.Forms.DataGridView()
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
        Me.dgvSndAero2AOAChart = New System.Windows.Forms.DataGridView()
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
        Me.lblSndAero2SpeedChartVal = New System.Windows.Forms.Label()
        Me.lblSndAero2SpeedChart = New System.Windows.Forms.Label()
        Me.numSndAero2SpeedChart = New System.Windows.Forms.NumericUpDown()
        Me.lblSndAero2AOAChartVal = New System.Windows.Forms.Label()
        Me.lblSndAero2AOAChart = New System.Windows.Forms.Label()
        Me.numSndAero2AOAChart = New System.Windows.Forms.NumericUpDown()
        Me.cboSndAero2 = New System.Windows.Forms.ComboBox()
        Me.lblSndAero2 = New System.Windows.Forms.Label()
        Me.txtSndAero2 = New System.Windows.Forms.TextBox()
        Me.grpSoundAero3 = New System.Windows.Forms.GroupBox()
        Me.dgvSndAero3GChart = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblSndAero3GChartVal = New System.Windows.Forms.Label()
        Me.lblSndAero3GChart = New System.Windows.Forms.Label()
        Me.numSndAero3GChart = New System.Windows.Forms.NumericUpDown()
        Me.dgvSndAero3SpeedChart = New System.Windows.Forms.DataGridView()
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
        Me.dgvSndAero3AOAChart = New System.Windows.Forms.DataGridView()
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
        Me.lblSndAero3SpeedChartVal = New System.Windows.Forms.Label()
        Me.lblSndAero3SpeedChart = New System.Windows.Forms.Label()
        Me.numSndAero3SpeedChart = New System.Windows.Forms.NumericUpDown()
        Me.lblSndAero3AOAChartVal = New System.Windows.Forms.Label()
        Me.lblSndAero3AOAChart = New System.Windows.Forms.Label()
        Me.numSndAero3AOAChart = New System.Windows.Forms.NumericUpDown()
        Me.cboSndAero3 = New System.Windows.Forms.ComboBox()
        Me.lblSndAero3 = New System.Windows.Forms.Label()
        Me.txtSndAero3 = New System.Windows.Forms.TextBox()
        Me.grpSoundAero4 = New System.Windows.Forms.GroupBox()
        Me.dgvSndAero4GChart = New System.Windows.Forms.DataGridView()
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
        Me.lblSndAero4GChartVal = New System.Windows.Forms.Label()
        Me.lblSndAero4GChart = New System.Windows.Forms.Label()
        Me.numSndAero4GChart = New System.Windows.Forms.NumericUpDown()
        Me.dgvSndAero4SpeedChart = New System.Windows.Forms.DataGridView()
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
        Me.dgvSndAero4AOAChart = New System.Windows.Forms.DataGridView()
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
        Me.lblSndAero4SpeedChartVal = New System.Windows.Forms.Label()
        Me.lblSndAero4SpeedChart = New System.Windows.Forms.Label()
        Me.numSndAero4SpeedChart = New System.Windows.Forms.NumericUpDown()
        Me.lblSndAero4AOAChartVal = New System.Windows.Forms.Label()
        Me.lblSndAero4AOAChart = New System.Windows.Forms.Label()
        Me.numSndAero4AOAChart = New System.Windows.Forms.NumericUpDown()
        Me.cboSndAero4 = New System.Windows.Forms.ComboBox()
        Me.lblSndAero4 = New System.Windows.Forms.Label()
        Me.txtSndAero4 = New System.Windows.Forms.TextBox()
        Me.ttpSoundAero = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpSoundAero1.SuspendLayout()
        CType(Me.dgvSndAero1GChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndAero1GChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndAero1SpeedChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndAero1AOAChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndAero1SpeedChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndAero1AOAChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSoundAero2.SuspendLayout()
        CType(Me.dgvSndAero2GChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndAero2GChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndAero2SpeedChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndAero2AOAChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndAero2SpeedChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndAero2AOAChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSoundAero3.SuspendLayout()
        CType(Me.dgvSndAero3GChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndAero3GChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndAero3SpeedChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndAero3AOAChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndAero3SpeedChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndAero3AOAChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSoundAero4.SuspendLayout()
        CType(Me.dgvSndAero4GChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndAero4GChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndAero4SpeedChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSndAero4AOAChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndAero4SpeedChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSndAero4AOAChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpSoundAero1
        '
        Me.grpSoundAero1.Controls.Add(Me.dgvSndAero1GChart)
        Me.grpSoundAero1.Controls.Add(Me.lblSndAero1GChartVal)
        Me.grpSoundAero1.Controls.Add(Me.lblSndAero1GChart)
        Me.grpSoundAero1.Controls.Add(Me.numSndAero1GChart)
        Me.grpSoundAero1.Controls.Add(Me.dgvSndAero1SpeedChart)
        Me.grpSoundAero1.Controls.Add(Me.dgvSndAero1AOAChart)
        Me.grpSoundAero1.Controls.Add(Me.lblSndAero1SpeedChartVal)
        Me.grpSoundAero1.Controls.Add(Me.lblSndAero1SpeedChart)
        Me.grpSoundAero1.Controls.Add(Me.numSndAero1SpeedChart)
        Me.grpSoundAero1.Controls.Add(Me.lblSndAero1AOAChartVal)
        Me.grpSoundAero1.Controls.Add(Me.lblSndAero1AOAChart)
        Me.grpSoundAero1.Controls.Add(Me.numSndAero1AOAChart)
        Me.grpSoundAero1.Controls.Add(Me.cboSndAero1)
        Me.grpSoundAero1.Controls.Add(Me.lblSndAero1)
        Me.grpSoundAero1.Controls.Add(Me.txtSndAero1)
        Me.grpSoundAero1.ForeColor = System.Drawing.Color.Black
        Me.grpSoundAero1.Location = New System.Drawing.Point(11, 3)
        Me.grpSoundAero1.Name = "grpSoundAero1"
        Me.grpSoundAero1.Size = New System.Drawing.Size(547, 282)
        Me.grpSoundAero1.TabIndex = 119
        Me.grpSoundAero1.TabStop = False
        Me.grpSoundAero1.Text = "Aero 1"
        '
        'dgvSndAero1GChart
        '
        Me.dgvSndAero1GChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndAero1GChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84})
        Me.dgvSndAero1GChart.Location = New System.Drawing.Point(7, 223)
        Me.dgvSndAero1GChart.Name = "dgvSndAero1GChart"
        Me.dgvSndAero1GChart.RowHeadersVisible = False
        Me.dgvSndAero1GChart.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvSndAero1GChart.Size = New System.Drawing.Size(530, 42)
        Me.dgvSndAero1GChart.TabIndex = 220
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.HeaderText = "G 1"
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
        Me.DataGridViewTextBoxColumn75.HeaderText = "G 2"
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
        Me.DataGridViewTextBoxColumn77.HeaderText = "G 3"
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
        Me.DataGridViewTextBoxColumn79.HeaderText = "G 4"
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
        Me.DataGridViewTextBoxColumn81.HeaderText = "G 5"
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
        Me.DataGridViewTextBoxColumn83.HeaderText = "G 6"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.Width = 44
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.HeaderText = "Vol 6"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.Width = 44
        '
        'lblSndAero1GChartVal
        '
        Me.lblSndAero1GChartVal.Location = New System.Drawing.Point(112, 202)
        Me.lblSndAero1GChartVal.Name = "lblSndAero1GChartVal"
        Me.lblSndAero1GChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero1GChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndAero1GChartVal.TabIndex = 219
        Me.lblSndAero1GChartVal.Text = "0"
        '
        'lblSndAero1GChart
        '
        Me.lblSndAero1GChart.Location = New System.Drawing.Point(6, 201)
        Me.lblSndAero1GChart.Name = "lblSndAero1GChart"
        Me.lblSndAero1GChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero1GChart.Size = New System.Drawing.Size(110, 14)
        Me.lblSndAero1GChart.TabIndex = 217
        Me.lblSndAero1GChart.Text = "Aero 1 G Chart"
        '
        'numSndAero1GChart
        '
        Me.numSndAero1GChart.Location = New System.Drawing.Point(137, 199)
        Me.numSndAero1GChart.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.numSndAero1GChart.Name = "numSndAero1GChart"
        Me.numSndAero1GChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndAero1GChart.TabIndex = 218
        Me.numSndAero1GChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dgvSndAero1SpeedChart
        '
        Me.dgvSndAero1SpeedChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndAero1SpeedChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.dgvSndAero1SpeedChart.Location = New System.Drawing.Point(8, 146)
        Me.dgvSndAero1SpeedChart.Name = "dgvSndAero1SpeedChart"
        Me.dgvSndAero1SpeedChart.RowHeadersVisible = False
        Me.dgvSndAero1SpeedChart.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvSndAero1SpeedChart.Size = New System.Drawing.Size(530, 42)
        Me.dgvSndAero1SpeedChart.TabIndex = 216
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "M 1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 44
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Vol 1"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 44
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "M 2"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 44
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Vol 2"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 44
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "M 3"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 44
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Vol 3"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 44
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "M 4"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 44
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Vol 4"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 44
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "M 5"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 44
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Vol 5"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 44
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "M 6"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 44
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "Vol 6"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 44
        '
        'dgvSndAero1AOAChart
        '
        Me.dgvSndAero1AOAChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndAero1AOAChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        Me.dgvSndAero1AOAChart.Location = New System.Drawing.Point(8, 73)
        Me.dgvSndAero1AOAChart.Name = "dgvSndAero1AOAChart"
        Me.dgvSndAero1AOAChart.RowHeadersVisible = False
        Me.dgvSndAero1AOAChart.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvSndAero1AOAChart.Size = New System.Drawing.Size(530, 42)
        Me.dgvSndAero1AOAChart.TabIndex = 215
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "AOA 1"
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
        Me.DataGridViewTextBoxColumn15.HeaderText = "AOA 2"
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
        Me.DataGridViewTextBoxColumn17.HeaderText = "AOA 3"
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
        Me.DataGridViewTextBoxColumn19.HeaderText = "AOA 4"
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
        Me.DataGridViewTextBoxColumn21.HeaderText = "AOA 5"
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
        Me.DataGridViewTextBoxColumn23.HeaderText = "AOA 6"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 44
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "Vol 6"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 44
        '
        'lblSndAero1SpeedChartVal
        '
        Me.lblSndAero1SpeedChartVal.Location = New System.Drawing.Point(113, 125)
        Me.lblSndAero1SpeedChartVal.Name = "lblSndAero1SpeedChartVal"
        Me.lblSndAero1SpeedChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero1SpeedChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndAero1SpeedChartVal.TabIndex = 214
        Me.lblSndAero1SpeedChartVal.Text = "0"
        '
        'lblSndAero1SpeedChart
        '
        Me.lblSndAero1SpeedChart.Location = New System.Drawing.Point(7, 124)
        Me.lblSndAero1SpeedChart.Name = "lblSndAero1SpeedChart"
        Me.lblSndAero1SpeedChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero1SpeedChart.Size = New System.Drawing.Size(110, 14)
        Me.lblSndAero1SpeedChart.TabIndex = 212
        Me.lblSndAero1SpeedChart.Text = "Aero 1 Speed Chart"
        '
        'numSndAero1SpeedChart
        '
        Me.numSndAero1SpeedChart.Location = New System.Drawing.Point(138, 122)
        Me.numSndAero1SpeedChart.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.numSndAero1SpeedChart.Name = "numSndAero1SpeedChart"
        Me.numSndAero1SpeedChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndAero1SpeedChart.TabIndex = 213
        Me.numSndAero1SpeedChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSndAero1AOAChartVal
        '
        Me.lblSndAero1AOAChartVal.Location = New System.Drawing.Point(113, 50)
        Me.lblSndAero1AOAChartVal.Name = "lblSndAero1AOAChartVal"
        Me.lblSndAero1AOAChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero1AOAChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndAero1AOAChartVal.TabIndex = 185
        Me.lblSndAero1AOAChartVal.Text = "0"
        '
        'lblSndAero1AOAChart
        '
        Me.lblSndAero1AOAChart.Location = New System.Drawing.Point(7, 49)
        Me.lblSndAero1AOAChart.Name = "lblSndAero1AOAChart"
        Me.lblSndAero1AOAChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero1AOAChart.Size = New System.Drawing.Size(107, 14)
        Me.lblSndAero1AOAChart.TabIndex = 182
        Me.lblSndAero1AOAChart.Text = "Aero 1 AOA Chart"
        '
        'numSndAero1AOAChart
        '
        Me.numSndAero1AOAChart.Location = New System.Drawing.Point(138, 47)
        Me.numSndAero1AOAChart.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.numSndAero1AOAChart.Name = "numSndAero1AOAChart"
        Me.numSndAero1AOAChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndAero1AOAChart.TabIndex = 184
        Me.numSndAero1AOAChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboSndAero1
        '
        Me.cboSndAero1.FormattingEnabled = True
        Me.cboSndAero1.Location = New System.Drawing.Point(81, 19)
        Me.cboSndAero1.Name = "cboSndAero1"
        Me.cboSndAero1.Size = New System.Drawing.Size(200, 22)
        Me.cboSndAero1.TabIndex = 98
        '
        'lblSndAero1
        '
        Me.lblSndAero1.Location = New System.Drawing.Point(5, 22)
        Me.lblSndAero1.Name = "lblSndAero1"
        Me.lblSndAero1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero1.Size = New System.Drawing.Size(70, 14)
        Me.lblSndAero1.TabIndex = 99
        Me.lblSndAero1.Text = "Aero 1"
        '
        'txtSndAero1
        '
        Me.txtSndAero1.Location = New System.Drawing.Point(284, 20)
        Me.txtSndAero1.Name = "txtSndAero1"
        Me.txtSndAero1.Size = New System.Drawing.Size(253, 20)
        Me.txtSndAero1.TabIndex = 100
        '
        'grpSoundAero2
        '
        Me.grpSoundAero2.Controls.Add(Me.dgvSndAero2GChart)
        Me.grpSoundAero2.Controls.Add(Me.lblSndAero2GChartVal)
        Me.grpSoundAero2.Controls.Add(Me.lblSndAero2GChart)
        Me.grpSoundAero2.Controls.Add(Me.numSndAero2GChart)
        Me.grpSoundAero2.Controls.Add(Me.dgvSndAero2SpeedChart)
        Me.grpSoundAero2.Controls.Add(Me.dgvSndAero2AOAChart)
        Me.grpSoundAero2.Controls.Add(Me.lblSndAero2SpeedChartVal)
        Me.grpSoundAero2.Controls.Add(Me.lblSndAero2SpeedChart)
        Me.grpSoundAero2.Controls.Add(Me.numSndAero2SpeedChart)
        Me.grpSoundAero2.Controls.Add(Me.lblSndAero2AOAChartVal)
        Me.grpSoundAero2.Controls.Add(Me.lblSndAero2AOAChart)
        Me.grpSoundAero2.Controls.Add(Me.numSndAero2AOAChart)
        Me.grpSoundAero2.Controls.Add(Me.cboSndAero2)
        Me.grpSoundAero2.Controls.Add(Me.lblSndAero2)
        Me.grpSoundAero2.Controls.Add(Me.txtSndAero2)
        Me.grpSoundAero2.ForeColor = System.Drawing.Color.Black
        Me.grpSoundAero2.Location = New System.Drawing.Point(580, 3)
        Me.grpSoundAero2.Name = "grpSoundAero2"
        Me.grpSoundAero2.Size = New System.Drawing.Size(547, 282)
        Me.grpSoundAero2.TabIndex = 217
        Me.grpSoundAero2.TabStop = False
        Me.grpSoundAero2.Text = "Aero 2"
        '
        'dgvSndAero2GChart
        '
        Me.dgvSndAero2GChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndAero2GChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96})
        Me.dgvSndAero2GChart.Location = New System.Drawing.Point(8, 223)
        Me.dgvSndAero2GChart.Name = "dgvSndAero2GChart"
        Me.dgvSndAero2GChart.RowHeadersVisible = False
        Me.dgvSndAero2GChart.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvSndAero2GChart.Size = New System.Drawing.Size(530, 42)
        Me.dgvSndAero2GChart.TabIndex = 224
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.HeaderText = "G 1"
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
        Me.DataGridViewTextBoxColumn87.HeaderText = "G 2"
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
        Me.DataGridViewTextBoxColumn89.HeaderText = "G 3"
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
        Me.DataGridViewTextBoxColumn91.HeaderText = "G 4"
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
        Me.DataGridViewTextBoxColumn93.HeaderText = "G 5"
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
        Me.DataGridViewTextBoxColumn95.HeaderText = "G 6"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        Me.DataGridViewTextBoxColumn95.Width = 44
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.HeaderText = "Vol 6"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.Width = 44
        '
        'lblSndAero2GChartVal
        '
        Me.lblSndAero2GChartVal.Location = New System.Drawing.Point(113, 202)
        Me.lblSndAero2GChartVal.Name = "lblSndAero2GChartVal"
        Me.lblSndAero2GChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero2GChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndAero2GChartVal.TabIndex = 223
        Me.lblSndAero2GChartVal.Text = "0"
        '
        'lblSndAero2GChart
        '
        Me.lblSndAero2GChart.Location = New System.Drawing.Point(7, 201)
        Me.lblSndAero2GChart.Name = "lblSndAero2GChart"
        Me.lblSndAero2GChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero2GChart.Size = New System.Drawing.Size(110, 14)
        Me.lblSndAero2GChart.TabIndex = 221
        Me.lblSndAero2GChart.Text = "Aero 2 G Chart"
        '
        'numSndAero2GChart
        '
        Me.numSndAero2GChart.Location = New System.Drawing.Point(138, 199)
        Me.numSndAero2GChart.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.numSndAero2GChart.Name = "numSndAero2GChart"
        Me.numSndAero2GChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndAero2GChart.TabIndex = 222
        Me.numSndAero2GChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dgvSndAero2SpeedChart
        '
        Me.dgvSndAero2SpeedChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndAero2SpeedChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36})
        Me.dgvSndAero2SpeedChart.Location = New System.Drawing.Point(8, 146)
        Me.dgvSndAero2SpeedChart.Name = "dgvSndAero2SpeedChart"
        Me.dgvSndAero2SpeedChart.RowHeadersVisible = False
        Me.dgvSndAero2SpeedChart.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvSndAero2SpeedChart.Size = New System.Drawing.Size(530, 42)
        Me.dgvSndAero2SpeedChart.TabIndex = 218
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "M 1"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 44
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "Vol 1"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 44
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "M 2"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 44
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "Vol 2"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 44
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "M 3"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Width = 44
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "Vol 3"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Width = 44
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = "M 4"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Width = 44
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.HeaderText = "Vol 4"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Width = 44
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.HeaderText = "M 5"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Width = 44
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.HeaderText = "Vol 5"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Width = 44
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.HeaderText = "M 6"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Width = 44
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.HeaderText = "Vol 6"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 44
        '
        'dgvSndAero2AOAChart
        '
        Me.dgvSndAero2AOAChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndAero2AOAChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48})
        Me.dgvSndAero2AOAChart.Location = New System.Drawing.Point(8, 73)
        Me.dgvSndAero2AOAChart.Name = "dgvSndAero2AOAChart"
        Me.dgvSndAero2AOAChart.RowHeadersVisible = False
        Me.dgvSndAero2AOAChart.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvSndAero2AOAChart.Size = New System.Drawing.Size(530, 42)
        Me.dgvSndAero2AOAChart.TabIndex = 217
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.HeaderText = "AOA 1"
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
        Me.DataGridViewTextBoxColumn39.HeaderText = "AOA 2"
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
        Me.DataGridViewTextBoxColumn41.HeaderText = "AOA 3"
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
        Me.DataGridViewTextBoxColumn43.HeaderText = "AOA 4"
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
        Me.DataGridViewTextBoxColumn45.HeaderText = "AOA 5"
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
        Me.DataGridViewTextBoxColumn47.HeaderText = "AOA 6"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Width = 44
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.HeaderText = "Vol 6"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Width = 44
        '
        'lblSndAero2SpeedChartVal
        '
        Me.lblSndAero2SpeedChartVal.Location = New System.Drawing.Point(113, 125)
        Me.lblSndAero2SpeedChartVal.Name = "lblSndAero2SpeedChartVal"
        Me.lblSndAero2SpeedChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero2SpeedChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndAero2SpeedChartVal.TabIndex = 214
        Me.lblSndAero2SpeedChartVal.Text = "0"
        '
        'lblSndAero2SpeedChart
        '
        Me.lblSndAero2SpeedChart.Location = New System.Drawing.Point(7, 124)
        Me.lblSndAero2SpeedChart.Name = "lblSndAero2SpeedChart"
        Me.lblSndAero2SpeedChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero2SpeedChart.Size = New System.Drawing.Size(110, 14)
        Me.lblSndAero2SpeedChart.TabIndex = 212
        Me.lblSndAero2SpeedChart.Text = "Aero 2 Speed Chart"
        '
        'numSndAero2SpeedChart
        '
        Me.numSndAero2SpeedChart.Location = New System.Drawing.Point(138, 122)
        Me.numSndAero2SpeedChart.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.numSndAero2SpeedChart.Name = "numSndAero2SpeedChart"
        Me.numSndAero2SpeedChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndAero2SpeedChart.TabIndex = 213
        Me.numSndAero2SpeedChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSndAero2AOAChartVal
        '
        Me.lblSndAero2AOAChartVal.Location = New System.Drawing.Point(113, 50)
        Me.lblSndAero2AOAChartVal.Name = "lblSndAero2AOAChartVal"
        Me.lblSndAero2AOAChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero2AOAChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndAero2AOAChartVal.TabIndex = 185
        Me.lblSndAero2AOAChartVal.Text = "0"
        '
        'lblSndAero2AOAChart
        '
        Me.lblSndAero2AOAChart.Location = New System.Drawing.Point(7, 49)
        Me.lblSndAero2AOAChart.Name = "lblSndAero2AOAChart"
        Me.lblSndAero2AOAChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero2AOAChart.Size = New System.Drawing.Size(107, 14)
        Me.lblSndAero2AOAChart.TabIndex = 182
        Me.lblSndAero2AOAChart.Text = "Aero 2 AOA Chart"
        '
        'numSndAero2AOAChart
        '
        Me.numSndAero2AOAChart.Location = New System.Drawing.Point(138, 47)
        Me.numSndAero2AOAChart.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.numSndAero2AOAChart.Name = "numSndAero2AOAChart"
        Me.numSndAero2AOAChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndAero2AOAChart.TabIndex = 184
        Me.numSndAero2AOAChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboSndAero2
        '
        Me.cboSndAero2.FormattingEnabled = True
        Me.cboSndAero2.Location = New System.Drawing.Point(81, 19)
        Me.cboSndAero2.Name = "cboSndAero2"
        Me.cboSndAero2.Size = New System.Drawing.Size(200, 22)
        Me.cboSndAero2.TabIndex = 98
        '
        'lblSndAero2
        '
        Me.lblSndAero2.Location = New System.Drawing.Point(5, 22)
        Me.lblSndAero2.Name = "lblSndAero2"
        Me.lblSndAero2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero2.Size = New System.Drawing.Size(70, 14)
        Me.lblSndAero2.TabIndex = 99
        Me.lblSndAero2.Text = "Aero 2"
        '
        'txtSndAero2
        '
        Me.txtSndAero2.Location = New System.Drawing.Point(284, 20)
        Me.txtSndAero2.Name = "txtSndAero2"
        Me.txtSndAero2.Size = New System.Drawing.Size(253, 20)
        Me.txtSndAero2.TabIndex = 100
        '
        'grpSoundAero3
        '
        Me.grpSoundAero3.Controls.Add(Me.dgvSndAero3GChart)
        Me.grpSoundAero3.Controls.Add(Me.lblSndAero3GChartVal)
        Me.grpSoundAero3.Controls.Add(Me.lblSndAero3GChart)
        Me.grpSoundAero3.Controls.Add(Me.numSndAero3GChart)
        Me.grpSoundAero3.Controls.Add(Me.dgvSndAero3SpeedChart)
        Me.grpSoundAero3.Controls.Add(Me.dgvSndAero3AOAChart)
        Me.grpSoundAero3.Controls.Add(Me.lblSndAero3SpeedChartVal)
        Me.grpSoundAero3.Controls.Add(Me.lblSndAero3SpeedChart)
        Me.grpSoundAero3.Controls.Add(Me.numSndAero3SpeedChart)
        Me.grpSoundAero3.Controls.Add(Me.lblSndAero3AOAChartVal)
        Me.grpSoundAero3.Controls.Add(Me.lblSndAero3AOAChart)
        Me.grpSoundAero3.Controls.Add(Me.numSndAero3AOAChart)
        Me.grpSoundAero3.Controls.Add(Me.cboSndAero3)
        Me.grpSoundAero3.Controls.Add(Me.lblSndAero3)
        Me.grpSoundAero3.Controls.Add(Me.txtSndAero3)
        Me.grpSoundAero3.ForeColor = System.Drawing.Color.Black
        Me.grpSoundAero3.Location = New System.Drawing.Point(11, 328)
        Me.grpSoundAero3.Name = "grpSoundAero3"
        Me.grpSoundAero3.Size = New System.Drawing.Size(547, 282)
        Me.grpSoundAero3.TabIndex = 218
        Me.grpSoundAero3.TabStop = False
        Me.grpSoundAero3.Text = "Aero 3"
        '
        'dgvSndAero3GChart
        '
        Me.dgvSndAero3GChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndAero3GChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn108})
        Me.dgvSndAero3GChart.Location = New System.Drawing.Point(7, 223)
        Me.dgvSndAero3GChart.Name = "dgvSndAero3GChart"
        Me.dgvSndAero3GChart.RowHeadersVisible = False
        Me.dgvSndAero3GChart.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvSndAero3GChart.Size = New System.Drawing.Size(530, 42)
        Me.dgvSndAero3GChart.TabIndex = 224
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.HeaderText = "G 1"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.Width = 44
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.HeaderText = "Vol 1"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.Width = 44
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.HeaderText = "G 2"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.Width = 44
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.HeaderText = "Vol 2"
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.Width = 44
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.HeaderText = "G 3"
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        Me.DataGridViewTextBoxColumn101.Width = 44
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.HeaderText = "Vol 3"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        Me.DataGridViewTextBoxColumn102.Width = 44
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.HeaderText = "G 4"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        Me.DataGridViewTextBoxColumn103.Width = 44
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.HeaderText = "Vol 4"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        Me.DataGridViewTextBoxColumn104.Width = 44
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.HeaderText = "G 5"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        Me.DataGridViewTextBoxColumn105.Width = 44
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.HeaderText = "Vol 5"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        Me.DataGridViewTextBoxColumn106.Width = 44
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.HeaderText = "G 6"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        Me.DataGridViewTextBoxColumn107.Width = 44
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.HeaderText = "Vol 6"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        Me.DataGridViewTextBoxColumn108.Width = 44
        '
        'lblSndAero3GChartVal
        '
        Me.lblSndAero3GChartVal.Location = New System.Drawing.Point(112, 202)
        Me.lblSndAero3GChartVal.Name = "lblSndAero3GChartVal"
        Me.lblSndAero3GChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero3GChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndAero3GChartVal.TabIndex = 223
        Me.lblSndAero3GChartVal.Text = "0"
        '
        'lblSndAero3GChart
        '
        Me.lblSndAero3GChart.Location = New System.Drawing.Point(6, 201)
        Me.lblSndAero3GChart.Name = "lblSndAero3GChart"
        Me.lblSndAero3GChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero3GChart.Size = New System.Drawing.Size(110, 14)
        Me.lblSndAero3GChart.TabIndex = 221
        Me.lblSndAero3GChart.Text = "Aero 3 G Chart"
        '
        'numSndAero3GChart
        '
        Me.numSndAero3GChart.Location = New System.Drawing.Point(137, 199)
        Me.numSndAero3GChart.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.numSndAero3GChart.Name = "numSndAero3GChart"
        Me.numSndAero3GChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndAero3GChart.TabIndex = 222
        Me.numSndAero3GChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dgvSndAero3SpeedChart
        '
        Me.dgvSndAero3SpeedChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndAero3SpeedChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60})
        Me.dgvSndAero3SpeedChart.Location = New System.Drawing.Point(8, 146)
        Me.dgvSndAero3SpeedChart.Name = "dgvSndAero3SpeedChart"
        Me.dgvSndAero3SpeedChart.RowHeadersVisible = False
        Me.dgvSndAero3SpeedChart.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvSndAero3SpeedChart.Size = New System.Drawing.Size(530, 42)
        Me.dgvSndAero3SpeedChart.TabIndex = 218
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.HeaderText = "M 1"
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
        Me.DataGridViewTextBoxColumn51.HeaderText = "M 2"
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
        Me.DataGridViewTextBoxColumn53.HeaderText = "M 3"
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
        Me.DataGridViewTextBoxColumn55.HeaderText = "M 4"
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
        Me.DataGridViewTextBoxColumn57.HeaderText = "M 5"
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
        Me.DataGridViewTextBoxColumn59.HeaderText = "M 6"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.Width = 44
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.HeaderText = "Vol 6"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.Width = 44
        '
        'dgvSndAero3AOAChart
        '
        Me.dgvSndAero3AOAChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndAero3AOAChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72})
        Me.dgvSndAero3AOAChart.Location = New System.Drawing.Point(8, 73)
        Me.dgvSndAero3AOAChart.Name = "dgvSndAero3AOAChart"
        Me.dgvSndAero3AOAChart.RowHeadersVisible = False
        Me.dgvSndAero3AOAChart.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvSndAero3AOAChart.Size = New System.Drawing.Size(530, 42)
        Me.dgvSndAero3AOAChart.TabIndex = 217
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.HeaderText = "AOA 1"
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
        Me.DataGridViewTextBoxColumn63.HeaderText = "AOA 2"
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
        Me.DataGridViewTextBoxColumn65.HeaderText = "AOA 3"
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
        Me.DataGridViewTextBoxColumn67.HeaderText = "AOA 4"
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
        Me.DataGridViewTextBoxColumn69.HeaderText = "AOA 5"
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
        Me.DataGridViewTextBoxColumn71.HeaderText = "AOA 6"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.Width = 44
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.HeaderText = "Vol 6"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.Width = 44
        '
        'lblSndAero3SpeedChartVal
        '
        Me.lblSndAero3SpeedChartVal.Location = New System.Drawing.Point(113, 125)
        Me.lblSndAero3SpeedChartVal.Name = "lblSndAero3SpeedChartVal"
        Me.lblSndAero3SpeedChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero3SpeedChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndAero3SpeedChartVal.TabIndex = 214
        Me.lblSndAero3SpeedChartVal.Text = "0"
        '
        'lblSndAero3SpeedChart
        '
        Me.lblSndAero3SpeedChart.Location = New System.Drawing.Point(7, 124)
        Me.lblSndAero3SpeedChart.Name = "lblSndAero3SpeedChart"
        Me.lblSndAero3SpeedChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero3SpeedChart.Size = New System.Drawing.Size(110, 14)
        Me.lblSndAero3SpeedChart.TabIndex = 212
        Me.lblSndAero3SpeedChart.Text = "Aero 3 Speed Chart"
        '
        'numSndAero3SpeedChart
        '
        Me.numSndAero3SpeedChart.Location = New System.Drawing.Point(138, 122)
        Me.numSndAero3SpeedChart.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.numSndAero3SpeedChart.Name = "numSndAero3SpeedChart"
        Me.numSndAero3SpeedChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndAero3SpeedChart.TabIndex = 213
        Me.numSndAero3SpeedChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSndAero3AOAChartVal
        '
        Me.lblSndAero3AOAChartVal.Location = New System.Drawing.Point(113, 50)
        Me.lblSndAero3AOAChartVal.Name = "lblSndAero3AOAChartVal"
        Me.lblSndAero3AOAChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero3AOAChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndAero3AOAChartVal.TabIndex = 185
        Me.lblSndAero3AOAChartVal.Text = "0"
        '
        'lblSndAero3AOAChart
        '
        Me.lblSndAero3AOAChart.Location = New System.Drawing.Point(7, 49)
        Me.lblSndAero3AOAChart.Name = "lblSndAero3AOAChart"
        Me.lblSndAero3AOAChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero3AOAChart.Size = New System.Drawing.Size(107, 14)
        Me.lblSndAero3AOAChart.TabIndex = 182
        Me.lblSndAero3AOAChart.Text = "Aero 3 AOA Chart"
        '
        'numSndAero3AOAChart
        '
        Me.numSndAero3AOAChart.Location = New System.Drawing.Point(138, 47)
        Me.numSndAero3AOAChart.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.numSndAero3AOAChart.Name = "numSndAero3AOAChart"
        Me.numSndAero3AOAChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndAero3AOAChart.TabIndex = 184
        Me.numSndAero3AOAChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboSndAero3
        '
        Me.cboSndAero3.FormattingEnabled = True
        Me.cboSndAero3.Location = New System.Drawing.Point(81, 19)
        Me.cboSndAero3.Name = "cboSndAero3"
        Me.cboSndAero3.Size = New System.Drawing.Size(200, 22)
        Me.cboSndAero3.TabIndex = 98
        '
        'lblSndAero3
        '
        Me.lblSndAero3.Location = New System.Drawing.Point(5, 22)
        Me.lblSndAero3.Name = "lblSndAero3"
        Me.lblSndAero3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero3.Size = New System.Drawing.Size(70, 14)
        Me.lblSndAero3.TabIndex = 99
        Me.lblSndAero3.Text = "Aero 3"
        '
        'txtSndAero3
        '
        Me.txtSndAero3.Location = New System.Drawing.Point(284, 20)
        Me.txtSndAero3.Name = "txtSndAero3"
        Me.txtSndAero3.Size = New System.Drawing.Size(253, 20)
        Me.txtSndAero3.TabIndex = 100
        '
        'grpSoundAero4
        '
        Me.grpSoundAero4.Controls.Add(Me.dgvSndAero4GChart)
        Me.grpSoundAero4.Controls.Add(Me.lblSndAero4GChartVal)
        Me.grpSoundAero4.Controls.Add(Me.lblSndAero4GChart)
        Me.grpSoundAero4.Controls.Add(Me.numSndAero4GChart)
        Me.grpSoundAero4.Controls.Add(Me.dgvSndAero4SpeedChart)
        Me.grpSoundAero4.Controls.Add(Me.dgvSndAero4AOAChart)
        Me.grpSoundAero4.Controls.Add(Me.lblSndAero4SpeedChartVal)
        Me.grpSoundAero4.Controls.Add(Me.lblSndAero4SpeedChart)
        Me.grpSoundAero4.Controls.Add(Me.numSndAero4SpeedChart)
        Me.grpSoundAero4.Controls.Add(Me.lblSndAero4AOAChartVal)
        Me.grpSoundAero4.Controls.Add(Me.lblSndAero4AOAChart)
        Me.grpSoundAero4.Controls.Add(Me.numSndAero4AOAChart)
        Me.grpSoundAero4.Controls.Add(Me.cboSndAero4)
        Me.grpSoundAero4.Controls.Add(Me.lblSndAero4)
        Me.grpSoundAero4.Controls.Add(Me.txtSndAero4)
        Me.grpSoundAero4.ForeColor = System.Drawing.Color.Black
        Me.grpSoundAero4.Location = New System.Drawing.Point(580, 328)
        Me.grpSoundAero4.Name = "grpSoundAero4"
        Me.grpSoundAero4.Size = New System.Drawing.Size(547, 282)
        Me.grpSoundAero4.TabIndex = 219
        Me.grpSoundAero4.TabStop = False
        Me.grpSoundAero4.Text = "Aero 4"
        '
        'dgvSndAero4GChart
        '
        Me.dgvSndAero4GChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndAero4GChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn118, Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120})
        Me.dgvSndAero4GChart.Location = New System.Drawing.Point(7, 223)
        Me.dgvSndAero4GChart.Name = "dgvSndAero4GChart"
        Me.dgvSndAero4GChart.RowHeadersVisible = False
        Me.dgvSndAero4GChart.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvSndAero4GChart.Size = New System.Drawing.Size(530, 42)
        Me.dgvSndAero4GChart.TabIndex = 224
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.HeaderText = "G 1"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        Me.DataGridViewTextBoxColumn109.Width = 44
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.HeaderText = "Vol 1"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        Me.DataGridViewTextBoxColumn110.Width = 44
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.HeaderText = "G 2"
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        Me.DataGridViewTextBoxColumn111.Width = 44
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.HeaderText = "Vol 2"
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        Me.DataGridViewTextBoxColumn112.Width = 44
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.HeaderText = "G 3"
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        Me.DataGridViewTextBoxColumn113.Width = 44
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.HeaderText = "Vol 3"
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        Me.DataGridViewTextBoxColumn114.Width = 44
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.HeaderText = "G 4"
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        Me.DataGridViewTextBoxColumn115.Width = 44
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.HeaderText = "Vol 4"
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        Me.DataGridViewTextBoxColumn116.Width = 44
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.HeaderText = "G 5"
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        Me.DataGridViewTextBoxColumn117.Width = 44
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.HeaderText = "Vol 5"
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        Me.DataGridViewTextBoxColumn118.Width = 44
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.HeaderText = "G 6"
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        Me.DataGridViewTextBoxColumn119.Width = 44
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.HeaderText = "Vol 6"
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        Me.DataGridViewTextBoxColumn120.Width = 44
        '
        'lblSndAero4GChartVal
        '
        Me.lblSndAero4GChartVal.Location = New System.Drawing.Point(112, 202)
        Me.lblSndAero4GChartVal.Name = "lblSndAero4GChartVal"
        Me.lblSndAero4GChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero4GChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndAero4GChartVal.TabIndex = 223
        Me.lblSndAero4GChartVal.Text = "0"
        '
        'lblSndAero4GChart
        '
        Me.lblSndAero4GChart.Location = New System.Drawing.Point(6, 201)
        Me.lblSndAero4GChart.Name = "lblSndAero4GChart"
        Me.lblSndAero4GChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero4GChart.Size = New System.Drawing.Size(110, 14)
        Me.lblSndAero4GChart.TabIndex = 221
        Me.lblSndAero4GChart.Text = "Aero 4 G Chart"
        '
        'numSndAero4GChart
        '
        Me.numSndAero4GChart.Location = New System.Drawing.Point(137, 199)
        Me.numSndAero4GChart.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.numSndAero4GChart.Name = "numSndAero4GChart"
        Me.numSndAero4GChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndAero4GChart.TabIndex = 222
        Me.numSndAero4GChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dgvSndAero4SpeedChart
        '
        Me.dgvSndAero4SpeedChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndAero4SpeedChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122, Me.DataGridViewTextBoxColumn123, Me.DataGridViewTextBoxColumn124, Me.DataGridViewTextBoxColumn125, Me.DataGridViewTextBoxColumn126, Me.DataGridViewTextBoxColumn127, Me.DataGridViewTextBoxColumn128, Me.DataGridViewTextBoxColumn129, Me.DataGridViewTextBoxColumn130, Me.DataGridViewTextBoxColumn131, Me.DataGridViewTextBoxColumn132})
        Me.dgvSndAero4SpeedChart.Location = New System.Drawing.Point(8, 146)
        Me.dgvSndAero4SpeedChart.Name = "dgvSndAero4SpeedChart"
        Me.dgvSndAero4SpeedChart.RowHeadersVisible = False
        Me.dgvSndAero4SpeedChart.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvSndAero4SpeedChart.Size = New System.Drawing.Size(530, 42)
        Me.dgvSndAero4SpeedChart.TabIndex = 218
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.HeaderText = "M 1"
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
        Me.DataGridViewTextBoxColumn123.HeaderText = "M 2"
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
        Me.DataGridViewTextBoxColumn125.HeaderText = "M 3"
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
        Me.DataGridViewTextBoxColumn127.HeaderText = "M 4"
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
        Me.DataGridViewTextBoxColumn129.HeaderText = "M 5"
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
        Me.DataGridViewTextBoxColumn131.HeaderText = "M 6"
        Me.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        Me.DataGridViewTextBoxColumn131.Width = 44
        '
        'DataGridViewTextBoxColumn132
        '
        Me.DataGridViewTextBoxColumn132.HeaderText = "Vol 6"
        Me.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132"
        Me.DataGridViewTextBoxColumn132.Width = 44
        '
        'dgvSndAero4AOAChart
        '
        Me.dgvSndAero4AOAChart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSndAero4AOAChart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn133, Me.DataGridViewTextBoxColumn134, Me.DataGridViewTextBoxColumn135, Me.DataGridViewTextBoxColumn136, Me.DataGridViewTextBoxColumn137, Me.DataGridViewTextBoxColumn138, Me.DataGridViewTextBoxColumn139, Me.DataGridViewTextBoxColumn140, Me.DataGridViewTextBoxColumn141, Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn144})
        Me.dgvSndAero4AOAChart.Location = New System.Drawing.Point(8, 73)
        Me.dgvSndAero4AOAChart.Name = "dgvSndAero4AOAChart"
        Me.dgvSndAero4AOAChart.RowHeadersVisible = False
        Me.dgvSndAero4AOAChart.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvSndAero4AOAChart.Size = New System.Drawing.Size(530, 42)
        Me.dgvSndAero4AOAChart.TabIndex = 217
        '
        'DataGridViewTextBoxColumn133
        '
        Me.DataGridViewTextBoxColumn133.HeaderText = "AOA 1"
        Me.DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133"
        Me.DataGridViewTextBoxColumn133.Width = 44
        '
        'DataGridViewTextBoxColumn134
        '
        Me.DataGridViewTextBoxColumn134.HeaderText = "Vol 1"
        Me.DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134"
        Me.DataGridViewTextBoxColumn134.Width = 44
        '
        'DataGridViewTextBoxColumn135
        '
        Me.DataGridViewTextBoxColumn135.HeaderText = "AOA 2"
        Me.DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135"
        Me.DataGridViewTextBoxColumn135.Width = 44
        '
        'DataGridViewTextBoxColumn136
        '
        Me.DataGridViewTextBoxColumn136.HeaderText = "Vol 2"
        Me.DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136"
        Me.DataGridViewTextBoxColumn136.Width = 44
        '
        'DataGridViewTextBoxColumn137
        '
        Me.DataGridViewTextBoxColumn137.HeaderText = "AOA 3"
        Me.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137"
        Me.DataGridViewTextBoxColumn137.Width = 44
        '
        'DataGridViewTextBoxColumn138
        '
        Me.DataGridViewTextBoxColumn138.HeaderText = "Vol 3"
        Me.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138"
        Me.DataGridViewTextBoxColumn138.Width = 44
        '
        'DataGridViewTextBoxColumn139
        '
        Me.DataGridViewTextBoxColumn139.HeaderText = "AOA 4"
        Me.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        Me.DataGridViewTextBoxColumn139.Width = 44
        '
        'DataGridViewTextBoxColumn140
        '
        Me.DataGridViewTextBoxColumn140.HeaderText = "Vol 4"
        Me.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        Me.DataGridViewTextBoxColumn140.Width = 44
        '
        'DataGridViewTextBoxColumn141
        '
        Me.DataGridViewTextBoxColumn141.HeaderText = "AOA 5"
        Me.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        Me.DataGridViewTextBoxColumn141.Width = 44
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.HeaderText = "Vol 5"
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        Me.DataGridViewTextBoxColumn142.Width = 44
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.HeaderText = "AOA 6"
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        Me.DataGridViewTextBoxColumn143.Width = 44
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.HeaderText = "Vol 6"
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        Me.DataGridViewTextBoxColumn144.Width = 44
        '
        'lblSndAero4SpeedChartVal
        '
        Me.lblSndAero4SpeedChartVal.Location = New System.Drawing.Point(113, 125)
        Me.lblSndAero4SpeedChartVal.Name = "lblSndAero4SpeedChartVal"
        Me.lblSndAero4SpeedChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero4SpeedChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndAero4SpeedChartVal.TabIndex = 214
        Me.lblSndAero4SpeedChartVal.Text = "0"
        '
        'lblSndAero4SpeedChart
        '
        Me.lblSndAero4SpeedChart.Location = New System.Drawing.Point(7, 124)
        Me.lblSndAero4SpeedChart.Name = "lblSndAero4SpeedChart"
        Me.lblSndAero4SpeedChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero4SpeedChart.Size = New System.Drawing.Size(110, 14)
        Me.lblSndAero4SpeedChart.TabIndex = 212
        Me.lblSndAero4SpeedChart.Text = "Aero 4 Speed Chart"
        '
        'numSndAero4SpeedChart
        '
        Me.numSndAero4SpeedChart.Location = New System.Drawing.Point(138, 122)
        Me.numSndAero4SpeedChart.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.numSndAero4SpeedChart.Name = "numSndAero4SpeedChart"
        Me.numSndAero4SpeedChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndAero4SpeedChart.TabIndex = 213
        Me.numSndAero4SpeedChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSndAero4AOAChartVal
        '
        Me.lblSndAero4AOAChartVal.Location = New System.Drawing.Point(113, 50)
        Me.lblSndAero4AOAChartVal.Name = "lblSndAero4AOAChartVal"
        Me.lblSndAero4AOAChartVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero4AOAChartVal.Size = New System.Drawing.Size(24, 13)
        Me.lblSndAero4AOAChartVal.TabIndex = 185
        Me.lblSndAero4AOAChartVal.Text = "0"
        '
        'lblSndAero4AOAChart
        '
        Me.lblSndAero4AOAChart.Location = New System.Drawing.Point(7, 49)
        Me.lblSndAero4AOAChart.Name = "lblSndAero4AOAChart"
        Me.lblSndAero4AOAChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero4AOAChart.Size = New System.Drawing.Size(107, 14)
        Me.lblSndAero4AOAChart.TabIndex = 182
        Me.lblSndAero4AOAChart.Text = "Aero 4 AOA Chart"
        '
        'numSndAero4AOAChart
        '
        Me.numSndAero4AOAChart.Location = New System.Drawing.Point(138, 47)
        Me.numSndAero4AOAChart.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.numSndAero4AOAChart.Name = "numSndAero4AOAChart"
        Me.numSndAero4AOAChart.Size = New System.Drawing.Size(18, 20)
        Me.numSndAero4AOAChart.TabIndex = 184
        Me.numSndAero4AOAChart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboSndAero4
        '
        Me.cboSndAero4.FormattingEnabled = True
        Me.cboSndAero4.Location = New System.Drawing.Point(81, 19)
        Me.cboSndAero4.Name = "cboSndAero4"
        Me.cboSndAero4.Size = New System.Drawing.Size(200, 22)
        Me.cboSndAero4.TabIndex = 98
        '
        'lblSndAero4
        '
        Me.lblSndAero4.Location = New System.Drawing.Point(5, 22)
        Me.lblSndAero4.Name = "lblSndAero4"
        Me.lblSndAero4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndAero4.Size = New System.Drawing.Size(70, 14)
        Me.lblSndAero4.TabIndex = 99
        Me.lblSndAero4.Text = "Aero 4"
        '
        'txtSndAero4
        '
        Me.txtSndAero4.Location = New System.Drawing.Point(284, 20)
        Me.txtSndAero4.Name = "txtSndAero4"
        Me.txtSndAero4.Size = New System.Drawing.Size(253, 20)
        Me.txtSndAero4.TabIndex = 100
        '
        'ttpSoundAero
        '
        Me.ttpSoundAero.AutoPopDelay = 5000
        Me.ttpSoundAero.InitialDelay = 200
        Me.ttpSoundAero.IsBalloon = True
        Me.ttpSoundAero.ReshowDelay = 100
        '
        'cntSoundAero
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.grpSoundAero4)
        Me.Controls.Add(Me.grpSoundAero3)
        Me.Controls.Add(Me.grpSoundAero2)
        Me.Controls.Add(Me.grpSoundAero1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "cntSoundAero"
        Me.Size = New System.Drawing.Size(1228, 622)
        Me.grpSoundAero1.ResumeLayout(False)
        Me.grpSoundAero1.PerformLayout()
        CType(Me.dgvSndAero1GChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndAero1GChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndAero1SpeedChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndAero1AOAChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndAero1SpeedChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndAero1AOAChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSoundAero2.ResumeLayout(False)
        Me.grpSoundAero2.PerformLayout()
        CType(Me.dgvSndAero2GChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndAero2GChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndAero2SpeedChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndAero2AOAChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndAero2SpeedChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndAero2AOAChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSoundAero3.ResumeLayout(False)
        Me.grpSoundAero3.PerformLayout()
        CType(Me.dgvSndAero3GChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndAero3GChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndAero3SpeedChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndAero3AOAChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndAero3SpeedChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndAero3AOAChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSoundAero4.ResumeLayout(False)
        Me.grpSoundAero4.PerformLayout()
        CType(Me.dgvSndAero4GChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndAero4GChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndAero4SpeedChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSndAero4AOAChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndAero4SpeedChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSndAero4AOAChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
