''' <summary>
''' Dialog for one vapor entry. The caller fills the public fields before showing it. The fields are
''' pushed into the controls on Load and written back only by btnApply. OK means apply, Yes means
''' delete the entry numbered Nr, and Cancel means neither.
''' </summary>
Public Class fclsVapor

#Region "Declarations"

    ''' <summary>The Vapor Number.</summary>
    ''' <value>The number of the vapor.</value>
    ''' <returns>The number of the vapor.</returns>
    Public Nr As Integer

    ''' <summary>The Vapor Start X.</summary>
    ''' <value>The Start X Position of the vapor.</value>
    ''' <returns>The Start X Position of the vapor.</returns>
    Public StartX As Single

    ''' <summary>The Vapor Start Y.</summary>
    ''' <value>The Start Y Position of the vapor.</value>
    ''' <returns>The Start Y Position of the vapor.</returns>
    Public StartY As Single

    ''' <summary>The Vapor Start Z.</summary>
    ''' <value>The Start Z Position of the vapor.</value>
    ''' <returns>The Start Z Position of the vapor.</returns>
    Public StartZ As Single

    ''' <summary>The Vapor End X.</summary>
    ''' <value>The End X Position of the vapor.</value>
    ''' <returns>The End X Position of the vapor.</returns>
    Public EndX As Single

    ''' <summary>The Vapor End Y.</summary>
    ''' <value>The End Y Position of the vapor.</value>
    ''' <returns>The End Y Position of the vapor.</returns>
    Public EndY As Single

    ''' <summary>The Vapor End Z.</summary>
    ''' <value>The End Z Position of the vapor.</value>
    ''' <returns>The End Z Position of the vapor.</returns>
    Public EndZ As Single

    ''' <summary>The Vapor Init.</summary>
    ''' <value>The Init Value of the vapor.</value>
    ''' <returns>The Init Value of the vapor.</returns>
    Public Init As Single

    ''' <summary>The Vapor Growth.</summary>
    ''' <value>The Growth Value of the vapor.</value>
    ''' <returns>The Growth Value of the vapor.</returns>
    Public Growth As Single

    ''' <summary>The Vapor Random Position.</summary>
    ''' <value>The Random Position Value of the vapor.</value>
    ''' <returns>The Random Position Value of the vapor.</returns>
    Public RandPos As Single

    ''' <summary>The Vapor Time 1.</summary>
    ''' <value>The Time 1 Value of the vapor.</value>
    ''' <returns>The Time 1 Value of the vapor.</returns>
    Public T1 As Single

    ''' <summary>The Vapor Alpha 1.</summary>
    ''' <value>The Alpha 1 Value of the vapor.</value>
    ''' <returns>The Alpha 1 Value of the vapor.</returns>
    Public A1 As Single

    ''' <summary>The Vapor Time 2.</summary>
    ''' <value>The Time 2 Value of the vapor.</value>
    ''' <returns>The Time 2 Value of the vapor.</returns>
    Public T2 As Single

    ''' <summary>The Vapor Alpha 2.</summary>
    ''' <value>The Alpha 2 Value of the vapor.</value>
    ''' <returns>The Alpha 2 Value of the vapor.</returns>
    Public A2 As Single

    ''' <summary>The Vapor Time 3.</summary>
    ''' <value>The Time 3 Value of the vapor.</value>
    ''' <returns>The Time 3 Value of the vapor.</returns>
    Public T3 As Single

    ''' <summary>The Vapor Alpha 3.</summary>
    ''' <value>The Alpha 3 Value of the vapor.</value>
    ''' <returns>The Alpha 3 Value of the vapor.</returns>
    Public A3 As Single

    ''' <summary>The Vapor Time 4.</summary>
    ''' <value>The Time 4 Value of the vapor.</value>
    ''' <returns>The Time 4 Value of the vapor.</returns>
    Public T4 As Single

    ''' <summary>The Vapor Alpha 4.</summary>
    ''' <value>The Alpha 4 Value of the vapor.</value>
    ''' <returns>The Alpha 4 Value of the vapor.</returns>
    Public A4 As Single

    ''' <summary>The Vapor Level.</summary>
    ''' <value>The Level Value of the vapor.</value>
    ''' <returns>The Level Value of the vapor.</returns>
    Public Level As Single

    ''' <summary>The Vapor Psid.</summary>
    ''' <value>The Psid Value of the vapor.</value>
    ''' <returns>The Psid Value of the vapor.</returns>
    Public Psid As Single

    ''' <summary>The Vapor Maximum.</summary>
    ''' <value>The Maximum Value of the vapor.</value>
    ''' <returns>The Maximum Value of the vapor.</returns>
    Public Maximum As Integer

    ''' <summary>The extra small position range.</summary>
    Private XSmall As Integer = 15
    ''' <summary>The small position range.</summary>
    Private Small As Integer = 35
    ''' <summary>The medium position range.</summary>
    Private Med As Integer = 100
    ''' <summary>The large position range.</summary>
    Private Large As Integer = 200

