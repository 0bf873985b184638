Partial Public Class fclsMain
	Inherits Form

	''' <summary>
	''' Draws the military-power thrust chart into a new bitmap and shows it in
	''' cntPropulsion.picMil. When SavePic is True, it also writes the chart as a JPEG.
	''' </summary>
	Sub DrawThrustMil(ByVal SavePic As Boolean)
		DrawThrust(SavePic, Thrust2, cntPropulsion.dgvThrust2, "Thrust Mil Power", cntPropulsion.picMil, "_Thrust1_Mil.jpg")
	End Sub

	''' <summary>
	''' Draws one thrust table (Thr, curves chosen by the Graph column of Dgv) into a new bitmap
	''' titled Title and shows it in Pic. When SavePic is True, it also writes the chart as a JPEG
	''' named after the aircraft and FileEnd.
	''' </summary>
	Private Sub DrawThrust(ByVal SavePic As Boolean, ByVal Thr As Single(,), ByVal Dgv As DataGridView, ByVal Title As String, ByVal Pic As PictureBox, ByVal FileEnd As String)
		Dim XStep As Double
		Dim StepCount As Integer
		Dim YStep As Double
		Dim MapIndex As Integer
		Dim AircraftName As String
		Dim YMajor(), XMajor() As Double
		Dim BmpT As Bitmap
		Dim TickX, TickNr As Integer
		Dim GrT As Graphics
		Dim PlotTop As Integer
		Dim ThrustPerPixel, MachPerPixel As Double
		Dim TickY As Integer
		Dim XTicks(), YTicks() As Integer
		Dim StepDivisor As Integer
		Dim PlotLeft, PlotBottom, PlotRight As Integer
		Dim YStepDivisor As Object
		Dim XDivisions As Integer
		Dim YDivisions As Integer
		Dim ThrValue As Single
		Dim MaxMach As Single
		Dim MaxThrust As Single
		Dim LabelText As String
		Dim L As Integer
		Dim CentreX As Integer
		Dim TextX As Integer
		Dim X1, X2, Y1, Y2 As Integer
		Dim Fnt8 As Font = New Font(System.Drawing.FontFamily.GenericSansSerif, 8, FontStyle.Regular)
		Dim Fnt10 As Font = New Font(System.Drawing.FontFamily.GenericSansSerif, 10, FontStyle.Regular)
		Dim Fnt10B As Font = New Font(System.Drawing.FontFamily.GenericSerif, 10, FontStyle.Bold)
		Dim FntTitle As Font = New Font(System.Drawing.FontFamily.GenericSansSerif, 14, FontStyle.Regular)
		Dim FntLarge As Font = New Font(System.Drawing.FontFamily.GenericSansSerif, 14, FontStyle.Regular)

		' Fixed 1200 × 800 canvas. PlotBottom = 750 and the tick steps above are worked out from these
		' sizes.
		BmpT = New Bitmap(1200, 800, Imaging.PixelFormat.Format32bppPArgb)
		GrT = Graphics.FromImage(BmpT)
		GrT.Clear(Color.White)
		GrT.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
		XDivisions = 0
		YDivisions = 0

		MaxThrust = Thr(0, 0)
		Dim m As Integer
		For m = 0 To ThrustMach.Length
			Dim s As Integer
			For s = 0 To ThrustAlt.Length
				ThrValue = Thr(s, m) 'Get the Max of the Thrust, Rows for Altitude, Columns for Mach
				If ThrValue > MaxThrust Then MaxThrust = ThrValue
			Next s
		Next m
		' ThrustMach(0) seeds the maximum, so an empty array throws IndexOutOfRangeException here.
		MaxMach = ThrustMach(0)

		Dim n As Integer
		For n = 0 To ThrustMach.Length - 1
			Dim Mach As Single = ThrustMach(n)
			If Mach > MaxMach Then MaxMach = Mach 'Get the Max of the Mach
		Next n

		' The thrust tiers here are repeated in YDivisions, the label blocks and ThrustPerPixel. A
		' boundary changed in one place must change in all four, or the curves and labels
		' disagree.
		If MaxThrust <= 20000 Then
			YStepDivisor = 500
		ElseIf MaxThrust > 20000 And MaxThrust <= 30000 Then
			YStepDivisor = 800
		ElseIf MaxThrust > 30000 And MaxThrust <= 40000 Then
			YStepDivisor = 950
		ElseIf MaxThrust > 40000 And MaxThrust <= 50000 Then
			YStepDivisor = 1300
		Else
			YStepDivisor = 1300
		End If

		StepDivisor = 500

		PlotTop = 50 'Grid is 50 pixels
		PlotLeft = 150 'thrust axis position
		PlotBottom = BmpT.Height - 50 'mach axis position
		PlotRight = BmpT.Width - 50

		' The Mach tiers are repeated in the X labels and MachPerPixel. Each major tick is 5 minor
		' ticks, which is 30 px or 0.1 Mach. So 76 divisions give 15 intervals for 1.5, 101 give
		' 20 for 2.0, and 151 give 30 for 3.0.
		If MaxMach <= 1.5 Then
			XDivisions = 76
		ElseIf MaxMach > 1.5 And MaxMach <= 2 Then
			XDivisions = 101
		Else
			XDivisions = 151
		End If
		If MaxThrust <= 20000 Then
			YDivisions = 101
		ElseIf MaxThrust > 20000 And MaxThrust <= 30000 Then
			YDivisions = 151
		ElseIf MaxThrust > 30000 And MaxThrust <= 40000 Then
			YDivisions = 201
		ElseIf MaxThrust > 40000 And MaxThrust <= 50000 Then
			YDivisions = 251
		ElseIf MaxThrust > 50000 Then
			YDivisions = 301
		End If

		' Each array gets one slot more than the loops fill; they write indices 0 to Divisions −
		' 1.
		ReDim XTicks(XDivisions)
		ReDim YTicks(YDivisions)

		' 800 / 500 = 1.6, so a minor X step is 4 × 1.6 = 6.4 px before rounding.
		XStep = BmpT.Height / StepDivisor
		' YStep = 800 / YStepDivisor, and it only sets the vertical tick spacing. With YStepDivisor 1300, 4 ×
		' YStep ≈ 2.46 px, which rounds to 2.
		YStep = BmpT.Height / YStepDivisor

		XTicks(0) = PlotLeft
		TickNr = 1

		'the first minor ticks on xaxis
		TickX = PlotLeft + 4 * XStep

		' Because TickX is an Integer, each added 6.4 is rounded back, so the minor ticks sit
		' exactly 6 px apart: 150, 156, 162 and so on. The last tick is at 150 + 6 × (XDivisions −
		' 1), which is 600, 750 or 1050.
		While TickNr <> XDivisions
			XTicks(TickNr) = TickX
			TickX = TickX + 4 * XStep
			TickNr = TickNr + 1
		End While

		TickY = PlotBottom
		TickNr = 0

		' TickY is an Integer, so the 4 × YStep step is rounded each time. The real spacing is 6,
		' 4, 3 or 2 px for YStepDivisor 500, 800, 950 or 1300. With 101 divisions at 6 px, the top line
		' sits at 750 − 600 = 150.
		While TickNr <> YDivisions
			YTicks(TickNr) = TickY
			TickY = TickY - 4 * YStep
			TickNr = TickNr + 1
		End While

		' PlotTop now holds the y of the topmost grid line, which is the top of the plot. The
		' vertical lines, the thrust scale and the title all use it, so this must run before them.
		PlotTop = YTicks(TickNr - 1)

		' XDivisions / 5 is a Double, and ReDim rounds it. For 76 this gives 17.2, so 17 slots,
		' while 16 majors are stored. For Y with 101 divisions there are 22 slots for 20 majors.
		ReDim XMajor(XDivisions / 5 + 2)
		ReDim YMajor(YDivisions / 5 + 2)

		StepCount = 5
		MapIndex = 0

		'X ALIGN AXIS
		TickNr = 0

		While TickNr <> XDivisions
			If StepCount = 5 Then
				XMajor(MapIndex) = XTicks(TickNr)
				' Major vertical lines are black and always drawn; minor ones are drawn only when
				' blnThrFineGrid is set.
				GrT.DrawLine(BlackPen, XTicks(TickNr), PlotTop, XTicks(TickNr), PlotBottom) 'Axis line
				MapIndex = MapIndex + 1
				StepCount = 0
			Else
				If blnThrFineGrid Then
					GrT.DrawLine(GrayPen, XTicks(TickNr), PlotTop, XTicks(TickNr), PlotBottom) 'Minor Tics
				End If
			End If

			StepCount = StepCount + 1
			TickNr = TickNr + 1
		End While
		' PlotRight now holds the x of the last tick (600, 750 or 1050 px). This is the right end of the
		' plot, used by the horizontal lines, the Mach scale, the title and the legend.
		PlotRight = XTicks(TickNr - 1)

		MapIndex = 0
		StepCount = 0
		TickNr = 0

		' StepCount starts at 0 here but at 5 in the X loop, so the first major thrust line is index
		' 5, not the axis. This gives YMajor(k) = YTicks(5k + 5), and the labels below
		' rely on that offset.
		While TickNr <> YDivisions
			If StepCount = 5 Then
				YMajor(MapIndex) = YTicks(TickNr)
				GrT.DrawLine(BlackPen, PlotLeft, YTicks(TickNr), PlotRight, YTicks(TickNr)) 'Axis line
				MapIndex = MapIndex + 1
				StepCount = 0
			Else
				If blnThrFineGrid Then
					GrT.DrawLine(GrayPen, PlotLeft, YTicks(TickNr), PlotRight, YTicks(TickNr)) 'Minor Tics
				End If
			End If

			StepCount = StepCount + 1
			TickNr = TickNr + 1
		End While

		GrT.DrawLine(BlackPen, PlotLeft, PlotBottom, PlotRight, PlotBottom)

		'X ALIGN Lables
		If MaxMach <= 1.5 Then
			GrT.DrawString("0.0", Fnt10, Brushes.Black, PlotLeft - 5, PlotBottom + 5)
			GrT.DrawString("0.1", Fnt10, Brushes.Black, XMajor(1) - 5, PlotBottom + 5)
			GrT.DrawString("0.2", Fnt10, Brushes.Black, XMajor(2) - 5, PlotBottom + 5)
			GrT.DrawString("0.3", Fnt10, Brushes.Black, XMajor(3) - 5, PlotBottom + 5)
			GrT.DrawString("0.4", Fnt10, Brushes.Black, XMajor(4) - 5, PlotBottom + 5)
			GrT.DrawString("0.5", Fnt10, Brushes.Black, XMajor(5) - 5, PlotBottom + 5)
			GrT.DrawString("0.6", Fnt10, Brushes.Black, XMajor(6) - 5, PlotBottom + 5)
			GrT.DrawString("0.7", Fnt10, Brushes.Black, XMajor(7) - 5, PlotBottom + 5)
			GrT.DrawString("0.8", Fnt10, Brushes.Black, XMajor(8) - 5, PlotBottom + 5)
			GrT.DrawString("0.9", Fnt10, Brushes.Black, XMajor(9) - 5, PlotBottom + 5)
			GrT.DrawString("1.0", Fnt10, Brushes.Black, XMajor(10) - 5, PlotBottom + 5)
			GrT.DrawString("1.1", Fnt10, Brushes.Black, XMajor(11) - 5, PlotBottom + 5)
			GrT.DrawString("1.2", Fnt10, Brushes.Black, XMajor(12) - 5, PlotBottom + 5)
			GrT.DrawString("1.3", Fnt10, Brushes.Black, XMajor(13) - 5, PlotBottom + 5)
			GrT.DrawString("1.4", Fnt10, Brushes.Black, XMajor(14) - 5, PlotBottom + 5)
			GrT.DrawString("1.5", Fnt10, Brushes.Black, XMajor(15) - 5, PlotBottom + 5)
		ElseIf MaxMach > 1.5 And MaxMach <= 2 Then
			GrT.DrawString("0.0", Fnt10, Brushes.Black, PlotLeft - 5, PlotBottom + 5)
			GrT.DrawString("0.1", Fnt10, Brushes.Black, XMajor(1) - 5, PlotBottom + 5)
			GrT.DrawString("0.2", Fnt10, Brushes.Black, XMajor(2) - 5, PlotBottom + 5)
			GrT.DrawString("0.3", Fnt10, Brushes.Black, XMajor(3) - 5, PlotBottom + 5)
			GrT.DrawString("0.4", Fnt10, Brushes.Black, XMajor(4) - 5, PlotBottom + 5)
			GrT.DrawString("0.5", Fnt10, Brushes.Black, XMajor(5) - 5, PlotBottom + 5)
			GrT.DrawString("0.6", Fnt10, Brushes.Black, XMajor(6) - 5, PlotBottom + 5)
			GrT.DrawString("0.7", Fnt10, Brushes.Black, XMajor(7) - 5, PlotBottom + 5)
			GrT.DrawString("0.8", Fnt10, Brushes.Black, XMajor(8) - 5, PlotBottom + 5)
			GrT.DrawString("0.9", Fnt10, Brushes.Black, XMajor(9) - 5, PlotBottom + 5)
			GrT.DrawString("1.0", Fnt10, Brushes.Black, XMajor(10) - 5, PlotBottom + 5)
			GrT.DrawString("1.1", Fnt10, Brushes.Black, XMajor(11) - 5, PlotBottom + 5)
			GrT.DrawString("1.2", Fnt10, Brushes.Black, XMajor(12) - 5, PlotBottom + 5)
			GrT.DrawString("1.3", Fnt10, Brushes.Black, XMajor(13) - 5, PlotBottom + 5)
			GrT.DrawString("1.4", Fnt10, Brushes.Black, XMajor(14) - 5, PlotBottom + 5)
			GrT.DrawString("1.5", Fnt10, Brushes.Black, XMajor(15) - 5, PlotBottom + 5)
			GrT.DrawString("1.6", Fnt10, Brushes.Black, XMajor(16) - 5, PlotBottom + 5)
			GrT.DrawString("1.7", Fnt10, Brushes.Black, XMajor(17) - 5, PlotBottom + 5)
			GrT.DrawString("1.8", Fnt10, Brushes.Black, XMajor(18) - 5, PlotBottom + 5)
			GrT.DrawString("1.9", Fnt10, Brushes.Black, XMajor(19) - 5, PlotBottom + 5)
			GrT.DrawString("2.0", Fnt10, Brushes.Black, XMajor(20) - 5, PlotBottom + 5)
		Else
			' Above Mach 2 the ticks are still 0.1 Mach apart, but only every second one is
			' labelled.
			GrT.DrawString("0.0", Fnt10, Brushes.Black, PlotLeft - 5, PlotBottom + 5)
			GrT.DrawString("0.2", Fnt10, Brushes.Black, XMajor(2) - 5, PlotBottom + 5)
			GrT.DrawString("0.4", Fnt10, Brushes.Black, XMajor(4) - 5, PlotBottom + 5)
			GrT.DrawString("0.6", Fnt10, Brushes.Black, XMajor(6) - 5, PlotBottom + 5)
			GrT.DrawString("0.8", Fnt10, Brushes.Black, XMajor(8) - 5, PlotBottom + 5)
			GrT.DrawString("1.0", Fnt10, Brushes.Black, XMajor(10) - 5, PlotBottom + 5)
			GrT.DrawString("1.2", Fnt10, Brushes.Black, XMajor(12) - 5, PlotBottom + 5)
			GrT.DrawString("1.4", Fnt10, Brushes.Black, XMajor(14) - 5, PlotBottom + 5)
			GrT.DrawString("1.6", Fnt10, Brushes.Black, XMajor(16) - 5, PlotBottom + 5)
			GrT.DrawString("1.8", Fnt10, Brushes.Black, XMajor(18) - 5, PlotBottom + 5)
			GrT.DrawString("2.0", Fnt10, Brushes.Black, XMajor(20) - 5, PlotBottom + 5)
			GrT.DrawString("2.2", Fnt10, Brushes.Black, XMajor(22) - 5, PlotBottom + 5)
			GrT.DrawString("2.4", Fnt10, Brushes.Black, XMajor(24) - 5, PlotBottom + 5)
			GrT.DrawString("2.6", Fnt10, Brushes.Black, XMajor(26) - 5, PlotBottom + 5)
			GrT.DrawString("2.8", Fnt10, Brushes.Black, XMajor(28) - 5, PlotBottom + 5)
			GrT.DrawString("3.0", Fnt10, Brushes.Black, XMajor(30) - 5, PlotBottom + 5)
		End If

		'Y Align Lables (Thrust)
		GrT.DrawString("0", Fnt10, Brushes.Black, PlotLeft - 15, PlotBottom - 5)
		' Odd indices are used because YMajor(2j − 1) = YTicks(10j), which is labelled
		' 2j thousand lbs. For MaxThrust ≤ 20000, YMajor(1) = 750 − 60 = 690, and 2000 lbs at
		' 33.3 lbs/px is also 60 px up.
		GrT.DrawString("2", Fnt10, Brushes.Black, PlotLeft - 15, YMajor(1) - 5)
		GrT.DrawString("4", Fnt10, Brushes.Black, PlotLeft - 15, YMajor(3) - 5)
		GrT.DrawString("6", Fnt10, Brushes.Black, PlotLeft - 15, YMajor(5) - 5)
		GrT.DrawString("8", Fnt10, Brushes.Black, PlotLeft - 15, YMajor(7) - 5)
		GrT.DrawString("10", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(9) - 5)
		GrT.DrawString("12", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(11) - 5)
		GrT.DrawString("14", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(13) - 5)
		GrT.DrawString("16", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(15) - 5)
		GrT.DrawString("18", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(17) - 5)
		GrT.DrawString("20", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(19) - 5)
		If MaxThrust > 20000 And MaxThrust <= 30000 Then
			GrT.DrawString("22", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(21) - 5)
			GrT.DrawString("24", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(23) - 5)
			GrT.DrawString("26", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(25) - 5)
			GrT.DrawString("28", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(27) - 5)
			GrT.DrawString("30", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(29) - 5)
		End If
		If MaxThrust > 30000 And MaxThrust <= 40000 Then
			GrT.DrawString("22", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(21) - 5)
			GrT.DrawString("24", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(23) - 5)
			GrT.DrawString("26", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(25) - 5)
			GrT.DrawString("28", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(27) - 5)
			GrT.DrawString("30", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(29) - 5)
			GrT.DrawString("32", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(31) - 5)
			GrT.DrawString("34", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(33) - 5)
			GrT.DrawString("36", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(35) - 5)
			GrT.DrawString("38", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(37) - 5)
			GrT.DrawString("40", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(39) - 5)
		End If
		If MaxThrust > 40000 And MaxThrust <= 50000 Then
			GrT.DrawString("22", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(21) - 5)
			GrT.DrawString("24", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(23) - 5)
			GrT.DrawString("26", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(25) - 5)
			GrT.DrawString("28", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(27) - 5)
			GrT.DrawString("30", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(29) - 5)
			GrT.DrawString("32", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(31) - 5)
			GrT.DrawString("34", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(33) - 5)
			GrT.DrawString("36", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(35) - 5)
			GrT.DrawString("38", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(37) - 5)
			GrT.DrawString("40", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(39) - 5)
			GrT.DrawString("42", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(41) - 5)
			GrT.DrawString("44", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(43) - 5)
			GrT.DrawString("46", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(45) - 5)
			GrT.DrawString("48", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(47) - 5)
			GrT.DrawString("50", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(49) - 5)
		End If
		If MaxThrust > 50000 Then
			GrT.DrawString("22", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(21) - 5)
			GrT.DrawString("24", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(23) - 5)
			GrT.DrawString("26", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(25) - 5)
			GrT.DrawString("28", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(27) - 5)
			GrT.DrawString("30", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(29) - 5)
			GrT.DrawString("32", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(31) - 5)
			GrT.DrawString("34", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(33) - 5)
			GrT.DrawString("36", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(35) - 5)
			GrT.DrawString("38", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(37) - 5)
			GrT.DrawString("40", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(39) - 5)
			GrT.DrawString("42", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(41) - 5)
			GrT.DrawString("44", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(43) - 5)
			GrT.DrawString("46", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(45) - 5)
			GrT.DrawString("48", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(47) - 5)
			GrT.DrawString("50", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(49) - 5)
			GrT.DrawString("52", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(51) - 5)
			GrT.DrawString("54", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(53) - 5)
			GrT.DrawString("56", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(55) - 5)
			GrT.DrawString("58", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(57) - 5)
			GrT.DrawString("60", Fnt10, Brushes.Black, PlotLeft - 20, YMajor(59) - 5)
		End If
		If MaxThrust <= 20000 Then
			' This is lbs per pixel over the plot height. For example, 20000 / (750 − 150) = 33.3,
			' so 12000 lbs is drawn 360 px above the axis, at y 390.
			ThrustPerPixel = 20000 / (PlotBottom - PlotTop) 'lbs per pixel
		ElseIf MaxThrust > 20000 And MaxThrust <= 30000 Then
			ThrustPerPixel = 30000 / (PlotBottom - PlotTop)
		ElseIf MaxThrust > 30000 And MaxThrust <= 40000 Then
			ThrustPerPixel = 40000 / (PlotBottom - PlotTop)
		ElseIf MaxThrust > 40000 And MaxThrust <= 50000 Then
			ThrustPerPixel = 50000 / (PlotBottom - PlotTop)
		ElseIf MaxThrust > 50000 Then
			ThrustPerPixel = 60000 / (PlotBottom - PlotTop)
		End If
		If MaxMach <= 1.5 Then
			MachPerPixel = 1.5 / (PlotRight - PlotLeft)
		ElseIf MaxMach > 1.5 And MaxMach <= 2 Then
			MachPerPixel = 2 / (PlotRight - PlotLeft)
		Else
			MachPerPixel = 3 / (PlotRight - PlotLeft)
		End If

		Dim w As Integer
		For w = 0 To ThrustNrAlt - 1
			Dim i As Integer
			' Segment i joins Mach points i and i + 1, so ThrustNrMach points make ThrustNrMach
			' − 1 segments.
			For i = 0 To ThrustNrMach - 2
				Dim sTh1 As String
				Dim sTh2 As String
				Dim Th1, Th2 As Double
				Dim Mach1, Mach2 As Double

				sTh1 = Dgv.Rows(w).Cells(i + 2).Value
				Th1 = Convert.ToDouble(sTh1)
				sTh2 = Dgv.Rows(w).Cells(i + 3).Value
				Th2 = Convert.ToDouble(sTh2)
				Mach1 = ThrustMach(i)
				Mach2 = ThrustMach(i + 1)

				' For MaxMach ≤ 1.5, MachPerPixel = 1.5 / 450, so Mach 0.9 maps to 150 + 270 = 420,
				' which is XMajor(9). Assigning to Integer rounds to whole pixels.
				X1 = PlotLeft + Mach1 / MachPerPixel
				Y1 = PlotBottom - Th1 / ThrustPerPixel
				X2 = PlotLeft + Mach2 / MachPerPixel
				Y2 = PlotBottom - Th2 / ThrustPerPixel

				' Only rows 0 to 25 have a pen, so rows beyond that are read but never drawn. A
				' row is drawn only when its column 1 holds 1.
				Select Case w
					Case 0
						If Dgv.Item(1, 0).Value = 1 Then GrT.DrawLine(Pen_0, X1, Y1, X2, Y2)
					Case 1
						If Dgv.Item(1, 1).Value = 1 Then GrT.DrawLine(Pen_1, X1, Y1, X2, Y2)
					Case 2
						If Dgv.Item(1, 2).Value = 1 Then GrT.DrawLine(Pen_2, X1, Y1, X2, Y2)
					Case 3
						If Dgv.Item(1, 3).Value = 1 Then GrT.DrawLine(Pen_3, X1, Y1, X2, Y2)
					Case 4
						If Dgv.Item(1, 4).Value = 1 Then GrT.DrawLine(Pen_4, X1, Y1, X2, Y2)
					Case 5
						If Dgv.Item(1, 5).Value = 1 Then GrT.DrawLine(Pen_5, X1, Y1, X2, Y2)
					Case 6
						If Dgv.Item(1, 6).Value = 1 Then GrT.DrawLine(Pen_6, X1, Y1, X2, Y2)
					Case 7
						If Dgv.Item(1, 7).Value = 1 Then GrT.DrawLine(Pen_7, X1, Y1, X2, Y2)
					Case 8
						If Dgv.Item(1, 8).Value = 1 Then GrT.DrawLine(Pen_8, X1, Y1, X2, Y2)
					Case 9
						If Dgv.Item(1, 9).Value = 1 Then GrT.DrawLine(Pen_9, X1, Y1, X2, Y2)
					Case 10
						If Dgv.Item(1, 10).Value = 1 Then GrT.DrawLine(Pen_10, X1, Y1, X2, Y2)
					Case 11
						If Dgv.Item(1, 11).Value = 1 Then GrT.DrawLine(Pen_11, X1, Y1, X2, Y2)
					Case 12
						If Dgv.Item(1, 12).Value = 1 Then GrT.DrawLine(Pen_12, X1, Y1, X2, Y2)
					Case 13
						If Dgv.Item(1, 13).Value = 1 Then GrT.DrawLine(Pen_13, X1, Y1, X2, Y2)
					Case 14
						If Dgv.Item(1, 14).Value = 1 Then GrT.DrawLine(Pen_14, X1, Y1, X2, Y2)
					Case 15
						If Dgv.Item(1, 15).Value = 1 Then GrT.DrawLine(Pen_15, X1, Y1, X2, Y2)
					Case 16
						If Dgv.Item(1, 16).Value = 1 Then GrT.DrawLine(Pen_16, X1, Y1, X2, Y2)
					Case 17
						If Dgv.Item(1, 17).Value = 1 Then GrT.DrawLine(Pen_17, X1, Y1, X2, Y2)
					Case 18
						If Dgv.Item(1, 18).Value = 1 Then GrT.DrawLine(Pen_18, X1, Y1, X2, Y2)
					Case 19
						If Dgv.Item(1, 19).Value = 1 Then GrT.DrawLine(Pen_19, X1, Y1, X2, Y2)
					Case 20
						If Dgv.Item(1, 20).Value = 1 Then GrT.DrawLine(Pen_20, X1, Y1, X2, Y2)
					Case 21
						If Dgv.Item(1, 21).Value = 1 Then GrT.DrawLine(Pen_21, X1, Y1, X2, Y2)
					Case 22
						If Dgv.Item(1, 22).Value = 1 Then GrT.DrawLine(Pen_22, X1, Y1, X2, Y2)
					Case 23
						If Dgv.Item(1, 23).Value = 1 Then GrT.DrawLine(Pen_23, X1, Y1, X2, Y2)
					Case 24
						If Dgv.Item(1, 24).Value = 1 Then GrT.DrawLine(Pen_24, X1, Y1, X2, Y2)
					Case 25
						If Dgv.Item(1, 25).Value = 1 Then GrT.DrawLine(Pen_25, X1, Y1, X2, Y2)
				End Select
			Next i
		Next w

		'Title
		CentreX = (PlotRight - PlotLeft) / 2 + PlotLeft

		LabelText = lblAircraft.Text
		' Mid is 1-based. Longer names are cut to 20 characters, and the cut name is also used as
		' the saved file name.
		If LabelText.Length > 20 Then LabelText = Mid(LabelText, 1, 20)

		AircraftName = LabelText
		L = LabelText.Length
		' Each character is taken as 14 px wide, so half the text width is 7 × L. For "Mach" with
		' CentreX 375: 375 − 28 = 347.
		TextX = CentreX - FntTitle.Size * L / 2
		GrT.DrawString(AircraftName, FntTitle, Brushes.Black, TextX, PlotTop - 50)

		LabelText = Title
		L = LabelText.Length
		' A fixed 80 px offset is used here instead of the text length, so changing this title
		' does not recentre it.
		TextX = CentreX - 80
		GrT.DrawString(LabelText, FntTitle, Brushes.Black, TextX, PlotTop - 30)

		'Grid X axis Label
		LabelText = "Mach"
		L = LabelText.Length
		TextX = CentreX - FntTitle.Size * L / 2
		GrT.DrawString(LabelText, FntTitle, Brushes.Black, TextX, PlotBottom + 18)

		'GridY AsxisLabel
		GrT.DrawString("Thrust", FntTitle, Brushes.Black, PlotLeft - 110, PlotBottom - 20 - (PlotBottom - PlotTop) / 2)
		' This places the label near the vertical middle of the plot. For PlotTop 150: 750 − 300
		' = 450.
		GrT.DrawString("x1000 lbs", FntTitle, Brushes.Black, PlotLeft - 120, PlotBottom - (PlotBottom - PlotTop) / 2)
		GrT.DrawString("Alt", FntTitle, Brushes.Black, PlotRight + 20, PlotTop)
		'Signature
		GrT.DrawString("Created by Flight Model Manager (" & DateTime.Today & ")", Fnt8, Brushes.Black, 5, BmpT.Height - 20)
		Dim z As Integer
		For z = 0 To ThrustAlt.Length - 1
			' Legend entries are 20 px apart, starting 20 px below the top grid line. The sample
			' line is placed 10 px lower than the text position.
			GrT.DrawString(ThrustAlt(z), FntTitle, Brushes.Black, PlotRight + 20, PlotTop + 20 + (z * 20))

			X1 = PlotRight + 80
			X2 = PlotRight + 130
			Y1 = PlotTop + 30 + (z * 20)
			Y2 = Y1
			' The legend is drawn for every entry in ThrustAlt, whether or not its curve is shown.
			' Entries past 25 get text but no sample line.
			Select Case z
				Case 0
					GrT.DrawLine(Pen_0, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_0, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 1
					GrT.DrawLine(Pen_1, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_1, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 2
					GrT.DrawLine(Pen_2, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_2, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 3
					GrT.DrawLine(Pen_3, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_3, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 4
					GrT.DrawLine(Pen_4, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_4, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 5
					GrT.DrawLine(Pen_5, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_5, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 6
					GrT.DrawLine(Pen_6, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_6, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 7
					GrT.DrawLine(Pen_7, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_7, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 8
					GrT.DrawLine(Pen_8, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_8, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 9
					GrT.DrawLine(Pen_9, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_9, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 10
					GrT.DrawLine(Pen_10, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_10, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 11
					GrT.DrawLine(Pen_11, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_11, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 12
					GrT.DrawLine(Pen_12, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_12, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 13
					GrT.DrawLine(Pen_13, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_13, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 14
					GrT.DrawLine(Pen_14, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_14, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 15
					GrT.DrawLine(Pen_15, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_15, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 16
					GrT.DrawLine(Pen_16, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_16, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 17
					GrT.DrawLine(Pen_17, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_17, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 18
					GrT.DrawLine(Pen_18, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_18, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 19
					GrT.DrawLine(Pen_19, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_19, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 20
					GrT.DrawLine(Pen_20, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_20, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 21
					GrT.DrawLine(Pen_21, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_21, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 22
					GrT.DrawLine(Pen_22, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_22, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 23
					GrT.DrawLine(Pen_23, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_23, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 24
					GrT.DrawLine(Pen_24, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_24, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
				Case 25
					GrT.DrawLine(Pen_25, X1, Y1, X2, Y2)
					GrT.DrawLine(Pen_25, X1, Y1 + 2, X2, Y2 + 2) 'Double Line for more visibility
			End Select

		Next z
		GrT.Dispose()
		Fnt8.Dispose()
		Fnt10.Dispose()
		Fnt10B.Dispose()
		FntTitle.Dispose()
		FntLarge.Dispose()

		' The chart is put on the panel before the save, so it stays shown even if the save
		' throws.
		SetChartImage(Pic, BmpT, objGraphThr1, objGraphThr2)

		If SavePic Then
			' The file is written under ProgramPath with the title as its name. Characters not
			' allowed in file names become "_".
			Dim FL As String = ProgramFile(AircraftName, FileEnd)
			BmpT.Save(FL, Imaging.ImageFormat.Jpeg)
		End If
	End Sub

End Class
