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
		Dim VDiv As Double
		Dim ChDiv As Integer
		Dim Vstep As Double
		Dim ChSt As Integer
		Dim StrNum As String
		Dim YScalPoints(), XScalPoints() As Double
		Dim BmpT As Bitmap
		Dim iGrT, VMajTicks As Integer
		Dim GrT As Graphics
		Dim GridDist As Integer
		Dim YScalCount, XScalCount As Double
		Dim VscBrk, HscBrk As Integer
		Dim YScalMinPoints(), YGridPoints() As Integer
		Dim ThrFlStart As Integer
		Dim Vs, Hs, XP8 As Integer
		Dim MaxAlt As Object
		Dim XDivisions As Integer
		Dim YDivisions As Integer
		Dim MaxTh As Single
		Dim MaxMach As Single
		Dim MaxThrust As Single
		Dim AlStr As String
		Dim L As Integer
		Dim FStX As Integer
		Dim TXOff As Integer
		Dim ChC_XStart, ChC_XEnd, ChLY, ChLYend As Integer
		Dim Fnt8 As Font = New Font(System.Drawing.FontFamily.GenericSansSerif, 8, FontStyle.Regular)
		Dim Fnt10 As Font = New Font(System.Drawing.FontFamily.GenericSansSerif, 10, FontStyle.Regular)
		Dim Fnt10B As Font = New Font(System.Drawing.FontFamily.GenericSerif, 10, FontStyle.Bold)
		Dim FntV As Font = New Font(System.Drawing.FontFamily.GenericSansSerif, 14, FontStyle.Regular)
		Dim FntH As Font = New Font(System.Drawing.FontFamily.GenericSansSerif, 14, FontStyle.Regular)

		' Fixed 1200 × 800 canvas. Hs = 750 and the tick steps above are worked out from these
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
				MaxTh = Thr(s, m) 'Get the Max of the Thrust, Rows for Altitude, Columns for Mach
				If MaxTh > MaxThrust Then MaxThrust = MaxTh
			Next s
		Next m
		' ThrustMach(0) seeds the maximum, so an empty array throws IndexOutOfRangeException here.
		MaxMach = ThrustMach(0)

		Dim n As Integer
		For n = 0 To ThrustMach.Length - 1
			Dim Mach As Single = ThrustMach(n)
			If Mach > MaxMach Then MaxMach = Mach 'Get the Max of the Mach
		Next n

		' The thrust tiers here are repeated in YDivisions, the label blocks and YScalCount. A
		' boundary changed in one place must change in all four, or the curves and labels
		' disagree.
		If MaxThrust <= 20000 Then
			MaxAlt = 500
		ElseIf MaxThrust > 20000 And MaxThrust <= 30000 Then
			MaxAlt = 800
		ElseIf MaxThrust > 30000 And MaxThrust <= 40000 Then
			MaxAlt = 950
		ElseIf MaxThrust > 40000 And MaxThrust <= 50000 Then
			MaxAlt = 1300
		Else
			MaxAlt = 1300
		End If

		ThrFlStart = 500

		GridDist = 50 'Grid is 50 pixels
		Vs = 150 'thrust axis position
		Hs = BmpT.Height - 50 'mach axis position
		XP8 = BmpT.Width - 50

		' The Mach tiers are repeated in the X labels and XScalCount. Each major tick is 5 minor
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
		ReDim YScalMinPoints(XDivisions)
		ReDim YGridPoints(YDivisions)

		VscBrk = Hs
		' 800 / 500 = 1.6, so a minor X step is 4 × 1.6 = 6.4 px before rounding.
		VDiv = BmpT.Height / ThrFlStart
		' Vstep = 800 / MaxAlt, and it only sets the vertical tick spacing. With MaxAlt 1300, 4 ×
		' Vstep ≈ 2.46 px, which rounds to 2.
		Vstep = BmpT.Height / MaxAlt

		YScalMinPoints(0) = Vs
		VMajTicks = 1

		'the first minor ticks on xaxis
		iGrT = Vs + 4 * VDiv

		' Because iGrT is an Integer, each added 6.4 is rounded back, so the minor ticks sit
		' exactly 6 px apart: 150, 156, 162 and so on. The last tick is at 150 + 6 × (XDivisions −
		' 1), which is 600, 750 or 1050.
		While VMajTicks <> XDivisions
			YScalMinPoints(VMajTicks) = iGrT
			iGrT = iGrT + 4 * VDiv
			VMajTicks = VMajTicks + 1
		End While

		HscBrk = Hs
		VMajTicks = 0

		' HscBrk is an Integer, so the 4 × Vstep step is rounded each time. The real spacing is 6,
		' 4, 3 or 2 px for MaxAlt 500, 800, 950 or 1300. With 101 divisions at 6 px, the top line
		' sits at 750 − 600 = 150.
		While VMajTicks <> YDivisions
			YGridPoints(VMajTicks) = HscBrk
			HscBrk = HscBrk - 4 * Vstep
			VMajTicks = VMajTicks + 1
		End While

		' GridDist now holds the y of the topmost grid line, which is the top of the plot. The
		' vertical lines, the thrust scale and the title all use it, so this must run before them.
		GridDist = YGridPoints(VMajTicks - 1)

		' XDivisions / 5 is a Double, and ReDim rounds it. For 76 this gives 17.2, so 17 slots,
		' while 16 majors are stored. For Y with 101 divisions there are 22 slots for 20 majors.
		ReDim XScalPoints(XDivisions / 5 + 2)
		ReDim YScalPoints(YDivisions / 5 + 2)

		ChDiv = 5
		ChSt = 0

		'X ALIGN AXIS
		VMajTicks = 0

		While VMajTicks <> XDivisions
			If ChDiv = 5 Then
				XScalPoints(ChSt) = YScalMinPoints(VMajTicks)
				' Major vertical lines are black and always drawn; minor ones are drawn only when
				' blnThrFineGrid is set.
				GrT.DrawLine(BlackPen, YScalMinPoints(VMajTicks), GridDist, YScalMinPoints(VMajTicks), Hs) 'Axis line
				ChSt = ChSt + 1
				ChDiv = 0
			Else
				If blnThrFineGrid Then
					GrT.DrawLine(GrayPens, YScalMinPoints(VMajTicks), GridDist, YScalMinPoints(VMajTicks), Hs) 'Minor Tics
				End If
			End If

			ChDiv = ChDiv + 1
			VMajTicks = VMajTicks + 1
		End While
		' XP8 now holds the x of the last tick (600, 750 or 1050 px). This is the right end of the
		' plot, used by the horizontal lines, the Mach scale, the title and the legend.
		XP8 = YScalMinPoints(VMajTicks - 1)

		ChSt = 0
		ChDiv = 0
		VMajTicks = 0

		' ChDiv starts at 0 here but at 5 in the X loop, so the first major thrust line is index
		' 5, not the axis. This gives YScalPoints(k) = YGridPoints(5k + 5), and the labels below
		' rely on that offset.
		While VMajTicks <> YDivisions
			If ChDiv = 5 Then
				YScalPoints(ChSt) = YGridPoints(VMajTicks)
				GrT.DrawLine(BlackPen, Vs, YGridPoints(VMajTicks), XP8, YGridPoints(VMajTicks)) 'Axis line
				ChSt = ChSt + 1
				ChDiv = 0
			Else
				If blnThrFineGrid Then
					GrT.DrawLine(GrayPens, Vs, YGridPoints(VMajTicks), XP8, YGridPoints(VMajTicks)) 'Minor Tics
				End If
			End If

			ChDiv = ChDiv + 1
			VMajTicks = VMajTicks + 1
		End While

		GrT.DrawLine(BlackPen, Vs, VscBrk, XP8, VscBrk)

		'X ALIGN Lables
		If MaxMach <= 1.5 Then
			GrT.DrawString("0.0", Fnt10, Brushes.Black, Vs - 5, Hs + 5)
			GrT.DrawString("0.1", Fnt10, Brushes.Black, XScalPoints(1) - 5, Hs + 5)
			GrT.DrawString("0.2", Fnt10, Brushes.Black, XScalPoints(2) - 5, Hs + 5)
			GrT.DrawString("0.3", Fnt10, Brushes.Black, XScalPoints(3) - 5, Hs + 5)
			GrT.DrawString("0.4", Fnt10, Brushes.Black, XScalPoints(4) - 5, Hs + 5)
			GrT.DrawString("0.5", Fnt10, Brushes.Black, XScalPoints(5) - 5, Hs + 5)
			GrT.DrawString("0.6", Fnt10, Brushes.Black, XScalPoints(6) - 5, Hs + 5)
			GrT.DrawString("0.7", Fnt10, Brushes.Black, XScalPoints(7) - 5, Hs + 5)
			GrT.DrawString("0.8", Fnt10, Brushes.Black, XScalPoints(8) - 5, Hs + 5)
			GrT.DrawString("0.9", Fnt10, Brushes.Black, XScalPoints(9) - 5, Hs + 5)
			GrT.DrawString("1.0", Fnt10, Brushes.Black, XScalPoints(10) - 5, Hs + 5)
			GrT.DrawString("1.1", Fnt10, Brushes.Black, XScalPoints(11) - 5, Hs + 5)
			GrT.DrawString("1.2", Fnt10, Brushes.Black, XScalPoints(12) - 5, Hs + 5)
			GrT.DrawString("1.3", Fnt10, Brushes.Black, XScalPoints(13) - 5, Hs + 5)
			GrT.DrawString("1.4", Fnt10, Brushes.Black, XScalPoints(14) - 5, Hs + 5)
			GrT.DrawString("1.5", Fnt10, Brushes.Black, XScalPoints(15) - 5, Hs + 5)
		ElseIf MaxMach > 1.5 And MaxMach <= 2 Then
			GrT.DrawString("0.0", Fnt10, Brushes.Black, Vs - 5, Hs + 5)
			GrT.DrawString("0.1", Fnt10, Brushes.Black, XScalPoints(1) - 5, Hs + 5)
			GrT.DrawString("0.2", Fnt10, Brushes.Black, XScalPoints(2) - 5, Hs + 5)
			GrT.DrawString("0.3", Fnt10, Brushes.Black, XScalPoints(3) - 5, Hs + 5)
			GrT.DrawString("0.4", Fnt10, Brushes.Black, XScalPoints(4) - 5, Hs + 5)
			GrT.DrawString("0.5", Fnt10, Brushes.Black, XScalPoints(5) - 5, Hs + 5)
			GrT.DrawString("0.6", Fnt10, Brushes.Black, XScalPoints(6) - 5, Hs + 5)
			GrT.DrawString("0.7", Fnt10, Brushes.Black, XScalPoints(7) - 5, Hs + 5)
			GrT.DrawString("0.8", Fnt10, Brushes.Black, XScalPoints(8) - 5, Hs + 5)
			GrT.DrawString("0.9", Fnt10, Brushes.Black, XScalPoints(9) - 5, Hs + 5)
			GrT.DrawString("1.0", Fnt10, Brushes.Black, XScalPoints(10) - 5, Hs + 5)
			GrT.DrawString("1.1", Fnt10, Brushes.Black, XScalPoints(11) - 5, Hs + 5)
			GrT.DrawString("1.2", Fnt10, Brushes.Black, XScalPoints(12) - 5, Hs + 5)
			GrT.DrawString("1.3", Fnt10, Brushes.Black, XScalPoints(13) - 5, Hs + 5)
			GrT.DrawString("1.4", Fnt10, Brushes.Black, XScalPoints(14) - 5, Hs + 5)
			GrT.DrawString("1.5", Fnt10, Brushes.Black, XScalPoints(15) - 5, Hs + 5)
			GrT.DrawString("1.6", Fnt10, Brushes.Black, XScalPoints(16) - 5, Hs + 5)
			GrT.DrawString("1.7", Fnt10, Brushes.Black, XScalPoints(17) - 5, Hs + 5)
			GrT.DrawString("1.8", Fnt10, Brushes.Black, XScalPoints(18) - 5, Hs + 5)
			GrT.DrawString("1.9", Fnt10, Brushes.Black, XScalPoints(19) - 5, Hs + 5)
			GrT.DrawString("2.0", Fnt10, Brushes.Black, XScalPoints(20) - 5, Hs + 5)
		Else
			' Above Mach 2 the ticks are still 0.1 Mach apart, but only every second one is
			' labelled.
			GrT.DrawString("0.0", Fnt10, Brushes.Black, Vs - 5, Hs + 5)
			GrT.DrawString("0.2", Fnt10, Brushes.Black, XScalPoints(2) - 5, Hs + 5)
			GrT.DrawString("0.4", Fnt10, Brushes.Black, XScalPoints(4) - 5, Hs + 5)
			GrT.DrawString("0.6", Fnt10, Brushes.Black, XScalPoints(6) - 5, Hs + 5)
			GrT.DrawString("0.8", Fnt10, Brushes.Black, XScalPoints(8) - 5, Hs + 5)
			GrT.DrawString("1.0", Fnt10, Brushes.Black, XScalPoints(10) - 5, Hs + 5)
			GrT.DrawString("1.2", Fnt10, Brushes.Black, XScalPoints(12) - 5, Hs + 5)
			GrT.DrawString("1.4", Fnt10, Brushes.Black, XScalPoints(14) - 5, Hs + 5)
			GrT.DrawString("1.6", Fnt10, Brushes.Black, XScalPoints(16) - 5, Hs + 5)
			GrT.DrawString("1.8", Fnt10, Brushes.Black, XScalPoints(18) - 5, Hs + 5)
			GrT.DrawString("2.0", Fnt10, Brushes.Black, XScalPoints(20) - 5, Hs + 5)
			GrT.DrawString("2.2", Fnt10, Brushes.Black, XScalPoints(22) - 5, Hs + 5)
			GrT.DrawString("2.4", Fnt10, Brushes.Black, XScalPoints(24) - 5, Hs + 5)
			GrT.DrawString("2.6", Fnt10, Brushes.Black, XScalPoints(26) - 5, Hs + 5)
			GrT.DrawString("2.8", Fnt10, Brushes.Black, XScalPoints(28) - 5, Hs + 5)
			GrT.DrawString("3.0", Fnt10, Brushes.Black, XScalPoints(30) - 5, Hs + 5)
		End If

		'Y Align Lables (Thrust)
		GrT.DrawString("0", Fnt10, Brushes.Black, Vs - 15, Hs - 5)
		' Odd indices are used because YScalPoints(2j − 1) = YGridPoints(10j), which is labelled
		' 2j thousand lbs. For MaxThrust ≤ 20000, YScalPoints(1) = 750 − 60 = 690, and 2000 lbs at
		' 33.3 lbs/px is also 60 px up.
		GrT.DrawString("2", Fnt10, Brushes.Black, Vs - 15, YScalPoints(1) - 5)
		GrT.DrawString("4", Fnt10, Brushes.Black, Vs - 15, YScalPoints(3) - 5)
		GrT.DrawString("6", Fnt10, Brushes.Black, Vs - 15, YScalPoints(5) - 5)
		GrT.DrawString("8", Fnt10, Brushes.Black, Vs - 15, YScalPoints(7) - 5)
		GrT.DrawString("10", Fnt10, Brushes.Black, Vs - 20, YScalPoints(9) - 5)
		GrT.DrawString("12", Fnt10, Brushes.Black, Vs - 20, YScalPoints(11) - 5)
		GrT.DrawString("14", Fnt10, Brushes.Black, Vs - 20, YScalPoints(13) - 5)
		GrT.DrawString("16", Fnt10, Brushes.Black, Vs - 20, YScalPoints(15) - 5)
		GrT.DrawString("18", Fnt10, Brushes.Black, Vs - 20, YScalPoints(17) - 5)
		GrT.DrawString("20", Fnt10, Brushes.Black, Vs - 20, YScalPoints(19) - 5)
		If MaxThrust > 20000 And MaxThrust <= 30000 Then
			GrT.DrawString("22", Fnt10, Brushes.Black, Vs - 20, YScalPoints(21) - 5)
			GrT.DrawString("24", Fnt10, Brushes.Black, Vs - 20, YScalPoints(23) - 5)
			GrT.DrawString("26", Fnt10, Brushes.Black, Vs - 20, YScalPoints(25) - 5)
			GrT.DrawString("28", Fnt10, Brushes.Black, Vs - 20, YScalPoints(27) - 5)
			GrT.DrawString("30", Fnt10, Brushes.Black, Vs - 20, YScalPoints(29) - 5)
		End If
		If MaxThrust > 30000 And MaxThrust <= 40000 Then
			GrT.DrawString("22", Fnt10, Brushes.Black, Vs - 20, YScalPoints(21) - 5)
			GrT.DrawString("24", Fnt10, Brushes.Black, Vs - 20, YScalPoints(23) - 5)
			GrT.DrawString("26", Fnt10, Brushes.Black, Vs - 20, YScalPoints(25) - 5)
			GrT.DrawString("28", Fnt10, Brushes.Black, Vs - 20, YScalPoints(27) - 5)
			GrT.DrawString("30", Fnt10, Brushes.Black, Vs - 20, YScalPoints(29) - 5)
			GrT.DrawString("32", Fnt10, Brushes.Black, Vs - 20, YScalPoints(31) - 5)
			GrT.DrawString("34", Fnt10, Brushes.Black, Vs - 20, YScalPoints(33) - 5)
			GrT.DrawString("36", Fnt10, Brushes.Black, Vs - 20, YScalPoints(35) - 5)
			GrT.DrawString("38", Fnt10, Brushes.Black, Vs - 20, YScalPoints(37) - 5)
			GrT.DrawString("40", Fnt10, Brushes.Black, Vs - 20, YScalPoints(39) - 5)
		End If
		If MaxThrust > 40000 And MaxThrust <= 50000 Then
			GrT.DrawString("22", Fnt10, Brushes.Black, Vs - 20, YScalPoints(21) - 5)
			GrT.DrawString("24", Fnt10, Brushes.Black, Vs - 20, YScalPoints(23) - 5)
			GrT.DrawString("26", Fnt10, Brushes.Black, Vs - 20, YScalPoints(25) - 5)
			GrT.DrawString("28", Fnt10, Brushes.Black, Vs - 20, YScalPoints(27) - 5)
			GrT.DrawString("30", Fnt10, Brushes.Black, Vs - 20, YScalPoints(29) - 5)
			GrT.DrawString("32", Fnt10, Brushes.Black, Vs - 20, YScalPoints(31) - 5)
			GrT.DrawString("34", Fnt10, Brushes.Black, Vs - 20, YScalPoints(33) - 5)
			GrT.DrawString("36", Fnt10, Brushes.Black, Vs - 20, YScalPoints(35) - 5)
			GrT.DrawString("38", Fnt10, Brushes.Black, Vs - 20, YScalPoints(37) - 5)
			GrT.DrawString("40", Fnt10, Brushes.Black, Vs - 20, YScalPoints(39) - 5)
			GrT.DrawString("42", Fnt10, Brushes.Black, Vs - 20, YScalPoints(41) - 5)
			GrT.DrawString("44", Fnt10, Brushes.Black, Vs - 20, YScalPoints(43) - 5)
			GrT.DrawString("46", Fnt10, Brushes.Black, Vs - 20, YScalPoints(45) - 5)
			GrT.DrawString("48", Fnt10, Brushes.Black, Vs - 20, YScalPoints(47) - 5)
			GrT.DrawString("50", Fnt10, Brushes.Black, Vs - 20, YScalPoints(49) - 5)
		End If
		If MaxThrust > 50000 Then
			GrT.DrawString("22", Fnt10, Brushes.Black, Vs - 20, YScalPoints(21) - 5)
			GrT.DrawString("24", Fnt10, Brushes.Black, Vs - 20, YScalPoints(23) - 5)
			GrT.DrawString("26", Fnt10, Brushes.Black, Vs - 20, YScalPoints(25) - 5)
			GrT.DrawString("28", Fnt10, Brushes.Black, Vs - 20, YScalPoints(27) - 5)
			GrT.DrawString("30", Fnt10, Brushes.Black, Vs - 20, YScalPoints(29) - 5)
			GrT.DrawString("32", Fnt10, Brushes.Black, Vs - 20, YScalPoints(31) - 5)
			GrT.DrawString("34", Fnt10, Brushes.Black, Vs - 20, YScalPoints(33) - 5)
			GrT.DrawString("36", Fnt10, Brushes.Black, Vs - 20, YScalPoints(35) - 5)
			GrT.DrawString("38", Fnt10, Brushes.Black, Vs - 20, YScalPoints(37) - 5)
			GrT.DrawString("40", Fnt10, Brushes.Black, Vs - 20, YScalPoints(39) - 5)
			GrT.DrawString("42", Fnt10, Brushes.Black, Vs - 20, YScalPoints(41) - 5)
			GrT.DrawString("44", Fnt10, Brushes.Black, Vs - 20, YScalPoints(43) - 5)
			GrT.DrawString("46", Fnt10, Brushes.Black, Vs - 20, YScalPoints(45) - 5)
			GrT.DrawString("48", Fnt10, Brushes.Black, Vs - 20, YScalPoints(47) - 5)
			GrT.DrawString("50", Fnt10, Brushes.Black, Vs - 20, YScalPoints(49) - 5)
			GrT.DrawString("52", Fnt10, Brushes.Black, Vs - 20, YScalPoints(51) - 5)
			GrT.DrawString("54", Fnt10, Brushes.Black, Vs - 20, YScalPoints(53) - 5)
			GrT.DrawString("56", Fnt10, Brushes.Black, Vs - 20, YScalPoints(55) - 5)
			GrT.DrawString("58", Fnt10, Brushes.Black, Vs - 20, YScalPoints(57) - 5)
			GrT.DrawString("60", Fnt10, Brushes.Black, Vs - 20, YScalPoints(59) - 5)
		End If
		If MaxThrust <= 20000 Then
			' This is lbs per pixel over the plot height. For example, 20000 / (750 − 150) = 33.3,
			' so 12000 lbs is drawn 360 px above the axis, at y 390.
			YScalCount = 20000 / (VscBrk - GridDist) 'lbs per pixel
		ElseIf MaxThrust > 20000 And MaxThrust <= 30000 Then
			YScalCount = 30000 / (VscBrk - GridDist)
		ElseIf MaxThrust > 30000 And MaxThrust <= 40000 Then
			YScalCount = 40000 / (VscBrk - GridDist)
		ElseIf MaxThrust > 40000 And MaxThrust <= 50000 Then
			YScalCount = 50000 / (VscBrk - GridDist)
		ElseIf MaxThrust > 50000 Then
			YScalCount = 60000 / (VscBrk - GridDist)
		End If
		If MaxMach <= 1.5 Then
			XScalCount = 1.5 / (XP8 - Vs)
		ElseIf MaxMach > 1.5 And MaxMach <= 2 Then
			XScalCount = 2 / (XP8 - Vs)
		Else
			XScalCount = 3 / (XP8 - Vs)
		End If

		Dim w As Integer
		For w = 0 To ThrustNrAlt - 1
			Dim Th As Integer
			' Segment Th joins Mach points Th and Th + 1, so ThrustNrMach points make ThrustNrMach
			' − 1 segments.
			For Th = 0 To ThrustNrMach - 2
				Dim s_Start As String
				Dim s2 As String
				Dim Th1, Th2 As Double
				Dim Mach1, Mach2 As Double
				Dim TXC1, TXC2, TYC1, TYC2 As Double

				s_Start = Dgv.Rows(w).Cells(Th + 2).Value
				Th1 = Convert.ToDouble(s_Start)
				s2 = Dgv.Rows(w).Cells(Th + 3).Value
				Th2 = Convert.ToDouble(s2)
				Mach1 = ThrustMach(Th)
				Mach2 = ThrustMach(Th + 1)
				TXC1 = Mach1 + 0
				TXC2 = Mach2 + 0
				TYC1 = Th1 + 0
				TYC2 = Th2 + 0

				' For MaxMach ≤ 1.5, XScalCount = 1.5 / 450, so Mach 0.9 maps to 150 + 270 = 420,
				' which is XScalPoints(9). Assigning to Integer rounds to whole pixels.
				ChC_XStart = Vs + TXC1 / XScalCount
				ChLY = VscBrk - TYC1 / YScalCount
				ChC_XEnd = Vs + TXC2 / XScalCount
				ChLYend = VscBrk - TYC2 / YScalCount

				' Only rows 0 to 25 have a pen, so rows beyond that are read but never drawn. A
				' row is drawn only when its column 1 holds 1.
				Select Case w
					Case 0
						If Dgv.Item(1, 0).Value = 1 Then GrT.DrawLine(Pen_0, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 1
						If Dgv.Item(1, 1).Value = 1 Then GrT.DrawLine(Pen_1, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 2
						If Dgv.Item(1, 2).Value = 1 Then GrT.DrawLine(Pen_2, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 3
						If Dgv.Item(1, 3).Value = 1 Then GrT.DrawLine(Pen_3, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 4
						If Dgv.Item(1, 4).Value = 1 Then GrT.DrawLine(Pen_4, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 5
						If Dgv.Item(1, 5).Value = 1 Then GrT.DrawLine(Pen_5, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 6
						If Dgv.Item(1, 6).Value = 1 Then GrT.DrawLine(Pen_6, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 7
						If Dgv.Item(1, 7).Value = 1 Then GrT.DrawLine(Pen_7, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 8
						If Dgv.Item(1, 8).Value = 1 Then GrT.DrawLine(Pen_8, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 9
						If Dgv.Item(1, 9).Value = 1 Then GrT.DrawLine(Pen_9, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 10
						If Dgv.Item(1, 10).Value = 1 Then GrT.DrawLine(Pen_10, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 11
						If Dgv.Item(1, 11).Value = 1 Then GrT.DrawLine(Pen_11, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 12
						If Dgv.Item(1, 12).Value = 1 Then GrT.DrawLine(Pen_12, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 13
						If Dgv.Item(1, 13).Value = 1 Then GrT.DrawLine(Pen_13, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 14
						If Dgv.Item(1, 14).Value = 1 Then GrT.DrawLine(Pen_14, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 15
						If Dgv.Item(1, 15).Value = 1 Then GrT.DrawLine(Pen_15, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 16
						If Dgv.Item(1, 16).Value = 1 Then GrT.DrawLine(Pen_16, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 17
						If Dgv.Item(1, 17).Value = 1 Then GrT.DrawLine(Pen_17, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 18
						If Dgv.Item(1, 18).Value = 1 Then GrT.DrawLine(Pen_18, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 19
						If Dgv.Item(1, 19).Value = 1 Then GrT.DrawLine(Pen_19, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 20
						If Dgv.Item(1, 20).Value = 1 Then GrT.DrawLine(Pen_20, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 21
						If Dgv.Item(1, 21).Value = 1 Then GrT.DrawLine(Pen_21, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 22
						If Dgv.Item(1, 22).Value = 1 Then GrT.DrawLine(Pen_22, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 23
						If Dgv.Item(1, 23).Value = 1 Then GrT.DrawLine(Pen_23, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 24
						If Dgv.Item(1, 24).Value = 1 Then GrT.DrawLine(Pen_24, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 25
						If Dgv.Item(1, 25).Value = 1 Then GrT.DrawLine(Pen_25, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
				End Select
			Next Th
		Next w

		'Title
		FStX = (XP8 - Vs) / 2 + Vs

		AlStr = lblAircraft.Text
		' Mid is 1-based. Longer names are cut to 20 characters, and the cut name is also used as
		' the saved file name.
		If AlStr.Length > 20 Then AlStr = Mid(AlStr, 1, 20)

		StrNum = AlStr
		L = AlStr.Length
		' Each character is taken as 14 px wide, so half the text width is 7 × L. For "Mach" with
		' FStX 375: 375 − 28 = 347.
		TXOff = FStX - FntV.Size * L / 2
		GrT.DrawString(StrNum, FntV, Brushes.Black, TXOff, GridDist - 50)

		AlStr = Title
		L = AlStr.Length
		' A fixed 80 px offset is used here instead of the text length, so changing this title
		' does not recentre it.
		TXOff = FStX - 80
		GrT.DrawString(AlStr, FntV, Brushes.Black, TXOff, GridDist - 30)

		'Grid X axis Label
		AlStr = "Mach"
		L = AlStr.Length
		TXOff = FStX - FntV.Size * L / 2
		GrT.DrawString(AlStr, FntV, Brushes.Black, TXOff, Hs + 18)

		'GridY AsxisLabel
		GrT.DrawString("Thrust", FntV, Brushes.Black, Vs - 110, Hs - 20 - (Hs - GridDist) / 2)
		' This places the label near the vertical middle of the plot. For GridDist 150: 750 − 300
		' = 450.
		GrT.DrawString("x1000 lbs", FntV, Brushes.Black, Vs - 120, Hs - (Hs - GridDist) / 2)
		GrT.DrawString("Alt", FntV, Brushes.Black, XP8 + 20, GridDist)
		'Signature
		GrT.DrawString("Created by Flight Model Manager (" & DateTime.Today & ")", Fnt8, Brushes.Black, 5, BmpT.Height - 20)
		Dim z As Integer
		For z = 0 To ThrustAlt.Length - 1
			' Legend entries are 20 px apart, starting 20 px below the top grid line. The sample
			' line is placed 10 px lower than the text position.
			GrT.DrawString(ThrustAlt(z), FntV, Brushes.Black, XP8 + 20, GridDist + 20 + (z * 20))

			ChC_XStart = XP8 + 80
			ChC_XEnd = XP8 + 130
			ChLY = GridDist + 30 + (z * 20)
			ChLYend = ChLY
			' The legend is drawn for every entry in ThrustAlt, whether or not its curve is shown.
			' Entries past 25 get text but no sample line.
			Select Case z
				Case 0
					GrT.DrawLine(Pen_0, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_0, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 1
					GrT.DrawLine(Pen_1, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_1, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 2
					GrT.DrawLine(Pen_2, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_2, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 3
					GrT.DrawLine(Pen_3, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_3, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 4
					GrT.DrawLine(Pen_4, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_4, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 5
					GrT.DrawLine(Pen_5, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_5, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 6
					GrT.DrawLine(Pen_6, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_6, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 7
					GrT.DrawLine(Pen_7, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_7, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 8
					GrT.DrawLine(Pen_8, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_8, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 9
					GrT.DrawLine(Pen_9, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_9, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 10
					GrT.DrawLine(Pen_10, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_10, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 11
					GrT.DrawLine(Pen_11, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_11, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 12
					GrT.DrawLine(Pen_12, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_12, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 13
					GrT.DrawLine(Pen_13, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_13, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 14
					GrT.DrawLine(Pen_14, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_14, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 15
					GrT.DrawLine(Pen_15, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_15, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 16
					GrT.DrawLine(Pen_16, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_16, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 17
					GrT.DrawLine(Pen_17, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_17, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 18
					GrT.DrawLine(Pen_18, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_18, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 19
					GrT.DrawLine(Pen_19, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_19, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 20
					GrT.DrawLine(Pen_20, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_20, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 21
					GrT.DrawLine(Pen_21, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_21, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 22
					GrT.DrawLine(Pen_22, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_22, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 23
					GrT.DrawLine(Pen_23, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_23, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 24
					GrT.DrawLine(Pen_24, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_24, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
				Case 25
					GrT.DrawLine(Pen_25, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					GrT.DrawLine(Pen_25, ChC_XStart, ChLY + 2, ChC_XEnd, ChLYend + 2) 'Double Line for more visibility
			End Select

		Next z
		GrT.Dispose()
		Fnt8.Dispose()
		Fnt10.Dispose()
		Fnt10B.Dispose()
		FntV.Dispose()
		FntH.Dispose()

		' The chart is put on the panel before the save, so it stays shown even if the save
		' throws.
		Dim OldPic As Image = Pic.BackgroundImage
		Pic.BackgroundImage = BmpT
		If OldPic IsNot Nothing AndAlso OldPic IsNot objGraphThr1.BackgroundImage AndAlso OldPic IsNot objGraphThr2.BackgroundImage Then OldPic.Dispose()

		If SavePic Then
			' The file is written under ProgramPath with the title as its name. Characters not
			' allowed in file names become "_".
			Dim FL As String = ProgramPath & "\" & String.Join("_", StrNum.Split(IO.Path.GetInvalidFileNameChars())) & FileEnd
			BmpT.Save(FL, Imaging.ImageFormat.Jpeg)
		End If
	End Sub

End Class