#End Region

    ''' <summary>Handles the Load event of the Vapor control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub Vapor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' numVaporNumber still has the NumericUpDown default range here, widened if needed to hold
        ' Nr. Its Minimum and Maximum are only narrowed at the end of this method.
        If Nr > numVaporNumber.Maximum Then numVaporNumber.Maximum = Nr
        numVaporNumber.Value = Nr

        ' The range is chosen before the slider values are set, because a TrackBar rejects a Value
        ' outside its Minimum..Maximum. The smallest preset that holds all three coordinates wins.
        ' For example, (12, -40, 3) is too wide for X-Small (15) and Small (35), so Medium (±100)
        ' is used. If any coordinate exceeds 200 in magnitude, no branch runs and the designer
        ' range of -200.00 to 200.00 stays.
        If Math.Abs(StartX) <= XSmall And Math.Abs(StartY) <= XSmall And Math.Abs(StartZ) <= XSmall Then
            SetStartXSmall()
        ElseIf Math.Abs(StartX) <= Small And Math.Abs(StartY) <= Small And Math.Abs(StartZ) <= Small Then
            SetStartSmall()
        ElseIf Math.Abs(StartX) <= Med And Math.Abs(StartY) <= Med And Math.Abs(StartZ) <= Med Then
            SetStartMed()
        ElseIf Math.Abs(StartX) <= Large And Math.Abs(StartY) <= Large And Math.Abs(StartZ) <= Large Then
            SetStartLarge()
        End If

        ' Sliders hold hundredths of a unit, so 1.25 becomes 125. The conversion from Single to
        ' the Integer Value rounds to the nearest step.
        trbStartX.Value = StartX * 100
        trbStartY.Value = StartY * 100
        trbStartZ.Value = StartZ * 100

        If Math.Abs(EndX) <= XSmall And Math.Abs(EndY) <= XSmall And Math.Abs(EndZ) <= XSmall Then
            SetEndXSmall()
        ElseIf Math.Abs(EndX) <= Small And Math.Abs(EndY) <= Small And Math.Abs(EndZ) <= Small Then
            SetEndSmall()
        ElseIf Math.Abs(EndX) <= Med And Math.Abs(EndY) <= Med And Math.Abs(EndZ) <= Med Then
            SetEndMed()
        ElseIf Math.Abs(EndX) <= Large And Math.Abs(EndY) <= Large And Math.Abs(EndZ) <= Large Then
            SetEndLarge()
        End If

        trbEndX.Value = EndX * 100
        trbEndY.Value = EndY * 100
        trbEndZ.Value = EndZ * 100

        ' Init, RandPos and the time and alpha values are held in thousandths (0.25 becomes 250).
        ' Growth is held in ten-thousandths (-0.0125 becomes -125). These scales match the
        ' decimals shown in the labels.
        trbInit.Value = Init * 1000
        trbGrowth.Value = Growth * 10000
        trbRandPos.Value = RandPos * 1000

        trbT1.Value = T1 * 1000
        trbA1.Value = A1 * 1000
        trbT2.Value = T2 * 1000
        trbA2.Value = A2 * 1000
        trbT3.Value = T3 * 1000
        trbA3.Value = A3 * 1000
        trbT4.Value = T4 * 1000
        trbA4.Value = A4 * 1000

        numLevel.Value = Level
        numPsid.Value = Psid

        ' Setting Minimum to 1 lifts a value of 0 to 1, and setting Maximum lowers any larger
        ' value to Maximum, so the spinner ends inside 1..Maximum.
        numVaporNumber.Minimum = 1
        numVaporNumber.Maximum = Maximum

    End Sub


    ''' <summary>Handles the ValueChanged event of the trbStartX control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub trbStartX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbStartX.ValueChanged
        ' The format "#0.00" always shows a leading digit and two decimals: 5 becomes "0.05" and
        ' -1234 becomes "-12.34". btnApply parses these labels, so changing the format changes the
        ' stored values.
        lblStartXVal.Text = Format(trbStartX.Value / 100, "#0.00")
    End Sub


    ''' <summary>Handles the ValueChanged event of the trbStartY control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub trbStartY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbStartY.ValueChanged
        lblStartYVal.Text = Format(trbStartY.Value / 100, "#0.00")
    End Sub


    ''' <summary>Handles the ValueChanged event of the trbStartZ control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub trbStartZ_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbStartZ.ValueChanged
        lblStartZVal.Text = Format(trbStartZ.Value / 100, "#0.00")
    End Sub


    ''' <summary>Handles the ValueChanged event of the trbEndX control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub trbEndX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbEndX.ValueChanged
        lblEndXVal.Text = Format(trbEndX.Value / 100, "#0.00")
    End Sub


    ''' <summary>Handles the ValueChanged event of the trbEndY control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub trbEndY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbEndY.ValueChanged
        lblEndYVal.Text = Format(trbEndY.Value / 100, "#0.00")
    End Sub


    ''' <summary>Handles the ValueChanged event of the trbEndZ control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub trbEndZ_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbEndZ.ValueChanged
        lblEndZVal.Text = Format(trbEndZ.Value / 100, "#0.00")
    End Sub


    ''' <summary>Handles the ValueChanged event of the trbInit control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub trbInit_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbInit.ValueChanged
        ' The "+" is only for display and parses back in btnApply. The range 0..3000 shows as
        ' "+0.000" to "+3.000".
        lblInitVal.Text = "+" & Format(trbInit.Value / 1000, "#0.000")
    End Sub


    ''' <summary>Handles the ValueChanged event of the trbGrowth control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub trbGrowth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbGrowth.ValueChanged
        ' Format already writes "-" for negative values, so only non-negative ones get a "+": -125
        ' shows "-0.0125" and 125 shows "+0.0125".
        If trbGrowth.Value < 0 Then
            lblGrowthVal.Text = Format(trbGrowth.Value / 10000, "#0.0000")
        Else
            lblGrowthVal.Text = "+" & Format(trbGrowth.Value / 10000, "#0.0000")
        End If
    End Sub


    ''' <summary>Handles the ValueChanged event of the trbRandPos control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub trbRandPos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbRandPos.ValueChanged
        ' The range 0..1000 shows as "+0.000" to "+1.000".
        lblRandPosVal.Text = "+" & Format(trbRandPos.Value / 1000, "#0.000")
    End Sub


    ''' <summary>Handles the ValueChanged event of the trbT1 control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub trbT1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbT1.ValueChanged
        ' Same sign handling as growth, in thousandths: 500 shows "+0.500".
        If trbT1.Value >= 0 Then
            lblT1Val.Text = "+" & Format(trbT1.Value / 1000, "#0.000")
        Else
            lblT1Val.Text = Format(trbT1.Value / 1000, "#0.000")
        End If
    End Sub


    ''' <summary>Handles the ValueChanged event of the trbA1 control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub trbA1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbA1.ValueChanged
        If trbA1.Value >= 0 Then
            lblA1val.Text = "+" & Format(trbA1.Value / 1000, "#0.000")
        Else
            lblA1val.Text = Format(trbA1.Value / 1000, "#0.000")
        End If
    End Sub


    ''' <summary>Handles the ValueChanged event of the trbT2 control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub trbT2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbT2.ValueChanged
        If trbT2.Value >= 0 Then
            lblT2Val.Text = "+" & Format(trbT2.Value / 1000, "#0.000")
        Else
            lblT2Val.Text = Format(trbT2.Value / 1000, "#0.000")
        End If
    End Sub


    ''' <summary>Handles the ValueChanged event of the trbA2 control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub trbA2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbA2.ValueChanged
        If trbA2.Value >= 0 Then
            lblA2Val.Text = "+" & Format(trbA2.Value / 1000, "#0.000")
        Else
            lblA2Val.Text = Format(trbA2.Value / 1000, "#0.000")
        End If
    End Sub


    ''' <summary>Handles the ValueChanged event of the trbT3 control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub trbT3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbT3.ValueChanged
        If trbT3.Value >= 0 Then
            lblT3Val.Text = "+" & Format(trbT3.Value / 1000, "#0.000")
        Else
            lblT3Val.Text = Format(trbT3.Value / 1000, "#0.000")
        End If
    End Sub


    ''' <summary>Handles the ValueChanged event of the trbA3 control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub trbA3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbA3.ValueChanged
        If trbA3.Value >= 0 Then
            lblA3Val.Text = "+" & Format(trbA3.Value / 1000, "#0.000")
        Else
            lblA3Val.Text = Format(trbA3.Value / 1000, "#0.000")
        End If
    End Sub


    ''' <summary>Handles the ValueChanged event of the trbT4 control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub trbT4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbT4.ValueChanged
        If trbT4.Value >= 0 Then
            lblT4Val.Text = "+" & Format(trbT4.Value / 1000, "#0.000")
        Else
            lblT4Val.Text = Format(trbT4.Value / 1000, "#0.000")
        End If
    End Sub


    ''' <summary>Handles the ValueChanged event of the trbA4 control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub trbA4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbA4.ValueChanged
        If trbA4.Value >= 0 Then
            lblA4Val.Text = "+" & Format(trbA4.Value / 1000, "#0.000")
        Else
            lblA4Val.Text = Format(trbA4.Value / 1000, "#0.000")
        End If
    End Sub


    ''' <summary>Handles the ValueChanged event of the numLevel control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub numLevel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numLevel.ValueChanged
        ' btnApply reads Level from this text, not from the spinner.
        lblLevelVal.Text = numLevel.Value
    End Sub


    ''' <summary>Handles the ValueChanged event of the numPsid control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub numPsid_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPsid.ValueChanged
        ' btnApply reads Psid from this text, not from the spinner.
        lblPsidVal.Text = numPsid.Value
    End Sub


    ''' <summary>Handles the Click event of the btnApply control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        ' The designer gives btnApply DialogResult.OK, so a modal dialog closes after this handler
        ' and the caller then reads the fields. The values are copied back from the formatted
        ' labels, not from the sliders. Each label shows exactly the slider resolution: two
        ' decimals for positions, three for size, spread, time and alpha, and four for growth.
        ' Nothing is lost, so "12.34" returns 12.34, and a leading "+" parses like any number.
        Nr = Convert.ToInt32(numVaporNumber.Value)
        StartX = lblStartXVal.Text
        StartY = lblStartYVal.Text
        StartZ = lblStartZVal.Text
        EndX = lblEndXVal.Text
        EndY = lblEndYVal.Text
        EndZ = lblEndZVal.Text
        Init = lblInitVal.Text
        Growth = lblGrowthVal.Text
        RandPos = lblRandPosVal.Text
        T1 = lblT1Val.Text
        A1 = lblA1val.Text
        T2 = lblT2Val.Text
        A2 = lblA2Val.Text
        T3 = lblT3Val.Text
        A3 = lblA3Val.Text
        T4 = lblT4Val.Text
        A4 = lblA4Val.Text
        Level = lblLevelVal.Text
        Psid = lblPsidVal.Text
    End Sub


    ''' <summary>Handles the Click event of the btnDelete control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        ' The designer gives btnDelete DialogResult.Cancel, so answering No still closes the
        ' dialog with Cancel, the same result as the Cancel button. Answering Yes overrides it
        ' with Yes, which is how the caller tells a deletion apart. Nr then names the entry to
        ' delete, taken from the spinner rather than from the value passed in.
        Dim result As DialogResult = MessageBox.Show("Are you sure you want to delete Vapor: " & numVaporNumber.Value & "?", _
                                                     "Question", MessageBoxButtons.YesNo)
        If result = DialogResult.Yes Then
            Nr = Convert.ToInt32(numVaporNumber.Value)

            Me.DialogResult = Windows.Forms.DialogResult.Yes
            Me.Close()
        End If

    End Sub


    ''' <summary>Handles the Click event of the btnStartFlipFwdAft control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnStartFlipFwdAft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartFlipFwdAft.Click
        trbStartX.Value *= -1
    End Sub


    ''' <summary>Handles the Click event of the btnStartFlipLeftRight control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnStartFlipLeftRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartFlipLeftRight.Click
        ' Left sits at the Minimum end and Right at the Maximum end, so positive Y is right.
        trbStartY.Value *= -1
    End Sub


    ''' <summary>Handles the Click event of the btnStartFlipUpDown control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnStartFlipUpDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartFlipUpDown.Click
        ' Up sits at the Minimum end and Down at the Maximum end, so positive Z is down.
        trbStartZ.Value *= -1
    End Sub


    ''' <summary>Handles the Click event of the btnEndFlipFwdAft control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnEndFlipFwdAft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEndFlipFwdAft.Click
        ' Same symmetric flip as the start X slider.
        trbEndX.Value *= -1
    End Sub


    ''' <summary>Handles the Click event of the btnEndFlipLeftRight control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnEndFlipLeftRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEndFlipLeftRight.Click
        trbEndY.Value *= -1
    End Sub


    ''' <summary>Handles the Click event of the btnEndFlipUpDown control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnEndFlipUpDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEndFlipUpDown.Click
        trbEndZ.Value *= -1
    End Sub


    ''' <summary>Handles the Click event of the btnStartXs control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnStartXs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartXs.Click
        ' The check uses the StartX, StartY and StartZ fields, which hold the values from Load or
        ' the last Apply, not the current slider positions. While StartX is 20, X-Small leaves the
        ' range as it is even if the slider has since been moved to 5.
        If Math.Abs(StartX) <= XSmall And Math.Abs(StartY) <= XSmall And Math.Abs(StartZ) <= XSmall Then
            SetStartXSmall()
        End If
    End Sub


    ''' <summary>Handles the Click event of the btnStartSmall control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnStartSmall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartSmall.Click
        If Math.Abs(StartX) <= Small And Math.Abs(StartY) <= Small And Math.Abs(StartZ) <= Small Then
            SetStartSmall()
        End If
    End Sub


    ''' <summary>Handles the Click event of the btnStartMedium control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnStartMedium_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartMedium.Click
        If Math.Abs(StartX) <= Med And Math.Abs(StartY) <= Med And Math.Abs(StartZ) <= Med Then
            SetStartMed()
        End If
    End Sub


    ''' <summary>Handles the Click event of the btnStartLarge control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnStartLarge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartLarge.Click
        If Math.Abs(StartX) <= Large And Math.Abs(StartY) <= Large And Math.Abs(StartZ) <= Large Then
            SetStartLarge()
        End If
    End Sub


    ''' <summary>Handles the Click event of the btnEndXs control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnEndXs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEndXs.Click
        ' Same rule for the end position, checked against the stored EndX, EndY and EndZ fields.
        If Math.Abs(EndX) <= XSmall And Math.Abs(EndY) <= XSmall And Math.Abs(EndZ) <= XSmall Then
            SetEndXSmall()
        End If
    End Sub


    ''' <summary>Handles the Click event of the btnEndSmall control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnEndSmall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEndSmall.Click
        If Math.Abs(EndX) <= Small And Math.Abs(EndY) <= Small And Math.Abs(EndZ) <= Small Then
            SetEndSmall()
        End If
    End Sub


    ''' <summary>Handles the Click event of the btnEndMedium control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnEndMedium_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEndMedium.Click
        If Math.Abs(EndX) <= Med And Math.Abs(EndY) <= Med And Math.Abs(EndZ) <= Med Then
            SetEndMed()
        End If
    End Sub


    ''' <summary>Handles the Click event of the btnEndLarge control.</summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnEndLarge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEndLarge.Click
        If Math.Abs(EndX) <= Large And Math.Abs(EndY) <= Large And Math.Abs(EndZ) <= Large Then
            SetEndLarge()
        End If
    End Sub


    ''' <summary>Sets the size of the start to extra small.</summary>
    Private Sub SetStartXSmall()

        ' Maximum is set before Minimum. Every range is symmetric around zero, so the new Maximum
        ' is positive and never below the current Minimum, and the TrackBar never sees Minimum
        ' above Maximum. Narrowing the range pulls a slider value outside it to the nearest end:
        ' 2000 (20.00) becomes 1500 under X-Small.
        trbStartX.Maximum = XSmall * 100
        trbStartX.Minimum = XSmall * -100
        trbStartY.Maximum = XSmall * 100
        trbStartY.Minimum = XSmall * -100
        trbStartZ.Maximum = XSmall * 100
        trbStartZ.Minimum = XSmall * -100
        ' Ticks every 1.00 unit over ±15 give 30 intervals. Small uses 3.5 units, Medium 10 and
        ' Large 20, each giving 20 intervals across its range.
        trbStartX.TickFrequency = 100
        trbStartY.TickFrequency = 100
        trbStartZ.TickFrequency = 100
        SetStartMaxMin()

        ' Exactly one scale button is disabled, marking the range in use.
        btnStartXs.Enabled = False
        btnStartSmall.Enabled = True
        btnStartMedium.Enabled = True
        btnStartLarge.Enabled = True

    End Sub


    ''' <summary>Sets the size of the start to small.</summary>
    Private Sub SetStartSmall()

        ' Small covers ±35.00 units, held as ±3500 hundredths.
        trbStartX.Maximum = Small * 100
        trbStartX.Minimum = Small * -100
        trbStartY.Maximum = Small * 100
        trbStartY.Minimum = Small * -100
        trbStartZ.Maximum = Small * 100
        trbStartZ.Minimum = Small * -100
        trbStartX.TickFrequency = 350
        trbStartY.TickFrequency = 350
        trbStartZ.TickFrequency = 350
        SetStartMaxMin()

        btnStartXs.Enabled = True
        btnStartSmall.Enabled = False
        btnStartMedium.Enabled = True
        btnStartLarge.Enabled = True

    End Sub


    ''' <summary>Sets the size of the start to medium.</summary>
    Private Sub SetStartMed()

        ' Medium covers ±100.00 units, held as ±10000 hundredths.
        trbStartX.Maximum = Med * 100
        trbStartX.Minimum = Med * -100
        trbStartY.Maximum = Med * 100
        trbStartY.Minimum = Med * -100
        trbStartZ.Maximum = Med * 100
        trbStartZ.Minimum = Med * -100
        trbStartX.TickFrequency = 1000
        trbStartY.TickFrequency = 1000
        trbStartZ.TickFrequency = 1000
        SetStartMaxMin()

        btnStartXs.Enabled = True
        btnStartSmall.Enabled = True
        btnStartMedium.Enabled = False
        btnStartLarge.Enabled = True

    End Sub


    ''' <summary>Sets the size of the start to large.</summary>
    Private Sub SetStartLarge()

        ' Large covers ±200.00 units, held as ±20000 hundredths, the same span as the designer
        ' range.
        trbStartX.Maximum = Large * 100
        trbStartX.Minimum = Large * -100
        trbStartY.Maximum = Large * 100
        trbStartY.Minimum = Large * -100
        trbStartZ.Maximum = Large * 100
        trbStartZ.Minimum = Large * -100
        trbStartX.TickFrequency = 2000
        trbStartY.TickFrequency = 2000
        trbStartZ.TickFrequency = 2000
        SetStartMaxMin()

        btnStartXs.Enabled = True
        btnStartSmall.Enabled = True
        btnStartMedium.Enabled = True
        btnStartLarge.Enabled = False

    End Sub


    ''' <summary>Sets the start maximum and minimum.</summary>
    Private Sub SetStartMaxMin()

        ' The labels show the ends in whole units: a Minimum of -1500 gives "-15".
        lblStartX_Neg.Text = trbStartX.Minimum / 100
        lblStartX_Pos.Text = trbStartX.Maximum / 100
        lblStartY_Neg.Text = trbStartY.Minimum / 100
        lblStartY_Pos.Text = trbStartY.Maximum / 100
        lblStartZ_Neg.Text = trbStartZ.Minimum / 100
        lblStartZ_Pos.Text = trbStartZ.Maximum / 100

    End Sub

    ''' <summary>Sets the size of the end to extra small.</summary>
    Private Sub SetEndXSmall()

        ' Same order and clamping as SetStartXSmall, applied to the end sliders.
        trbEndX.Maximum = XSmall * 100
        trbEndX.Minimum = XSmall * -100
        trbEndY.Maximum = XSmall * 100
        trbEndY.Minimum = XSmall * -100
        trbEndZ.Maximum = XSmall * 100
        trbEndZ.Minimum = XSmall * -100
        trbEndX.TickFrequency = 100
        trbEndY.TickFrequency = 100
        trbEndZ.TickFrequency = 100
        SetEndMaxMin()

        btnEndXs.Enabled = False
        btnEndSmall.Enabled = True
        btnEndMedium.Enabled = True
        btnEndLarge.Enabled = True

    End Sub


    ''' <summary>Sets the size of the end to small.</summary>
    Private Sub SetEndSmall()

        trbEndX.Maximum = Small * 100
        trbEndX.Minimum = Small * -100
        trbEndY.Maximum = Small * 100
        trbEndY.Minimum = Small * -100
        trbEndZ.Maximum = Small * 100
        trbEndZ.Minimum = Small * -100
        trbEndX.TickFrequency = 350
        trbEndY.TickFrequency = 350
        trbEndZ.TickFrequency = 350
        SetEndMaxMin()

        btnEndXs.Enabled = True
        btnEndSmall.Enabled = False
        btnEndMedium.Enabled = True
        btnEndLarge.Enabled = True

    End Sub


    ''' <summary>Sets the size of the end to medium.</summary>
    Private Sub SetEndMed()

        trbEndX.Maximum = Med * 100
        trbEndX.Minimum = Med * -100
        trbEndY.Maximum = Med * 100
        trbEndY.Minimum = Med * -100
        trbEndZ.Maximum = Med * 100
        trbEndZ.Minimum = Med * -100
        trbEndX.TickFrequency = 1000
        trbEndY.TickFrequency = 1000
        trbEndZ.TickFrequency = 1000
        SetEndMaxMin()

        btnEndXs.Enabled = True
        btnEndSmall.Enabled = True
        btnEndMedium.Enabled = False
        btnEndLarge.Enabled = True

    End Sub


    ''' <summary>Sets the size of the end to large.</summary>
    Private Sub SetEndLarge()

        trbEndX.Maximum = Large * 100
        trbEndX.Minimum = Large * -100
        trbEndY.Maximum = Large * 100
        trbEndY.Minimum = Large * -100
        trbEndZ.Maximum = Large * 100
        trbEndZ.Minimum = Large * -100
        trbEndX.TickFrequency = 2000
        trbEndY.TickFrequency = 2000
        trbEndZ.TickFrequency = 2000
        SetEndMaxMin()

        btnEndXs.Enabled = True
        btnEndSmall.Enabled = True
        btnEndMedium.Enabled = True
        btnEndLarge.Enabled = False

    End Sub


    ''' <summary>Sets the end maximum and minimum.</summary>
    Private Sub SetEndMaxMin()

        ' Labels show the ends in units: a Maximum of 3500 gives "35".
        lblEndX_Neg.Text = trbEndX.Minimum / 100
        lblEndX_Pos.Text = trbEndX.Maximum / 100
        lblEndY_Neg.Text = trbEndY.Minimum / 100
        lblEndY_Pos.Text = trbEndY.Maximum / 100
        lblEndZ_Neg.Text = trbEndZ.Minimum / 100
        lblEndZ_Pos.Text = trbEndZ.Maximum / 100

    End Sub

End Class
