Partial Public Class fclsMain
	Inherits Form

	''' <summary>
	''' Draws the idle thrust chart (Thrust1, curves chosen by the Graph column of dgvThrust1) as
	''' DrawThrustMil draws the military one, and shows it in cntPropulsion.picIdle. When SavePic is
	''' True, it also writes the chart as a JPEG.
	''' </summary>
	Public Sub DrawThrustIdle(ByVal SavePic As Boolean)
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

		BmpT = New Bitmap(1200, 800, Imaging.PixelFormat.Format32bppPArgb)
		GrT = Graphics.FromImage(BmpT)
		GrT.Clear(Color.White)
		GrT.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
		XDivisions = 0
		YDivisions = 0

		MaxThrust = Thrust1(0, 0)
		Dim m As Integer
		For m = 0 To ThrustMach.Length
			Dim s As Integer
			For s = 0 To ThrustAlt.Length
				MaxTh = Thrust1(s, m) 'Get the Max of the Thrust, Rows for Altitude, Columns for Mach
				If MaxTh > MaxThrust Then MaxThrust = MaxTh
			Next s
		Next m
		MaxMach = ThrustMach(0)

		Dim n As Integer
		For n = 0 To ThrustMach.Length - 1
			Dim Mach As Single = ThrustMach(n)
			If Mach > MaxMach Then MaxMach = Mach 'Get the Max of the Mach
		Next n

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
			YDivisions = 251
		ElseIf MaxThrust > 40000 And MaxThrust <= 50000 Then
			YDivisions = 251
		ElseIf MaxThrust > 50000 Then
			YDivisions = 301
		End If

		ReDim YScalMinPoints(XDivisions)
		ReDim YGridPoints(YDivisions)

		VscBrk = Hs
		VDiv = BmpT.Height / ThrFlStart
		Vstep = BmpT.Height / MaxAlt

		YScalMinPoints(0) = Vs
		VMajTicks = 1

		iGrT = Vs + 4 * VDiv

		While VMajTicks <> XDivisions
			YScalMinPoints(VMajTicks) = iGrT
			iGrT = iGrT + 4 * VDiv
			VMajTicks = VMajTicks + 1
		End While

		HscBrk = Hs
		VMajTicks = 0

		While VMajTicks <> YDivisions
			YGridPoints(VMajTicks) = HscBrk
			HscBrk = HscBrk - 4 * Vstep
			VMajTicks = VMajTicks + 1
		End While

		GridDist = YGridPoints(VMajTicks - 1)

		ReDim XScalPoints(XDivisions / 5 + 2)
		ReDim YScalPoints(YDivisions / 5 + 2)

		ChDiv = 5
		ChSt = 0

		VMajTicks = 0

		While VMajTicks <> XDivisions
			If ChDiv = 5 Then
				XScalPoints(ChSt) = YScalMinPoints(VMajTicks)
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
		XP8 = YScalMinPoints(VMajTicks - 1)

		ChSt = 0
		ChDiv = 0
		VMajTicks = 0

		While VMajTicks <> YDivisions
			If ChDiv = 5 Then
				YScalPoints(ChSt) = YGridPoints(VMajTicks)
				GrT.DrawLine(BlackPen, Vs, YGridPoints(VMajTicks), XP8, YGridPoints(VMajTicks)) 'Axis line
				ChSt = ChSt + 1
				ChDiv = 0
			Else
				If blnThrFineGrid Then
					GrT.DrawLine(BlackPens, Vs, YGridPoints(VMajTicks), XP8, YGridPoints(VMajTicks)) 'Minor Tics
				End If
			End If

			ChDiv = ChDiv + 1
			VMajTicks = VMajTicks + 1
		End While

		GrT.DrawLine(BlackPen, Vs, VscBrk, XP8, VscBrk)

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

		GrT.DrawString("0", Fnt10, Brushes.Black, Vs - 15, Hs - 5)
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
			For Th = 0 To ThrustNrMach - 2
				Dim s_Start As String
				Dim s2 As String
				Dim Th1, Th2 As Double
				Dim Mach1, Mach2 As Double
				Dim TXC1, TXC2, TYC1, TYC2 As Double

				s_Start = cntPropulsion.dgvThrust1.Rows(w).Cells(Th + 2).Value
				Th1 = Convert.ToDouble(s_Start)
				s2 = cntPropulsion.dgvThrust1.Rows(w).Cells(Th + 3).Value
				Th2 = Convert.ToDouble(s2)
				Mach1 = ThrustMach(Th)
				Mach2 = ThrustMach(Th + 1)
				TXC1 = Mach1 + 0
				TXC2 = Mach2 + 0
				TYC1 = Th1 + 0
				TYC2 = Th2 + 0

				ChC_XStart = Vs + TXC1 / XScalCount
				ChLY = VscBrk - TYC1 / YScalCount
				ChC_XEnd = Vs + TXC2 / XScalCount
				ChLYend = VscBrk - TYC2 / YScalCount

				Select Case w
					Case 0
						If cntPropulsion.dgvThrust1.Item(1, 0).Value = 1 Then GrT.DrawLine(Pen_0, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 1
						If cntPropulsion.dgvThrust1.Item(1, 1).Value = 1 Then GrT.DrawLine(Pen_1, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 2
						If cntPropulsion.dgvThrust1.Item(1, 2).Value = 1 Then GrT.DrawLine(Pen_2, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 3
						If cntPropulsion.dgvThrust1.Item(1, 3).Value = 1 Then GrT.DrawLine(Pen_3, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 4
						If cntPropulsion.dgvThrust1.Item(1, 4).Value = 1 Then GrT.DrawLine(Pen_4, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 5
						If cntPropulsion.dgvThrust1.Item(1, 5).Value = 1 Then GrT.DrawLine(Pen_5, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 6
						If cntPropulsion.dgvThrust1.Item(1, 6).Value = 1 Then GrT.DrawLine(Pen_6, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 7
						If cntPropulsion.dgvThrust1.Item(1, 7).Value = 1 Then GrT.DrawLine(Pen_7, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 8
						If cntPropulsion.dgvThrust1.Item(1, 8).Value = 1 Then GrT.DrawLine(Pen_8, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 9
						If cntPropulsion.dgvThrust1.Item(1, 9).Value = 1 Then GrT.DrawLine(Pen_9, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 10
						If cntPropulsion.dgvThrust1.Item(1, 10).Value = 1 Then GrT.DrawLine(Pen_10, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 11
						If cntPropulsion.dgvThrust1.Item(1, 11).Value = 1 Then GrT.DrawLine(Pen_11, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 12
						If cntPropulsion.dgvThrust1.Item(1, 12).Value = 1 Then GrT.DrawLine(Pen_12, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 13
						If cntPropulsion.dgvThrust1.Item(1, 13).Value = 1 Then GrT.DrawLine(Pen_13, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 14
						If cntPropulsion.dgvThrust1.Item(1, 14).Value = 1 Then GrT.DrawLine(Pen_14, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 15
						If cntPropulsion.dgvThrust1.Item(1, 15).Value = 1 Then GrT.DrawLine(Pen_15, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 16
						If cntPropulsion.dgvThrust1.Item(1, 16).Value = 1 Then GrT.DrawLine(Pen_16, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 17
						If cntPropulsion.dgvThrust1.Item(1, 17).Value = 1 Then GrT.DrawLine(Pen_17, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 18
						If cntPropulsion.dgvThrust1.Item(1, 18).Value = 1 Then GrT.DrawLine(Pen_18, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 19
						If cntPropulsion.dgvThrust1.Item(1, 19).Value = 1 Then GrT.DrawLine(Pen_19, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 20
						If cntPropulsion.dgvThrust1.Item(1, 20).Value = 1 Then GrT.DrawLine(Pen_20, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 21
						If cntPropulsion.dgvThrust1.Item(1, 21).Value = 1 Then GrT.DrawLine(Pen_21, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 22
						If cntPropulsion.dgvThrust1.Item(1, 22).Value = 1 Then GrT.DrawLine(Pen_22, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 23
						If cntPropulsion.dgvThrust1.Item(1, 23).Value = 1 Then GrT.DrawLine(Pen_23, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 24
						If cntPropulsion.dgvThrust1.Item(1, 24).Value = 1 Then GrT.DrawLine(Pen_24, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
					Case 25
						If cntPropulsion.dgvThrust1.Item(1, 25).Value = 1 Then GrT.DrawLine(Pen_25, ChC_XStart, ChLY, ChC_XEnd, ChLYend)
				End Select
			Next Th
		Next w

		FStX = (XP8 - Vs) / 2 + Vs

		AlStr = lblAircraft.Text
		If AlStr.Length > 20 Then AlStr = Mid(AlStr, 1, 20)

		StrNum = AlStr
		L = AlStr.Length
		TXOff = FStX - FntV.Size * L / 2
		GrT.DrawString(StrNum, FntV, Brushes.Black, TXOff, GridDist - 50)

		AlStr = "Thrust Idle Power"
		L = AlStr.Length
		TXOff = FStX - 80
		GrT.DrawString(AlStr, FntV, Brushes.Black, TXOff, GridDist - 30)

		AlStr = "Mach"
		L = AlStr.Length
		TXOff = FStX - FntV.Size * L / 2
		GrT.DrawString(AlStr, FntV, Brushes.Black, TXOff, Hs + 18)

		GrT.DrawString("Thrust", FntV, Brushes.Black, Vs - 110, Hs - 20 - (Hs - GridDist) / 2)
		GrT.DrawString("x1000 lbs", FntV, Brushes.Black, Vs - 120, Hs - (Hs - GridDist) / 2)
		GrT.DrawString("Alt", FntV, Brushes.Black, XP8 + 20, GridDist)
		GrT.DrawString("Created by Flight Model Manager (" & DateTime.Today & ")", Fnt8, Brushes.Black, 5, BmpT.Height - 20)
		Dim z As Integer
		For z = 0 To ThrustAlt.Length - 1
			GrT.DrawString(ThrustAlt(z), FntV, Brushes.Black, XP8 + 20, GridDist + 20 + (z * 20))

			ChC_XStart = XP8 + 80
			ChC_XEnd = XP8 + 130
			ChLY = GridDist + 30 + (z * 20)
			ChLYend = ChLY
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

		cntPropulsion.picIdle.BackgroundImage = BmpT

		If SavePic Then
			Dim FL As String = ProgramPath & "\" & StrNum & "_Thrust0_Idle.jpg"
			BmpT.Save(FL, Imaging.ImageFormat.Jpeg)
		End If
	End Sub

	''' <summary>
	''' Writes the propulsion text to ProgramPath\&lt;title&gt;_Thrust.txt, the file the Import button
	''' proposes, and reports either the saved path or the exception message.
	''' </summary>
	Public Sub ExportThrust()
		Dim FileWriter As System.IO.StreamWriter
		Dim ExportString As String = CreateExportPropulsion()

		Try
			FileWriter = System.IO.File.CreateText(ProgramPath & "\" & txtTitle.Text & "_Thrust.txt")
			FileWriter.Write(ExportString)
			FileWriter.Flush()
			FileWriter.Close()
			MessageBox.Show("Thrust data saved to: " & ProgramPath & "\" & txtTitle.Text & "_Thrust.txt")
		Catch e As Exception
			MsgBox("File could not be created or written to." & vbCrLf & _
					"Please verify that the filename is correct, and that you have write permissions for the desired directory." _
				& vbCrLf & vbCrLf & "Exception: " & e.Message)
		End Try
	End Sub

	''' <summary>
	''' True airspeed in ft/s for a Mach number at an altitude in ft: Mach times the speed of sound
	''' of the standard atmosphere FillLift uses (1116.45 ft/s at sea level).
	''' </summary>
	Private Function GetTasFromMach(ByVal Mach As Single, ByVal Alt As Single) As Single
		Dim Theta As Single

		If Alt <= 36089 Then
			Theta = 1 - (Alt / 145442)
		Else
			Theta = 0.751865
		End If
		Return Mach * 1116.45 * Math.Sqrt(Theta)
	End Function

	''' <summary>
	''' Speed calculator of the roll tab: shows the CAS (kt) and altitude (thousands of ft) sliders
	''' and, from them, TAS (kt), Mach and Qbar (lb/ft^2, the unit of the roll table's Qbar
	''' breakpoints) in the standard atmosphere FillLift uses.
	''' </summary>
	Private Sub SetSpeeds()
		Dim Alt As Single = trbAlt.Value * 1000
		Dim Vc As Double = trbAirspeed.Value / 661.4788
		Dim Theta, Den, Qc, Mach, Tas As Double

		If Alt <= 36089 Then
			Theta = 1 - (Alt / 145442)
			Den = Theta ^ 4.255876
		Else
			Theta = 0.751865
			Den = 0.297076 * Math.Exp((36089 - Alt) / 20806)
		End If

		' Pitot impact pressure over sea-level pressure for this CAS (Rayleigh formula above Mach 1),
		' then over the pressure at altitude, which is Den * Theta of the sea-level one.
		If Vc <= 1 Then
			Qc = (1 + 0.2 * Vc ^ 2) ^ 3.5 - 1
		Else
			Qc = 166.9216 * Vc ^ 7 / (7 * Vc ^ 2 - 1) ^ 2.5 - 1
		End If
		Qc = Qc / (Den * Theta)

		Mach = Math.Sqrt(5 * ((Qc + 1) ^ (2 / 7) - 1))
		If Mach > 1 Then
			For i As Integer = 1 To 20
				Mach = 0.881285 * Math.Sqrt((Qc + 1) * (1 - 1 / (7 * Mach ^ 2)) ^ 2.5)
			Next
		End If
		Tas = GetTasFromMach(Mach, Alt)

		lblAirspeed.Text = trbAirspeed.Value
		lblSelAlt.Text = trbAlt.Value
		lblTas.Text = Format(Tas / 1.68781, "0")
		lblMach.Text = Format(Mach, "0.00")
		lblQbar.Text = "Qbar = " & Format(0.5 * 0.0023769 * Den * Tas ^ 2, "0")
	End Sub

	Private Sub trbAirspeed_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trbAirspeed.ValueChanged, trbAlt.ValueChanged
		SetSpeeds()
	End Sub

	''' <summary>
	''' The engine option flags follow their boxes, so saving and exporting write the engopt lines
	''' that are ticked.
	''' </summary>
	Private Sub chbFuelflow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbFuelflow.CheckedChanged
		engOptFuelFlow = chbFuelflow.Checked
	End Sub
	Private Sub chbAdvancedDynamics_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbAdvancedDynamics.CheckedChanged
		engOptAdvDynamics = chbAdvancedDynamics.Checked
	End Sub
	Private Sub chbAdvancedThrust_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbAdvancedThrust.CheckedChanged
		engOptAdvThrust = chbAdvancedThrust.Checked
	End Sub

End Class
