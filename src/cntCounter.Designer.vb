<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cntCounter
    Inherits System.Windows.Forms.UserControl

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpCounter = New System.Windows.Forms.GroupBox()
        Me.txthasEWS = New System.Windows.Forms.TextBox()
        Me.chbhasEWS = New System.Windows.Forms.CheckBox()
        Me.cboFlareSeq = New System.Windows.Forms.ComboBox()
        Me.cboChaffSeq = New System.Windows.Forms.ComboBox()
        Me.txtChaffSeq = New System.Windows.Forms.TextBox()
        Me.lblChaffSeq = New System.Windows.Forms.Label()
        Me.txtChaffDispensers = New System.Windows.Forms.TextBox()
        Me.lblChaffDispensersVal = New System.Windows.Forms.Label()
        Me.lblChaffDispensers = New System.Windows.Forms.Label()
        Me.numChaffDispensers = New System.Windows.Forms.NumericUpDown()
        Me.lblChaffDispensersInfo = New System.Windows.Forms.Label()
        Me.grpChaffDispensers = New System.Windows.Forms.GroupBox()
        Me.btnChaffPosChange = New System.Windows.Forms.Button()
        Me.lblTotalChaffVal = New System.Windows.Forms.Label()
        Me.lblTotalChaff = New System.Windows.Forms.Label()
        Me.txtChaffCount = New System.Windows.Forms.TextBox()
        Me.lblChaffCountVal = New System.Windows.Forms.Label()
        Me.lblChaffCount = New System.Windows.Forms.Label()
        Me.numChaffCount = New System.Windows.Forms.NumericUpDown()
        Me.lblChaffCountInfo = New System.Windows.Forms.Label()
        Me.lblChaffDisp = New System.Windows.Forms.Label()
        Me.numChaffDisp = New System.Windows.Forms.NumericUpDown()
        Me.txtChaffVec = New System.Windows.Forms.TextBox()
        Me.numChaffVecZ = New System.Windows.Forms.NumericUpDown()
        Me.numChaffVecY = New System.Windows.Forms.NumericUpDown()
        Me.numChaffVecX = New System.Windows.Forms.NumericUpDown()
        Me.lblChaffVec = New System.Windows.Forms.Label()
        Me.txtChaffPos = New System.Windows.Forms.TextBox()
        Me.lblChaffPos = New System.Windows.Forms.Label()
        Me.lblChaffVecZVal = New System.Windows.Forms.Label()
        Me.lblChaffVecYVal = New System.Windows.Forms.Label()
        Me.lblChaffVecXVal = New System.Windows.Forms.Label()
        Me.lblChaffPosZVal = New System.Windows.Forms.Label()
        Me.lblChaffPosYVal = New System.Windows.Forms.Label()
        Me.lblChaffPosXVal = New System.Windows.Forms.Label()
        Me.txtFlareSeq = New System.Windows.Forms.TextBox()
        Me.lblFlareSeq = New System.Windows.Forms.Label()
        Me.txtFlareDispensers = New System.Windows.Forms.TextBox()
        Me.lblFlareDispensersVal = New System.Windows.Forms.Label()
        Me.lblFlareDispensers = New System.Windows.Forms.Label()
        Me.numFlareDispensers = New System.Windows.Forms.NumericUpDown()
        Me.lblFlareDispensersInfo = New System.Windows.Forms.Label()
        Me.grpFlareDispensers = New System.Windows.Forms.GroupBox()
        Me.btnFlarePosChange = New System.Windows.Forms.Button()
        Me.lblTotalFlareVal = New System.Windows.Forms.Label()
        Me.lblTotalFlare = New System.Windows.Forms.Label()
        Me.lblFlarePos = New System.Windows.Forms.Label()
        Me.txtFlareCount = New System.Windows.Forms.TextBox()
        Me.lblFlareCountVal = New System.Windows.Forms.Label()
        Me.lblFlareCount = New System.Windows.Forms.Label()
        Me.numFlareCount = New System.Windows.Forms.NumericUpDown()
        Me.lblFlareCountInfo = New System.Windows.Forms.Label()
        Me.lblFlareDisp = New System.Windows.Forms.Label()
        Me.numFlareDisp = New System.Windows.Forms.NumericUpDown()
        Me.txtFlareVec = New System.Windows.Forms.TextBox()
        Me.numFlareVecZ = New System.Windows.Forms.NumericUpDown()
        Me.numFlareVecY = New System.Windows.Forms.NumericUpDown()
        Me.numFlareVecX = New System.Windows.Forms.NumericUpDown()
        Me.lblFlareVec = New System.Windows.Forms.Label()
        Me.txtFlarePos = New System.Windows.Forms.TextBox()
        Me.lblFlareVecZVal = New System.Windows.Forms.Label()
        Me.lblFlareVecYVal = New System.Windows.Forms.Label()
        Me.lblFlareVecXVal = New System.Windows.Forms.Label()
        Me.lblFlarePosZVal = New System.Windows.Forms.Label()
        Me.lblFlarePosYVal = New System.Windows.Forms.Label()
        Me.lblFlarePosXVal = New System.Windows.Forms.Label()
        Me.txtnFlare = New System.Windows.Forms.TextBox()
        Me.lblnFlareVal = New System.Windows.Forms.Label()
        Me.lblnFlare = New System.Windows.Forms.Label()
        Me.numNFlare = New System.Windows.Forms.NumericUpDown()
        Me.lblnFlareInfo = New System.Windows.Forms.Label()
        Me.txtnChaff = New System.Windows.Forms.TextBox()
        Me.lblnChaffVal = New System.Windows.Forms.Label()
        Me.lblnChaff = New System.Windows.Forms.Label()
        Me.numNChaff = New System.Windows.Forms.NumericUpDown()
        Me.lblnChaffInfo = New System.Windows.Forms.Label()
        Me.grpChaff = New System.Windows.Forms.GroupBox()
        Me.grpFlare = New System.Windows.Forms.GroupBox()
        Me.grpCounter.SuspendLayout()
        CType(Me.numChaffDispensers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChaffDispensers.SuspendLayout()
        CType(Me.numChaffCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numChaffDisp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numChaffVecZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numChaffVecY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numChaffVecX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFlareDispensers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFlareDispensers.SuspendLayout()
        CType(Me.numFlareCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFlareDisp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFlareVecZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFlareVecY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFlareVecX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNFlare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNChaff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChaff.SuspendLayout()
        Me.grpFlare.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpCounter
        '
        Me.grpCounter.Controls.Add(Me.txthasEWS)
        Me.grpCounter.Controls.Add(Me.chbhasEWS)
        Me.grpCounter.ForeColor = System.Drawing.Color.Black
        Me.grpCounter.Location = New System.Drawing.Point(3, 275)
        Me.grpCounter.Name = "grpCounter"
        Me.grpCounter.Size = New System.Drawing.Size(500, 49)
        Me.grpCounter.TabIndex = 5
        Me.grpCounter.TabStop = False
        Me.grpCounter.Text = "Counter Measure"
        '
        'txthasEWS
        '
        Me.txthasEWS.Location = New System.Drawing.Point(264, 17)
        Me.txthasEWS.Name = "txthasEWS"
        Me.txthasEWS.Size = New System.Drawing.Size(230, 20)
        Me.txthasEWS.TabIndex = 119
        '
        'chbhasEWS
        '
        Me.chbhasEWS.AutoSize = True
        Me.chbhasEWS.Location = New System.Drawing.Point(34, 19)
        Me.chbhasEWS.Name = "chbhasEWS"
        Me.chbhasEWS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbhasEWS.Size = New System.Drawing.Size(177, 18)
        Me.chbhasEWS.TabIndex = 118
        Me.chbhasEWS.Text = "Has Electronic Defence system"
        Me.chbhasEWS.UseVisualStyleBackColor = True
        '
        'cboFlareSeq
        '
        Me.cboFlareSeq.FormattingEnabled = True
        Me.cboFlareSeq.Items.AddRange(New Object() {"Alternate", "Sequential", "Together"})
        Me.cboFlareSeq.Location = New System.Drawing.Point(133, 71)
        Me.cboFlareSeq.Name = "cboFlareSeq"
        Me.cboFlareSeq.Size = New System.Drawing.Size(99, 22)
        Me.cboFlareSeq.TabIndex = 173
        '
        'cboChaffSeq
        '
        Me.cboChaffSeq.FormattingEnabled = True
        Me.cboChaffSeq.Items.AddRange(New Object() {"Alternate", "Sequential", "Together"})
        Me.cboChaffSeq.Location = New System.Drawing.Point(133, 70)
        Me.cboChaffSeq.Name = "cboChaffSeq"
        Me.cboChaffSeq.Size = New System.Drawing.Size(99, 22)
        Me.cboChaffSeq.TabIndex = 4
        '
        'txtChaffSeq
        '
        Me.txtChaffSeq.Location = New System.Drawing.Point(247, 72)
        Me.txtChaffSeq.Name = "txtChaffSeq"
        Me.txtChaffSeq.Size = New System.Drawing.Size(247, 20)
        Me.txtChaffSeq.TabIndex = 172
        '
        'lblChaffSeq
        '
        Me.lblChaffSeq.Location = New System.Drawing.Point(9, 74)
        Me.lblChaffSeq.Name = "lblChaffSeq"
        Me.lblChaffSeq.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblChaffSeq.Size = New System.Drawing.Size(123, 14)
        Me.lblChaffSeq.TabIndex = 168
        Me.lblChaffSeq.Text = "Chaff Firing Sequence"
        '
        'txtChaffDispensers
        '
        Me.txtChaffDispensers.Location = New System.Drawing.Point(247, 45)
        Me.txtChaffDispensers.Name = "txtChaffDispensers"
        Me.txtChaffDispensers.Size = New System.Drawing.Size(247, 20)
        Me.txtChaffDispensers.TabIndex = 167
        '
        'lblChaffDispensersVal
        '
        Me.lblChaffDispensersVal.Location = New System.Drawing.Point(135, 48)
        Me.lblChaffDispensersVal.Name = "lblChaffDispensersVal"
        Me.lblChaffDispensersVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblChaffDispensersVal.Size = New System.Drawing.Size(40, 13)
        Me.lblChaffDispensersVal.TabIndex = 166
        Me.lblChaffDispensersVal.Text = "0"
        '
        'lblChaffDispensers
        '
        Me.lblChaffDispensers.Location = New System.Drawing.Point(9, 48)
        Me.lblChaffDispensers.Name = "lblChaffDispensers"
        Me.lblChaffDispensers.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblChaffDispensers.Size = New System.Drawing.Size(123, 14)
        Me.lblChaffDispensers.TabIndex = 163
        Me.lblChaffDispensers.Text = "Nr Chaff Dispensers"
        '
        'numChaffDispensers
        '
        Me.numChaffDispensers.Location = New System.Drawing.Point(176, 45)
        Me.numChaffDispensers.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numChaffDispensers.Name = "numChaffDispensers"
        Me.numChaffDispensers.Size = New System.Drawing.Size(18, 20)
        Me.numChaffDispensers.TabIndex = 165
        Me.numChaffDispensers.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblChaffDispensersInfo
        '
        Me.lblChaffDispensersInfo.Location = New System.Drawing.Point(195, 48)
        Me.lblChaffDispensersInfo.Name = "lblChaffDispensersInfo"
        Me.lblChaffDispensersInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblChaffDispensersInfo.TabIndex = 164
        Me.lblChaffDispensersInfo.Text = "."
        '
        'grpChaffDispensers
        '
        Me.grpChaffDispensers.Controls.Add(Me.btnChaffPosChange)
        Me.grpChaffDispensers.Controls.Add(Me.lblTotalChaffVal)
        Me.grpChaffDispensers.Controls.Add(Me.lblTotalChaff)
        Me.grpChaffDispensers.Controls.Add(Me.txtChaffCount)
        Me.grpChaffDispensers.Controls.Add(Me.lblChaffCountVal)
        Me.grpChaffDispensers.Controls.Add(Me.lblChaffCount)
        Me.grpChaffDispensers.Controls.Add(Me.numChaffCount)
        Me.grpChaffDispensers.Controls.Add(Me.lblChaffCountInfo)
        Me.grpChaffDispensers.Controls.Add(Me.lblChaffDisp)
        Me.grpChaffDispensers.Controls.Add(Me.numChaffDisp)
        Me.grpChaffDispensers.Controls.Add(Me.txtChaffVec)
        Me.grpChaffDispensers.Controls.Add(Me.numChaffVecZ)
        Me.grpChaffDispensers.Controls.Add(Me.numChaffVecY)
        Me.grpChaffDispensers.Controls.Add(Me.numChaffVecX)
        Me.grpChaffDispensers.Controls.Add(Me.lblChaffVec)
        Me.grpChaffDispensers.Controls.Add(Me.txtChaffPos)
        Me.grpChaffDispensers.Controls.Add(Me.lblChaffPos)
        Me.grpChaffDispensers.Controls.Add(Me.lblChaffVecZVal)
        Me.grpChaffDispensers.Controls.Add(Me.lblChaffVecYVal)
        Me.grpChaffDispensers.Controls.Add(Me.lblChaffVecXVal)
        Me.grpChaffDispensers.Controls.Add(Me.lblChaffPosZVal)
        Me.grpChaffDispensers.Controls.Add(Me.lblChaffPosYVal)
        Me.grpChaffDispensers.Controls.Add(Me.lblChaffPosXVal)
        Me.grpChaffDispensers.ForeColor = System.Drawing.Color.Black
        Me.grpChaffDispensers.Location = New System.Drawing.Point(7, 106)
        Me.grpChaffDispensers.Name = "grpChaffDispensers"
        Me.grpChaffDispensers.Size = New System.Drawing.Size(487, 150)
        Me.grpChaffDispensers.TabIndex = 162
        Me.grpChaffDispensers.TabStop = False
        Me.grpChaffDispensers.Text = "Chaff Dispensers"
        '
        'btnChaffPosChange
        '
        Me.btnChaffPosChange.Location = New System.Drawing.Point(224, 46)
        Me.btnChaffPosChange.Name = "btnChaffPosChange"
        Me.btnChaffPosChange.Size = New System.Drawing.Size(23, 23)
        Me.btnChaffPosChange.TabIndex = 172
        Me.btnChaffPosChange.Text = "Change"
        Me.btnChaffPosChange.UseVisualStyleBackColor = True
        '
        'lblTotalChaffVal
        '
        Me.lblTotalChaffVal.Location = New System.Drawing.Point(145, 126)
        Me.lblTotalChaffVal.Name = "lblTotalChaffVal"
        Me.lblTotalChaffVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTotalChaffVal.Size = New System.Drawing.Size(40, 13)
        Me.lblTotalChaffVal.TabIndex = 152
        Me.lblTotalChaffVal.Text = "0"
        '
        'lblTotalChaff
        '
        Me.lblTotalChaff.Location = New System.Drawing.Point(18, 126)
        Me.lblTotalChaff.Name = "lblTotalChaff"
        Me.lblTotalChaff.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTotalChaff.Size = New System.Drawing.Size(123, 14)
        Me.lblTotalChaff.TabIndex = 151
        Me.lblTotalChaff.Text = "Total possible chaffs"
        '
        'txtChaffCount
        '
        Me.txtChaffCount.Location = New System.Drawing.Point(257, 100)
        Me.txtChaffCount.Name = "txtChaffCount"
        Me.txtChaffCount.Size = New System.Drawing.Size(224, 20)
        Me.txtChaffCount.TabIndex = 150
        '
        'lblChaffCountVal
        '
        Me.lblChaffCountVal.Location = New System.Drawing.Point(145, 103)
        Me.lblChaffCountVal.Name = "lblChaffCountVal"
        Me.lblChaffCountVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblChaffCountVal.Size = New System.Drawing.Size(40, 13)
        Me.lblChaffCountVal.TabIndex = 149
        Me.lblChaffCountVal.Text = "0"
        '
        'lblChaffCount
        '
        Me.lblChaffCount.Location = New System.Drawing.Point(18, 103)
        Me.lblChaffCount.Name = "lblChaffCount"
        Me.lblChaffCount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblChaffCount.Size = New System.Drawing.Size(123, 14)
        Me.lblChaffCount.TabIndex = 146
        Me.lblChaffCount.Text = "Possible amount in disp"
        '
        'numChaffCount
        '
        Me.numChaffCount.Location = New System.Drawing.Point(186, 100)
        Me.numChaffCount.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.numChaffCount.Name = "numChaffCount"
        Me.numChaffCount.Size = New System.Drawing.Size(18, 20)
        Me.numChaffCount.TabIndex = 148
        Me.numChaffCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numChaffCount.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'lblChaffCountInfo
        '
        Me.lblChaffCountInfo.Location = New System.Drawing.Point(205, 103)
        Me.lblChaffCountInfo.Name = "lblChaffCountInfo"
        Me.lblChaffCountInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblChaffCountInfo.TabIndex = 147
        Me.lblChaffCountInfo.Text = "."
        '
        'lblChaffDisp
        '
        Me.lblChaffDisp.Location = New System.Drawing.Point(6, 22)
        Me.lblChaffDisp.Name = "lblChaffDisp"
        Me.lblChaffDisp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChaffDisp.Size = New System.Drawing.Size(56, 14)
        Me.lblChaffDisp.TabIndex = 140
        Me.lblChaffDisp.Text = "Dispenser"
        '
        'numChaffDisp
        '
        Me.numChaffDisp.Location = New System.Drawing.Point(68, 20)
        Me.numChaffDisp.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numChaffDisp.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numChaffDisp.Name = "numChaffDisp"
        Me.numChaffDisp.Size = New System.Drawing.Size(34, 20)
        Me.numChaffDisp.TabIndex = 139
        Me.numChaffDisp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numChaffDisp.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtChaffVec
        '
        Me.txtChaffVec.Location = New System.Drawing.Point(306, 73)
        Me.txtChaffVec.Name = "txtChaffVec"
        Me.txtChaffVec.Size = New System.Drawing.Size(175, 20)
        Me.txtChaffVec.TabIndex = 118
        '
        'numChaffVecZ
        '
        Me.numChaffVecZ.Location = New System.Drawing.Point(246, 73)
        Me.numChaffVecZ.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.numChaffVecZ.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.numChaffVecZ.Name = "numChaffVecZ"
        Me.numChaffVecZ.Size = New System.Drawing.Size(18, 20)
        Me.numChaffVecZ.TabIndex = 116
        Me.numChaffVecZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numChaffVecY
        '
        Me.numChaffVecY.Location = New System.Drawing.Point(186, 73)
        Me.numChaffVecY.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.numChaffVecY.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.numChaffVecY.Name = "numChaffVecY"
        Me.numChaffVecY.Size = New System.Drawing.Size(18, 20)
        Me.numChaffVecY.TabIndex = 114
        Me.numChaffVecY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numChaffVecX
        '
        Me.numChaffVecX.Location = New System.Drawing.Point(126, 73)
        Me.numChaffVecX.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.numChaffVecX.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.numChaffVecX.Name = "numChaffVecX"
        Me.numChaffVecX.Size = New System.Drawing.Size(18, 20)
        Me.numChaffVecX.TabIndex = 112
        Me.numChaffVecX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblChaffVec
        '
        Me.lblChaffVec.Location = New System.Drawing.Point(4, 76)
        Me.lblChaffVec.Name = "lblChaffVec"
        Me.lblChaffVec.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblChaffVec.Size = New System.Drawing.Size(100, 14)
        Me.lblChaffVec.TabIndex = 111
        Me.lblChaffVec.Text = "Chaff Disp Vector "
        '
        'txtChaffPos
        '
        Me.txtChaffPos.Location = New System.Drawing.Point(257, 47)
        Me.txtChaffPos.Name = "txtChaffPos"
        Me.txtChaffPos.Size = New System.Drawing.Size(224, 20)
        Me.txtChaffPos.TabIndex = 110
        '
        'lblChaffPos
        '
        Me.lblChaffPos.Location = New System.Drawing.Point(4, 50)
        Me.lblChaffPos.Name = "lblChaffPos"
        Me.lblChaffPos.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblChaffPos.Size = New System.Drawing.Size(86, 14)
        Me.lblChaffPos.TabIndex = 103
        Me.lblChaffPos.Text = "Chaff Dispenser"
        '
        'lblChaffVecZVal
        '
        Me.lblChaffVecZVal.Location = New System.Drawing.Point(265, 75)
        Me.lblChaffVecZVal.Name = "lblChaffVecZVal"
        Me.lblChaffVecZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChaffVecZVal.Size = New System.Drawing.Size(40, 13)
        Me.lblChaffVecZVal.TabIndex = 117
        Me.lblChaffVecZVal.Text = "0.00"
        '
        'lblChaffVecYVal
        '
        Me.lblChaffVecYVal.Location = New System.Drawing.Point(205, 75)
        Me.lblChaffVecYVal.Name = "lblChaffVecYVal"
        Me.lblChaffVecYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChaffVecYVal.Size = New System.Drawing.Size(40, 13)
        Me.lblChaffVecYVal.TabIndex = 115
        Me.lblChaffVecYVal.Text = "0.00"
        '
        'lblChaffVecXVal
        '
        Me.lblChaffVecXVal.Location = New System.Drawing.Point(145, 75)
        Me.lblChaffVecXVal.Name = "lblChaffVecXVal"
        Me.lblChaffVecXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChaffVecXVal.Size = New System.Drawing.Size(40, 13)
        Me.lblChaffVecXVal.TabIndex = 113
        Me.lblChaffVecXVal.Text = "0.00"
        '
        'lblChaffPosZVal
        '
        Me.lblChaffPosZVal.Location = New System.Drawing.Point(174, 50)
        Me.lblChaffPosZVal.Name = "lblChaffPosZVal"
        Me.lblChaffPosZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChaffPosZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblChaffPosZVal.TabIndex = 109
        Me.lblChaffPosZVal.Text = "-000.00"
        '
        'lblChaffPosYVal
        '
        Me.lblChaffPosYVal.Location = New System.Drawing.Point(131, 50)
        Me.lblChaffPosYVal.Name = "lblChaffPosYVal"
        Me.lblChaffPosYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChaffPosYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblChaffPosYVal.TabIndex = 107
        Me.lblChaffPosYVal.Text = "-000.00"
        '
        'lblChaffPosXVal
        '
        Me.lblChaffPosXVal.Location = New System.Drawing.Point(88, 50)
        Me.lblChaffPosXVal.Name = "lblChaffPosXVal"
        Me.lblChaffPosXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChaffPosXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblChaffPosXVal.TabIndex = 105
        Me.lblChaffPosXVal.Text = "-000.00"
        '
        'txtFlareSeq
        '
        Me.txtFlareSeq.Location = New System.Drawing.Point(247, 71)
        Me.txtFlareSeq.Name = "txtFlareSeq"
        Me.txtFlareSeq.Size = New System.Drawing.Size(247, 20)
        Me.txtFlareSeq.TabIndex = 150
        '
        'lblFlareSeq
        '
        Me.lblFlareSeq.Location = New System.Drawing.Point(9, 74)
        Me.lblFlareSeq.Name = "lblFlareSeq"
        Me.lblFlareSeq.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFlareSeq.Size = New System.Drawing.Size(123, 14)
        Me.lblFlareSeq.TabIndex = 146
        Me.lblFlareSeq.Text = "Flare Firing Sequence"
        '
        'txtFlareDispensers
        '
        Me.txtFlareDispensers.Location = New System.Drawing.Point(247, 45)
        Me.txtFlareDispensers.Name = "txtFlareDispensers"
        Me.txtFlareDispensers.Size = New System.Drawing.Size(247, 20)
        Me.txtFlareDispensers.TabIndex = 140
        '
        'lblFlareDispensersVal
        '
        Me.lblFlareDispensersVal.Location = New System.Drawing.Point(135, 48)
        Me.lblFlareDispensersVal.Name = "lblFlareDispensersVal"
        Me.lblFlareDispensersVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFlareDispensersVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFlareDispensersVal.TabIndex = 139
        Me.lblFlareDispensersVal.Text = "0"
        '
        'lblFlareDispensers
        '
        Me.lblFlareDispensers.Location = New System.Drawing.Point(9, 48)
        Me.lblFlareDispensers.Name = "lblFlareDispensers"
        Me.lblFlareDispensers.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFlareDispensers.Size = New System.Drawing.Size(123, 14)
        Me.lblFlareDispensers.TabIndex = 136
        Me.lblFlareDispensers.Text = "Nr Flare Dispensers"
        '
        'numFlareDispensers
        '
        Me.numFlareDispensers.Location = New System.Drawing.Point(176, 45)
        Me.numFlareDispensers.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numFlareDispensers.Name = "numFlareDispensers"
        Me.numFlareDispensers.Size = New System.Drawing.Size(18, 20)
        Me.numFlareDispensers.TabIndex = 138
        Me.numFlareDispensers.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFlareDispensersInfo
        '
        Me.lblFlareDispensersInfo.Location = New System.Drawing.Point(195, 48)
        Me.lblFlareDispensersInfo.Name = "lblFlareDispensersInfo"
        Me.lblFlareDispensersInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblFlareDispensersInfo.TabIndex = 137
        Me.lblFlareDispensersInfo.Text = "."
        '
        'grpFlareDispensers
        '
        Me.grpFlareDispensers.Controls.Add(Me.btnFlarePosChange)
        Me.grpFlareDispensers.Controls.Add(Me.lblTotalFlareVal)
        Me.grpFlareDispensers.Controls.Add(Me.lblTotalFlare)
        Me.grpFlareDispensers.Controls.Add(Me.lblFlarePos)
        Me.grpFlareDispensers.Controls.Add(Me.txtFlareCount)
        Me.grpFlareDispensers.Controls.Add(Me.lblFlareCountVal)
        Me.grpFlareDispensers.Controls.Add(Me.lblFlareCount)
        Me.grpFlareDispensers.Controls.Add(Me.numFlareCount)
        Me.grpFlareDispensers.Controls.Add(Me.lblFlareCountInfo)
        Me.grpFlareDispensers.Controls.Add(Me.lblFlareDisp)
        Me.grpFlareDispensers.Controls.Add(Me.numFlareDisp)
        Me.grpFlareDispensers.Controls.Add(Me.txtFlareVec)
        Me.grpFlareDispensers.Controls.Add(Me.numFlareVecZ)
        Me.grpFlareDispensers.Controls.Add(Me.numFlareVecY)
        Me.grpFlareDispensers.Controls.Add(Me.numFlareVecX)
        Me.grpFlareDispensers.Controls.Add(Me.lblFlareVec)
        Me.grpFlareDispensers.Controls.Add(Me.txtFlarePos)
        Me.grpFlareDispensers.Controls.Add(Me.lblFlareVecZVal)
        Me.grpFlareDispensers.Controls.Add(Me.lblFlareVecYVal)
        Me.grpFlareDispensers.Controls.Add(Me.lblFlareVecXVal)
        Me.grpFlareDispensers.Controls.Add(Me.lblFlarePosZVal)
        Me.grpFlareDispensers.Controls.Add(Me.lblFlarePosYVal)
        Me.grpFlareDispensers.Controls.Add(Me.lblFlarePosXVal)
        Me.grpFlareDispensers.ForeColor = System.Drawing.Color.Black
        Me.grpFlareDispensers.Location = New System.Drawing.Point(7, 106)
        Me.grpFlareDispensers.Name = "grpFlareDispensers"
        Me.grpFlareDispensers.Size = New System.Drawing.Size(487, 150)
        Me.grpFlareDispensers.TabIndex = 135
        Me.grpFlareDispensers.TabStop = False
        Me.grpFlareDispensers.Text = "Flare Dispensers"
        '
        'btnFlarePosChange
        '
        Me.btnFlarePosChange.Location = New System.Drawing.Point(224, 46)
        Me.btnFlarePosChange.Name = "btnFlarePosChange"
        Me.btnFlarePosChange.Size = New System.Drawing.Size(23, 23)
        Me.btnFlarePosChange.TabIndex = 173
        Me.btnFlarePosChange.Text = "Change"
        Me.btnFlarePosChange.UseVisualStyleBackColor = True
        '
        'lblTotalFlareVal
        '
        Me.lblTotalFlareVal.Location = New System.Drawing.Point(145, 126)
        Me.lblTotalFlareVal.Name = "lblTotalFlareVal"
        Me.lblTotalFlareVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTotalFlareVal.Size = New System.Drawing.Size(40, 13)
        Me.lblTotalFlareVal.TabIndex = 154
        Me.lblTotalFlareVal.Text = "0"
        '
        'lblTotalFlare
        '
        Me.lblTotalFlare.Location = New System.Drawing.Point(18, 126)
        Me.lblTotalFlare.Name = "lblTotalFlare"
        Me.lblTotalFlare.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTotalFlare.Size = New System.Drawing.Size(123, 14)
        Me.lblTotalFlare.TabIndex = 153
        Me.lblTotalFlare.Text = "Total possible flares"
        '
        'lblFlarePos
        '
        Me.lblFlarePos.Location = New System.Drawing.Point(4, 50)
        Me.lblFlarePos.Name = "lblFlarePos"
        Me.lblFlarePos.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFlarePos.Size = New System.Drawing.Size(86, 14)
        Me.lblFlarePos.TabIndex = 103
        Me.lblFlarePos.Text = "Flare Dispenser"
        '
        'txtFlareCount
        '
        Me.txtFlareCount.Location = New System.Drawing.Point(257, 100)
        Me.txtFlareCount.Name = "txtFlareCount"
        Me.txtFlareCount.Size = New System.Drawing.Size(224, 20)
        Me.txtFlareCount.TabIndex = 150
        '
        'lblFlareCountVal
        '
        Me.lblFlareCountVal.Location = New System.Drawing.Point(145, 103)
        Me.lblFlareCountVal.Name = "lblFlareCountVal"
        Me.lblFlareCountVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFlareCountVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFlareCountVal.TabIndex = 149
        Me.lblFlareCountVal.Text = "0"
        '
        'lblFlareCount
        '
        Me.lblFlareCount.Location = New System.Drawing.Point(18, 103)
        Me.lblFlareCount.Name = "lblFlareCount"
        Me.lblFlareCount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFlareCount.Size = New System.Drawing.Size(123, 14)
        Me.lblFlareCount.TabIndex = 146
        Me.lblFlareCount.Text = "Possible amount in disp"
        '
        'numFlareCount
        '
        Me.numFlareCount.Location = New System.Drawing.Point(186, 100)
        Me.numFlareCount.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.numFlareCount.Name = "numFlareCount"
        Me.numFlareCount.Size = New System.Drawing.Size(18, 20)
        Me.numFlareCount.TabIndex = 148
        Me.numFlareCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numFlareCount.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'lblFlareCountInfo
        '
        Me.lblFlareCountInfo.Location = New System.Drawing.Point(205, 103)
        Me.lblFlareCountInfo.Name = "lblFlareCountInfo"
        Me.lblFlareCountInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblFlareCountInfo.TabIndex = 147
        Me.lblFlareCountInfo.Text = "."
        '
        'lblFlareDisp
        '
        Me.lblFlareDisp.Location = New System.Drawing.Point(6, 22)
        Me.lblFlareDisp.Name = "lblFlareDisp"
        Me.lblFlareDisp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFlareDisp.Size = New System.Drawing.Size(56, 14)
        Me.lblFlareDisp.TabIndex = 140
        Me.lblFlareDisp.Text = "Dispenser"
        '
        'numFlareDisp
        '
        Me.numFlareDisp.Location = New System.Drawing.Point(68, 20)
        Me.numFlareDisp.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numFlareDisp.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numFlareDisp.Name = "numFlareDisp"
        Me.numFlareDisp.Size = New System.Drawing.Size(34, 20)
        Me.numFlareDisp.TabIndex = 139
        Me.numFlareDisp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numFlareDisp.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtFlareVec
        '
        Me.txtFlareVec.Location = New System.Drawing.Point(306, 74)
        Me.txtFlareVec.Name = "txtFlareVec"
        Me.txtFlareVec.Size = New System.Drawing.Size(175, 20)
        Me.txtFlareVec.TabIndex = 118
        '
        'numFlareVecZ
        '
        Me.numFlareVecZ.Location = New System.Drawing.Point(246, 74)
        Me.numFlareVecZ.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.numFlareVecZ.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.numFlareVecZ.Name = "numFlareVecZ"
        Me.numFlareVecZ.Size = New System.Drawing.Size(18, 20)
        Me.numFlareVecZ.TabIndex = 116
        Me.numFlareVecZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numFlareVecY
        '
        Me.numFlareVecY.Location = New System.Drawing.Point(186, 74)
        Me.numFlareVecY.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.numFlareVecY.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.numFlareVecY.Name = "numFlareVecY"
        Me.numFlareVecY.Size = New System.Drawing.Size(18, 20)
        Me.numFlareVecY.TabIndex = 114
        Me.numFlareVecY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numFlareVecX
        '
        Me.numFlareVecX.Location = New System.Drawing.Point(126, 74)
        Me.numFlareVecX.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.numFlareVecX.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.numFlareVecX.Name = "numFlareVecX"
        Me.numFlareVecX.Size = New System.Drawing.Size(18, 20)
        Me.numFlareVecX.TabIndex = 112
        Me.numFlareVecX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFlareVec
        '
        Me.lblFlareVec.Location = New System.Drawing.Point(4, 76)
        Me.lblFlareVec.Name = "lblFlareVec"
        Me.lblFlareVec.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFlareVec.Size = New System.Drawing.Size(100, 14)
        Me.lblFlareVec.TabIndex = 111
        Me.lblFlareVec.Text = "Flare Disp Vector"
        '
        'txtFlarePos
        '
        Me.txtFlarePos.Location = New System.Drawing.Point(257, 48)
        Me.txtFlarePos.Name = "txtFlarePos"
        Me.txtFlarePos.Size = New System.Drawing.Size(224, 20)
        Me.txtFlarePos.TabIndex = 110
        '
        'lblFlareVecZVal
        '
        Me.lblFlareVecZVal.Location = New System.Drawing.Point(265, 76)
        Me.lblFlareVecZVal.Name = "lblFlareVecZVal"
        Me.lblFlareVecZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFlareVecZVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFlareVecZVal.TabIndex = 117
        Me.lblFlareVecZVal.Text = "0.00"
        '
        'lblFlareVecYVal
        '
        Me.lblFlareVecYVal.Location = New System.Drawing.Point(205, 76)
        Me.lblFlareVecYVal.Name = "lblFlareVecYVal"
        Me.lblFlareVecYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFlareVecYVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFlareVecYVal.TabIndex = 115
        Me.lblFlareVecYVal.Text = "0.00"
        '
        'lblFlareVecXVal
        '
        Me.lblFlareVecXVal.Location = New System.Drawing.Point(145, 76)
        Me.lblFlareVecXVal.Name = "lblFlareVecXVal"
        Me.lblFlareVecXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFlareVecXVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFlareVecXVal.TabIndex = 113
        Me.lblFlareVecXVal.Text = "0.00"
        '
        'lblFlarePosZVal
        '
        Me.lblFlarePosZVal.Location = New System.Drawing.Point(174, 50)
        Me.lblFlarePosZVal.Name = "lblFlarePosZVal"
        Me.lblFlarePosZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFlarePosZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblFlarePosZVal.TabIndex = 109
        Me.lblFlarePosZVal.Text = "-000.00"
        '
        'lblFlarePosYVal
        '
        Me.lblFlarePosYVal.Location = New System.Drawing.Point(131, 50)
        Me.lblFlarePosYVal.Name = "lblFlarePosYVal"
        Me.lblFlarePosYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFlarePosYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblFlarePosYVal.TabIndex = 107
        Me.lblFlarePosYVal.Text = "-000.00"
        '
        'lblFlarePosXVal
        '
        Me.lblFlarePosXVal.Location = New System.Drawing.Point(88, 50)
        Me.lblFlarePosXVal.Name = "lblFlarePosXVal"
        Me.lblFlarePosXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFlarePosXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblFlarePosXVal.TabIndex = 105
        Me.lblFlarePosXVal.Text = "-000.00"
        '
        'txtnFlare
        '
        Me.txtnFlare.Location = New System.Drawing.Point(247, 19)
        Me.txtnFlare.Name = "txtnFlare"
        Me.txtnFlare.Size = New System.Drawing.Size(247, 20)
        Me.txtnFlare.TabIndex = 134
        '
        'lblnFlareVal
        '
        Me.lblnFlareVal.Location = New System.Drawing.Point(135, 22)
        Me.lblnFlareVal.Name = "lblnFlareVal"
        Me.lblnFlareVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblnFlareVal.Size = New System.Drawing.Size(40, 13)
        Me.lblnFlareVal.TabIndex = 133
        Me.lblnFlareVal.Text = "0"
        '
        'lblnFlare
        '
        Me.lblnFlare.Location = New System.Drawing.Point(9, 22)
        Me.lblnFlare.Name = "lblnFlare"
        Me.lblnFlare.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblnFlare.Size = New System.Drawing.Size(123, 14)
        Me.lblnFlare.TabIndex = 130
        Me.lblnFlare.Text = "Amount of FLARE"
        '
        'numNFlare
        '
        Me.numNFlare.Location = New System.Drawing.Point(176, 19)
        Me.numNFlare.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.numNFlare.Name = "numNFlare"
        Me.numNFlare.Size = New System.Drawing.Size(18, 20)
        Me.numNFlare.TabIndex = 132
        Me.numNFlare.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblnFlareInfo
        '
        Me.lblnFlareInfo.Location = New System.Drawing.Point(195, 22)
        Me.lblnFlareInfo.Name = "lblnFlareInfo"
        Me.lblnFlareInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblnFlareInfo.TabIndex = 131
        Me.lblnFlareInfo.Text = "."
        '
        'txtnChaff
        '
        Me.txtnChaff.Location = New System.Drawing.Point(247, 19)
        Me.txtnChaff.Name = "txtnChaff"
        Me.txtnChaff.Size = New System.Drawing.Size(247, 20)
        Me.txtnChaff.TabIndex = 129
        '
        'lblnChaffVal
        '
        Me.lblnChaffVal.Location = New System.Drawing.Point(135, 22)
        Me.lblnChaffVal.Name = "lblnChaffVal"
        Me.lblnChaffVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblnChaffVal.Size = New System.Drawing.Size(40, 13)
        Me.lblnChaffVal.TabIndex = 128
        Me.lblnChaffVal.Text = "0"
        '
        'lblnChaff
        '
        Me.lblnChaff.Location = New System.Drawing.Point(9, 22)
        Me.lblnChaff.Name = "lblnChaff"
        Me.lblnChaff.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblnChaff.Size = New System.Drawing.Size(123, 14)
        Me.lblnChaff.TabIndex = 125
        Me.lblnChaff.Text = "Amount of CHAFF"
        '
        'numNChaff
        '
        Me.numNChaff.Location = New System.Drawing.Point(176, 19)
        Me.numNChaff.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.numNChaff.Name = "numNChaff"
        Me.numNChaff.Size = New System.Drawing.Size(18, 20)
        Me.numNChaff.TabIndex = 127
        Me.numNChaff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblnChaffInfo
        '
        Me.lblnChaffInfo.Location = New System.Drawing.Point(195, 22)
        Me.lblnChaffInfo.Name = "lblnChaffInfo"
        Me.lblnChaffInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblnChaffInfo.TabIndex = 126
        Me.lblnChaffInfo.Text = "."
        '
        'grpChaff
        '
        Me.grpChaff.Controls.Add(Me.txtnChaff)
        Me.grpChaff.Controls.Add(Me.grpChaffDispensers)
        Me.grpChaff.Controls.Add(Me.cboChaffSeq)
        Me.grpChaff.Controls.Add(Me.lblnChaffInfo)
        Me.grpChaff.Controls.Add(Me.txtChaffSeq)
        Me.grpChaff.Controls.Add(Me.numNChaff)
        Me.grpChaff.Controls.Add(Me.lblChaffSeq)
        Me.grpChaff.Controls.Add(Me.lblnChaff)
        Me.grpChaff.Controls.Add(Me.txtChaffDispensers)
        Me.grpChaff.Controls.Add(Me.lblChaffDispensersVal)
        Me.grpChaff.Controls.Add(Me.lblnChaffVal)
        Me.grpChaff.Controls.Add(Me.lblChaffDispensers)
        Me.grpChaff.Controls.Add(Me.lblChaffDispensersInfo)
        Me.grpChaff.Controls.Add(Me.numChaffDispensers)
        Me.grpChaff.ForeColor = System.Drawing.Color.Black
        Me.grpChaff.Location = New System.Drawing.Point(3, 3)
        Me.grpChaff.Name = "grpChaff"
        Me.grpChaff.Size = New System.Drawing.Size(500, 266)
        Me.grpChaff.TabIndex = 6
        Me.grpChaff.TabStop = False
        Me.grpChaff.Text = "CHAFF"
        '
        'grpFlare
        '
        Me.grpFlare.Controls.Add(Me.cboFlareSeq)
        Me.grpFlare.Controls.Add(Me.txtnFlare)
        Me.grpFlare.Controls.Add(Me.txtFlareSeq)
        Me.grpFlare.Controls.Add(Me.lblnFlareInfo)
        Me.grpFlare.Controls.Add(Me.lblFlareSeq)
        Me.grpFlare.Controls.Add(Me.numNFlare)
        Me.grpFlare.Controls.Add(Me.txtFlareDispensers)
        Me.grpFlare.Controls.Add(Me.lblnFlare)
        Me.grpFlare.Controls.Add(Me.lblFlareDispensersVal)
        Me.grpFlare.Controls.Add(Me.lblnFlareVal)
        Me.grpFlare.Controls.Add(Me.lblFlareDispensers)
        Me.grpFlare.Controls.Add(Me.grpFlareDispensers)
        Me.grpFlare.Controls.Add(Me.numFlareDispensers)
        Me.grpFlare.Controls.Add(Me.lblFlareDispensersInfo)
        Me.grpFlare.ForeColor = System.Drawing.Color.Black
        Me.grpFlare.Location = New System.Drawing.Point(532, 3)
        Me.grpFlare.Name = "grpFlare"
        Me.grpFlare.Size = New System.Drawing.Size(500, 266)
        Me.grpFlare.TabIndex = 7
        Me.grpFlare.TabStop = False
        Me.grpFlare.Text = "FLARE"
        '
        'cntCounter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.grpFlare)
        Me.Controls.Add(Me.grpChaff)
        Me.Controls.Add(Me.grpCounter)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "cntCounter"
        Me.Size = New System.Drawing.Size(1228, 670)
        Me.grpCounter.ResumeLayout(False)
        Me.grpCounter.PerformLayout()
        CType(Me.numChaffDispensers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChaffDispensers.ResumeLayout(False)
        Me.grpChaffDispensers.PerformLayout()
        CType(Me.numChaffCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numChaffDisp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numChaffVecZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numChaffVecY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numChaffVecX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFlareDispensers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFlareDispensers.ResumeLayout(False)
        Me.grpFlareDispensers.PerformLayout()
        CType(Me.numFlareCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFlareDisp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFlareVecZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFlareVecY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFlareVecX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNFlare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNChaff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChaff.ResumeLayout(False)
        Me.grpChaff.PerformLayout()
        Me.grpFlare.ResumeLayout(False)
        Me.grpFlare.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpCounter As System.Windows.Forms.GroupBox
    Friend WithEvents txthasEWS As System.Windows.Forms.TextBox
    Friend WithEvents chbhasEWS As System.Windows.Forms.CheckBox
    Friend WithEvents cboFlareSeq As System.Windows.Forms.ComboBox
    Friend WithEvents cboChaffSeq As System.Windows.Forms.ComboBox
    Friend WithEvents txtChaffSeq As System.Windows.Forms.TextBox
    Friend WithEvents lblChaffSeq As System.Windows.Forms.Label
    Friend WithEvents txtChaffDispensers As System.Windows.Forms.TextBox
    Friend WithEvents lblChaffDispensersVal As System.Windows.Forms.Label
    Friend WithEvents lblChaffDispensers As System.Windows.Forms.Label
    Friend WithEvents numChaffDispensers As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblChaffDispensersInfo As System.Windows.Forms.Label
    Friend WithEvents grpChaffDispensers As System.Windows.Forms.GroupBox
    Friend WithEvents btnChaffPosChange As System.Windows.Forms.Button
    Friend WithEvents lblTotalChaffVal As System.Windows.Forms.Label
    Friend WithEvents lblTotalChaff As System.Windows.Forms.Label
    Friend WithEvents txtChaffCount As System.Windows.Forms.TextBox
    Friend WithEvents lblChaffCountVal As System.Windows.Forms.Label
    Friend WithEvents lblChaffCount As System.Windows.Forms.Label
    Friend WithEvents numChaffCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblChaffCountInfo As System.Windows.Forms.Label
    Friend WithEvents lblChaffDisp As System.Windows.Forms.Label
    Friend WithEvents numChaffDisp As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtChaffVec As System.Windows.Forms.TextBox
    Friend WithEvents numChaffVecZ As System.Windows.Forms.NumericUpDown
    Friend WithEvents numChaffVecY As System.Windows.Forms.NumericUpDown
    Friend WithEvents numChaffVecX As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblChaffVec As System.Windows.Forms.Label
    Friend WithEvents txtChaffPos As System.Windows.Forms.TextBox
    Friend WithEvents lblChaffPos As System.Windows.Forms.Label
    Friend WithEvents lblChaffVecZVal As System.Windows.Forms.Label
    Friend WithEvents lblChaffVecYVal As System.Windows.Forms.Label
    Friend WithEvents lblChaffVecXVal As System.Windows.Forms.Label
    Friend WithEvents lblChaffPosZVal As System.Windows.Forms.Label
    Friend WithEvents lblChaffPosYVal As System.Windows.Forms.Label
    Friend WithEvents lblChaffPosXVal As System.Windows.Forms.Label
    Friend WithEvents txtFlareSeq As System.Windows.Forms.TextBox
    Friend WithEvents lblFlareSeq As System.Windows.Forms.Label
    Friend WithEvents txtFlareDispensers As System.Windows.Forms.TextBox
    Friend WithEvents lblFlareDispensersVal As System.Windows.Forms.Label
    Friend WithEvents lblFlareDispensers As System.Windows.Forms.Label
    Friend WithEvents numFlareDispensers As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFlareDispensersInfo As System.Windows.Forms.Label
    Friend WithEvents grpFlareDispensers As System.Windows.Forms.GroupBox
    Friend WithEvents btnFlarePosChange As System.Windows.Forms.Button
    Friend WithEvents lblTotalFlareVal As System.Windows.Forms.Label
    Friend WithEvents lblTotalFlare As System.Windows.Forms.Label
    Friend WithEvents lblFlarePos As System.Windows.Forms.Label
    Friend WithEvents txtFlareCount As System.Windows.Forms.TextBox
    Friend WithEvents lblFlareCountVal As System.Windows.Forms.Label
    Friend WithEvents lblFlareCount As System.Windows.Forms.Label
    Friend WithEvents numFlareCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFlareCountInfo As System.Windows.Forms.Label
    Friend WithEvents lblFlareDisp As System.Windows.Forms.Label
    Friend WithEvents numFlareDisp As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtFlareVec As System.Windows.Forms.TextBox
    Friend WithEvents numFlareVecZ As System.Windows.Forms.NumericUpDown
    Friend WithEvents numFlareVecY As System.Windows.Forms.NumericUpDown
    Friend WithEvents numFlareVecX As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFlareVec As System.Windows.Forms.Label
    Friend WithEvents txtFlarePos As System.Windows.Forms.TextBox
    Friend WithEvents lblFlareVecZVal As System.Windows.Forms.Label
    Friend WithEvents lblFlareVecYVal As System.Windows.Forms.Label
    Friend WithEvents lblFlareVecXVal As System.Windows.Forms.Label
    Friend WithEvents lblFlarePosZVal As System.Windows.Forms.Label
    Friend WithEvents lblFlarePosYVal As System.Windows.Forms.Label
    Friend WithEvents lblFlarePosXVal As System.Windows.Forms.Label
    Friend WithEvents txtnFlare As System.Windows.Forms.TextBox
    Friend WithEvents lblnFlareVal As System.Windows.Forms.Label
    Friend WithEvents lblnFlare As System.Windows.Forms.Label
    Friend WithEvents numNFlare As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblnFlareInfo As System.Windows.Forms.Label
    Friend WithEvents txtnChaff As System.Windows.Forms.TextBox
    Friend WithEvents lblnChaffVal As System.Windows.Forms.Label
    Friend WithEvents lblnChaff As System.Windows.Forms.Label
    Friend WithEvents numNChaff As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblnChaffInfo As System.Windows.Forms.Label
    Friend WithEvents grpChaff As System.Windows.Forms.GroupBox
    Friend WithEvents grpFlare As System.Windows.Forms.GroupBox

End Class
