' Renders a CL-versus-CD chart of the advanced wing data into a 1280 × 800 bitmap, hands it to
' SetChartImage for picAdvClCd and, when SavePic is True, also writes it as a JPEG. DrawAdvCLCD
' first builds integer pixel positions for the grid. It draws the vertical CD lines, whose last
' position fixes XPosRight, then the horizontal CL lines that reach to it, and keeps the
' major-line positions in XMajor and YMajor for the axis labels. Each Mach row of AdvWingCd and
' AdvWingCl is then drawn as a line over alpha, followed by titles and a Mach legend that uses the
' same Pen_0 to Pen_25 sequence. The form fields blnCLFineGrid, AdvWingNrMach, AdvWingNrAlpha,
' AdvWingMach, the pens and dgvAdvWingCd are read as they stand when this runs.
Option Explicit On
Imports System.Drawing
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Math
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    Private Sub DrawAdvCLCD(SavePic As Boolean)
        'SavePic
        'False - just draw on picAdvClCd
        'True - draw and save to file
        Dim FontCopyright As New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular)
        Dim FontValues As New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        Dim FontBold As New Font(FontFamily.GenericSerif, 10, FontStyle.Bold)
        Dim FontTitle As New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        Dim FontLarge As New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        Dim AircraftName As String
        Dim XMajor() As Double
        Dim YMajor() As Double
        ' All layout below is in pixels of this bitmap. The grid ends up covering x 100 to 825 and
        ' y 60 to 750, which leaves the strip right of x 825 for the Mach legend.
        Dim ChartBitmap As Bitmap = New Bitmap(1280, 800, PixelFormat.Format32bppPArgb)
        Dim Gr As Graphics
        Gr = Graphics.FromImage(ChartBitmap)
        Gr.Clear(Color.White)
        Gr.InterpolationMode = InterpolationMode.HighQualityBicubic
        Dim StepDivisor As Integer
        StepDivisor = 240
        Dim YPosUpper As Integer
        YPosUpper = 50
        Dim XPosLeftMin As Integer
        XPosLeftMin = 100
        Dim YPosLower As Integer
        ' YPosUpper and XPosRight get starting values here, but both are replaced by the outermost
        ' grid line positions (60 and 825) before anything reads them.
        YPosLower = ChartBitmap.Height - 50
        Dim XPosRight As Integer
        XPosRight = ChartBitmap.Width - 50
        Dim LimCD As Integer
        Dim LimCL As Integer
        ' The loops run while the counter differs from the limit. Only XPos indexes 0..145 (x 100
        ' to 825) and YPos indexes 0..138 (y 750 to 60) are filled and read.
        LimCD = 147 - 1
        LimCL = 140 - 1
        Dim XPos(LimCD) As Integer
        Dim YPos(LimCL) As Integer
        Dim CntCD As Integer
        Dim GridStep As Double
        ' GridStep is 800 * 0.4 / 240 = 1.333, so one grid step is 4 * 1.333 = 5.333 px. The
        ' running position is an Integer, though, and it is rounded after every addition (105.33
        ' to 105, then 110.33 to 110, and so on). The real spacing is therefore exactly 5 px and
        ' XPos(n) = 100 + 5n.
        GridStep = (ChartBitmap.Height * 0.4) / StepDivisor
        ' Index 0 is set directly so the first vertical line is the left axis itself; the loop
        ' then starts at index 1 with x 105.
        XPos(0) = XPosLeftMin
        CntCD = 1
        Dim LineX As Integer
        LineX = XPosLeftMin + 4 * GridStep
        Do While CntCD <> LimCD
            XPos(CntCD) = LineX
            LineX = LineX + 4 * GridStep
            CntCD = CntCD + 1
        Loop
        Dim LineY As Integer
        ' Rows are built upward from the bottom edge, with the same Integer rounding as the
        ' columns, so YPos(n) = 750 - 5n and YPos(138) = 60.
        LineY = YPosLower
        CntCD = 0
        Do While CntCD <> LimCL
            YPos(CntCD) = LineY
            LineY = LineY - 4 * GridStep
            CntCD = CntCD + 1
        Loop
        ' The grid top becomes the last row, 60, in place of the starting 50. The vertical lines
        ' drawn next span from this value, so this must come first.
        YPosUpper = YPos(CntCD - 1)
        ' 146 / 5 + 2 = 31.2 becomes 31, and 139 / 5 + 2 = 29.8 becomes 30. That is room for the
        ' 30 CD and 23 CL major positions filled below.
        ReDim XMajor((LimCD / 5) + 2)
        ReDim YMajor((LimCL / 5) + 2)
        'CD
        Dim StepCount As Integer
        Dim XMajorIndex As Integer
        XMajorIndex = 0
        ' StepCount starts at 5, so index 0 (the left axis at x = 100) is always a major line. After
        ' that, every 5th step (25 px) is major, which gives XMajor(k) = 100 + 25k for k =
        ' 0..29.
        StepCount = 5 'draw long line
        CntCD = 0
        Do While CntCD <> LimCD
            If StepCount = 5 Then
                XMajor(XMajorIndex) = XPos(CntCD)
                Gr.DrawLine(BlackPen, XPos(CntCD), YPosUpper, XPos(CntCD), YPosLower)
                XMajorIndex = XMajorIndex + 1
                StepCount = 0
            Else
                ' Minor lines are drawn only when blnCLFineGrid is set.
                If blnCLFineGrid Then
                    Gr.DrawLine(GrayPen, XPos(CntCD), YPosUpper, XPos(CntCD), YPosLower)
                End If
            End If
            StepCount = StepCount + 1
            CntCD = CntCD + 1
        Loop
        ' The rightmost column, XPos(145) = 825, becomes the right edge. The CL loop draws its
        ' rows out to this value, so it has to run after the CD loop.
        XPosRight = XPos(CntCD - 1)
        'CL
        Dim YMajorIndex As Integer
        YMajorIndex = 0
        ' StepCount starts at 0 and a major line is drawn when it reaches 6, so majors fall at indexes
        ' 6, 12 … 138. That is every 30 px, YMajor(k) = 720 - 30k for k = 0..22. Index 0, the
        ' bottom edge, is not a major line here.
        StepCount = 0
        CntCD = 0
        Do While CntCD <> LimCL
            If StepCount = 6 Then
                YMajor(YMajorIndex) = YPos(CntCD)
                Gr.DrawLine(BlackPen, XPosLeftMin, YPos(CntCD), XPosRight, YPos(CntCD))
                YMajorIndex = YMajorIndex + 1
                StepCount = 0
            Else
                If blnCLFineGrid = True Then
                    Gr.DrawLine(GrayPen, XPosLeftMin, YPos(CntCD), XPosRight, YPos(CntCD))
                End If
            End If
            StepCount = StepCount + 1
            CntCD = CntCD + 1
        Loop

        ' Index 0 of the CL loop, the bottom edge, is never a major line. It is gray or missing
        ' depending on blnCLFineGrid, so the axis is drawn here in black.
        Gr.DrawLine(BlackPen, XPosLeftMin, YPosLower, XPosRight, YPosLower)

        ' Each label sits 5 px left of its major line, using the x positions stored in XMajor.
        Gr.DrawString("0", FontValues, Brushes.Black, XPosLeftMin - 5, YPosLower + 5)
        Gr.DrawString("0.1", FontValues, Brushes.Black, XMajor(1) - 5, YPosLower + 5)
        Gr.DrawString("0.2", FontValues, Brushes.Black, XMajor(2) - 5, YPosLower + 5)
        Gr.DrawString("0.3", FontValues, Brushes.Black, XMajor(3) - 5, YPosLower + 5)
        Gr.DrawString("0.4", FontValues, Brushes.Black, XMajor(4) - 5, YPosLower + 5)
        Gr.DrawString("0.5", FontValues, Brushes.Black, XMajor(5) - 5, YPosLower + 5)
        Gr.DrawString("0.6", FontValues, Brushes.Black, XMajor(6) - 5, YPosLower + 5)
        Gr.DrawString("0.7", FontValues, Brushes.Black, XMajor(7) - 5, YPosLower + 5)
        Gr.DrawString("0.8", FontValues, Brushes.Black, XMajor(8) - 5, YPosLower + 5)
        Gr.DrawString("0.9", FontValues, Brushes.Black, XMajor(9) - 5, YPosLower + 5)
        Gr.DrawString("1.0", FontValues, Brushes.Black, XMajor(10) - 5, YPosLower + 5)
        Gr.DrawString("1.1", FontValues, Brushes.Black, XMajor(11) - 5, YPosLower + 5)
        Gr.DrawString("1.2", FontValues, Brushes.Black, XMajor(12) - 5, YPosLower + 5)
        Gr.DrawString("1.3", FontValues, Brushes.Black, XMajor(13) - 5, YPosLower + 5)
        Gr.DrawString("1.4", FontValues, Brushes.Black, XMajor(14) - 5, YPosLower + 5)
        Gr.DrawString("1.5", FontValues, Brushes.Black, XMajor(15) - 5, YPosLower + 5)
        Gr.DrawString("1.6", FontValues, Brushes.Black, XMajor(16) - 5, YPosLower + 5)
        Gr.DrawString("1.7", FontValues, Brushes.Black, XMajor(17) - 5, YPosLower + 5)
        Gr.DrawString("1.8", FontValues, Brushes.Black, XMajor(18) - 5, YPosLower + 5)
        Gr.DrawString("1.9", FontValues, Brushes.Black, XMajor(19) - 5, YPosLower + 5)
        Gr.DrawString("2.0", FontValues, Brushes.Black, XMajor(20) - 5, YPosLower + 5)
        Gr.DrawString("2.1", FontValues, Brushes.Black, XMajor(21) - 5, YPosLower + 5)
        Gr.DrawString("2.2", FontValues, Brushes.Black, XMajor(22) - 5, YPosLower + 5)
        Gr.DrawString("2.3", FontValues, Brushes.Black, XMajor(23) - 5, YPosLower + 5)
        Gr.DrawString("2.4", FontValues, Brushes.Black, XMajor(24) - 5, YPosLower + 5)
        Gr.DrawString("2.5", FontValues, Brushes.Black, XMajor(25) - 5, YPosLower + 5)
        Gr.DrawString("2.6", FontValues, Brushes.Black, XMajor(26) - 5, YPosLower + 5)
        Gr.DrawString("2.7", FontValues, Brushes.Black, XMajor(27) - 5, YPosLower + 5)
        Gr.DrawString("2.8", FontValues, Brushes.Black, XMajor(28) - 5, YPosLower + 5)
        Gr.DrawString("2.9", FontValues, Brushes.Black, XMajor(29) - 5, YPosLower + 5)
        'CL
        Gr.DrawString("-1.6", FontValues, Brushes.Black, XPosLeftMin - 30, YPosLower - 5)
        Gr.DrawString("-1.4", FontValues, Brushes.Black, XPosLeftMin - 30, YMajor(0) - 5)
        Gr.DrawString("-1.2", FontValues, Brushes.Black, XPosLeftMin - 30, YMajor(1) - 5)
        Gr.DrawString("-1.0", FontValues, Brushes.Black, XPosLeftMin - 30, YMajor(2) - 5)
        Gr.DrawString("-0.8", FontValues, Brushes.Black, XPosLeftMin - 30, YMajor(3) - 5)
        Gr.DrawString("-0.6", FontValues, Brushes.Black, XPosLeftMin - 30, YMajor(4) - 5)
        Gr.DrawString("-0.4", FontValues, Brushes.Black, XPosLeftMin - 30, YMajor(5) - 5)
        Gr.DrawString("-0.2", FontValues, Brushes.Black, XPosLeftMin - 30, YMajor(6) - 5)
        ' Labels without a minus sign are shifted only 25 px left, not 30, so they end about as
        ' close to the axis as the negative ones.
        Gr.DrawString("0.0", FontValues, Brushes.Black, XPosLeftMin - 25, YMajor(7) - 5)
        Gr.DrawString("0.2", FontValues, Brushes.Black, XPosLeftMin - 25, YMajor(8) - 5)
        Gr.DrawString("0.4", FontValues, Brushes.Black, XPosLeftMin - 25, YMajor(9) - 5)
        Gr.DrawString("0.6", FontValues, Brushes.Black, XPosLeftMin - 25, YMajor(10) - 5)
        Gr.DrawString("0.8", FontValues, Brushes.Black, XPosLeftMin - 25, YMajor(11) - 5)
        Gr.DrawString("1.0", FontValues, Brushes.Black, XPosLeftMin - 25, YMajor(12) - 5)
        Gr.DrawString("1.2", FontValues, Brushes.Black, XPosLeftMin - 25, YMajor(13) - 5)
        Gr.DrawString("1.4", FontValues, Brushes.Black, XPosLeftMin - 25, YMajor(14) - 5)
        Gr.DrawString("1.6", FontValues, Brushes.Black, XPosLeftMin - 25, YMajor(15) - 5)
        Gr.DrawString("1.8", FontValues, Brushes.Black, XPosLeftMin - 25, YMajor(16) - 5)
        Gr.DrawString("2.0", FontValues, Brushes.Black, XPosLeftMin - 25, YMajor(17) - 5)
        Gr.DrawString("2.2", FontValues, Brushes.Black, XPosLeftMin - 25, YMajor(18) - 5)
        Gr.DrawString("2.4", FontValues, Brushes.Black, XPosLeftMin - 25, YMajor(19) - 5)
        Gr.DrawString("2.6", FontValues, Brushes.Black, XPosLeftMin - 25, YMajor(20) - 5)
        Gr.DrawString("2.8", FontValues, Brushes.Black, XPosLeftMin - 25, YMajor(21) - 5)
        Gr.DrawString("3.0", FontValues, Brushes.Black, XPosLeftMin - 25, YMajor(22) - 5)

        Dim yScale As Double
        ' 4.6 CL units span 750 - 60 = 690 px, so each 30 px major row is 0.2 CL.
        yScale = 4.6 / (YPosLower - YPosUpper)
        Dim xScaleCD As Double
        ' 2.9 CD units span 825 - 100 = 725 px, so each 25 px major step is 0.1 CD and CD 1.0
        ' lands 250 px right of the left axis, on the line labelled 1.0.
        xScaleCD = 2.9 / (XPosRight - XPosLeftMin)
        Dim kk As Integer
        ' The outer loop walks the Mach rows and the inner loop walks consecutive alpha pairs.
        ' Stopping at AdvWingNrAlpha - 2 keeps k + 1 inside the row, and a row with fewer than two
        ' alpha points draws nothing.
        For kk = 0 To AdvWingNrMach - 1
            Dim k As Integer
            For k = 0 To AdvWingNrAlpha - 2
                Dim cd As Double
                Dim cdi As Double
                Dim cl As Double
                Dim cli As Double
                cd = AdvWingCd(kk, k)
                cdi = AdvWingCd(kk, k + 1)
                cl = AdvWingCl(kk, k)
                cli = AdvWingCl(kk, k + 1)

                Dim clscr As Double
                Dim cliscr As Double

                ' Adding 1.6 puts CL = -1.6 on the bottom axis. For example, CL 0.0 gives 1.6 /
                ' (4.6 / 690) = 240 px, so y = 510, which is YMajor(7), the line labelled 0.0.
                clscr = cl + 1.6
                cliscr = cli + 1.6

                Dim x1 As Integer
                Dim y1 As Integer
                Dim x2 As Integer
                Dim y2 As Integer
                ' The conversion to Integer rounds. For example, CD 0.02 gives 0.02 / 0.004 = 5
                ' px, so x = 105, and CL 0.5 gives 2.1 × 690 / 4.6 = 315 px, so y = 435. Values
                ' outside the axis ranges are not clamped and land outside the grid.
                x1 = XPosLeftMin + (cd / xScaleCD)
                y1 = YPosLower - (clscr / yScale)
                x2 = XPosLeftMin + (cdi / xScaleCD)
                y2 = YPosLower - (cliscr / yScale)

                ' The Mach index picks both the pen and the dgvAdvWingCd row whose column 1 must
                ' equal 1 for the segment to be drawn. Only indexes 0 to 25 have a case; segments
                ' for any higher index are not drawn.
                Select Case kk
                    Case 0
                        If dgvAdvWingCd.Item(1, 0).Value = 1 Then Gr.DrawLine(Pen_0, x1, y1, x2, y2)
                    Case 1
                        If dgvAdvWingCd.Item(1, 1).Value = 1 Then Gr.DrawLine(Pen_1, x1, y1, x2, y2)
                    Case 2
                        If dgvAdvWingCd.Item(1, 2).Value = 1 Then Gr.DrawLine(Pen_2, x1, y1, x2, y2)
                    Case 3
                        If dgvAdvWingCd.Item(1, 3).Value = 1 Then Gr.DrawLine(Pen_3, x1, y1, x2, y2)
                    Case 4
                        If dgvAdvWingCd.Item(1, 4).Value = 1 Then Gr.DrawLine(Pen_4, x1, y1, x2, y2)
                    Case 5
                        If dgvAdvWingCd.Item(1, 5).Value = 1 Then Gr.DrawLine(Pen_5, x1, y1, x2, y2)
                    Case 6
                        If dgvAdvWingCd.Item(1, 6).Value = 1 Then Gr.DrawLine(Pen_6, x1, y1, x2, y2)
                    Case 7
                        If dgvAdvWingCd.Item(1, 7).Value = 1 Then Gr.DrawLine(Pen_7, x1, y1, x2, y2)
                    Case 8
                        If dgvAdvWingCd.Item(1, 8).Value = 1 Then Gr.DrawLine(Pen_8, x1, y1, x2, y2)
                    Case 9
                        If dgvAdvWingCd.Item(1, 9).Value = 1 Then Gr.DrawLine(Pen_9, x1, y1, x2, y2)
                    Case 10
                        If dgvAdvWingCd.Item(1, 10).Value = 1 Then Gr.DrawLine(Pen_10, x1, y1, x2, y2)
                    Case 11
                        If dgvAdvWingCd.Item(1, 11).Value = 1 Then Gr.DrawLine(Pen_11, x1, y1, x2, y2)
                    Case 12
                        If dgvAdvWingCd.Item(1, 12).Value = 1 Then Gr.DrawLine(Pen_12, x1, y1, x2, y2)
                    Case 13
                        If dgvAdvWingCd.Item(1, 13).Value = 1 Then Gr.DrawLine(Pen_13, x1, y1, x2, y2)
                    Case 14
                        If dgvAdvWingCd.Item(1, 14).Value = 1 Then Gr.DrawLine(Pen_14, x1, y1, x2, y2)
                    Case 15
                        If dgvAdvWingCd.Item(1, 15).Value = 1 Then Gr.DrawLine(Pen_15, x1, y1, x2, y2)
                    Case 16
                        If dgvAdvWingCd.Item(1, 16).Value = 1 Then Gr.DrawLine(Pen_16, x1, y1, x2, y2)
                    Case 17
                        If dgvAdvWingCd.Item(1, 17).Value = 1 Then Gr.DrawLine(Pen_17, x1, y1, x2, y2)
                    Case 18
                        If dgvAdvWingCd.Item(1, 18).Value = 1 Then Gr.DrawLine(Pen_18, x1, y1, x2, y2)
                    Case 19
                        If dgvAdvWingCd.Item(1, 19).Value = 1 Then Gr.DrawLine(Pen_19, x1, y1, x2, y2)
                    Case 20
                        If dgvAdvWingCd.Item(1, 20).Value = 1 Then Gr.DrawLine(Pen_20, x1, y1, x2, y2)
                    Case 21
                        If dgvAdvWingCd.Item(1, 21).Value = 1 Then Gr.DrawLine(Pen_21, x1, y1, x2, y2)
                    Case 22
                        If dgvAdvWingCd.Item(1, 22).Value = 1 Then Gr.DrawLine(Pen_22, x1, y1, x2, y2)
                    Case 23
                        If dgvAdvWingCd.Item(1, 23).Value = 1 Then Gr.DrawLine(Pen_23, x1, y1, x2, y2)
                    Case 24
                        If dgvAdvWingCd.Item(1, 24).Value = 1 Then Gr.DrawLine(Pen_24, x1, y1, x2, y2)
                    Case 25
                        If dgvAdvWingCd.Item(1, 25).Value = 1 Then Gr.DrawLine(Pen_25, x1, y1, x2, y2)
                End Select
            Next
        Next
        Dim CentreX As Integer
        Dim LabelText As String
        Dim TextLength As Integer
        Dim TextX As Integer
        ' (825 - 100) / 2 + 100 = 462.5, which is stored in an Integer as 462, since the
        ' conversion rounds halves to even.
        CentreX = (XPosRight - XPosLeftMin) / 2 + XPosLeftMin
        LabelText = lblAircraft.Text
        ' Mid keeps the first 20 characters. The shortened text also becomes AircraftName, which
        ' is used for the saved file name.
        If LabelText.Length > 20 Then LabelText = Mid(LabelText, 1, 20)
        AircraftName = LabelText
        TextLength = LabelText.Length
        ' Text width is estimated, not measured, as FontTitle.Size (14) per character. For
        ' example, "AFM CL vs CD" has 12 characters, giving 462 - 84 = 378.
        TextX = CentreX - (FontTitle.Size * TextLength / 2)
        ' The two title rows sit at y 10 and 30, above the grid top at 60.
        Gr.DrawString(AircraftName, FontTitle, Brushes.Black, TextX, YPosUpper - 50)
        LabelText = "AFM CL vs CD"
        TextLength = LabelText.Length
        TextX = CentreX - (FontTitle.Size * TextLength / 2)
        Gr.DrawString(LabelText, FontTitle, Brushes.Black, TextX, YPosUpper - 30)
        LabelText = "CD"
        TextLength = LabelText.Length
        TextX = CentreX - (FontTitle.Size * TextLength / 2)
        Gr.DrawString(LabelText, FontTitle, Brushes.Black, TextX, YPosLower + 18)
        ' The CL label goes at x 40, roughly mid-height: 750 - 20 - 690 / 2 = 385.
        Gr.DrawString("CL", FontTitle, Brushes.Black, XPosLeftMin - 60, YPosLower - 20 - (YPosLower - YPosUpper) / 2)
        Gr.DrawString("Mach", FontTitle, Brushes.Black, XPosRight + 20, YPosUpper)
        ' Date.Today has no time part, so only the date is joined into the footer at y 780.
        Gr.DrawString("Created by Flight Model Manager (" & Date.Today & ")", FontCopyright, Brushes.Black, 5, ChartBitmap.Height - 20)

        Dim j As Integer
        ' The legend counts AdvWingMach.Length, not AdvWingNrMach, and does not check
        ' dgvAdvWingCd. Every Mach value gets an entry even when its curve is hidden.
        For j = 0 To AdvWingMach.Length - 1
            Dim MachText As String
            ' The value is shown with one decimal, for example 1 becomes "1.0".
            MachText = Format$(AdvWingMach(j), "0.0")
            ' Entry j is written at y = 80 + 20j, one 20 px row per Mach value below the "Mach"
            ' header.
            Gr.DrawString(MachText, FontTitle, Brushes.Black, XPosRight + 20, YPosUpper + 20 + (j * 20))

            Dim x1 As Integer
            Dim y1 As Integer
            Dim x2 As Integer
            Dim y2 As Integer

            ' The swatch runs from x 885 to 925 at y = 90 + 20j, 10 px lower than the text's top
            ' so that it sits level with the text.
            x1 = XPosRight + 60
            y1 = YPosUpper + 30 + (j * 20)

            x2 = XPosRight + 100
            y2 = y1

            Select Case j
                Case 0
                    Gr.DrawLine(Pen_0, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_0, x1, y1 + 2, x2, y2 + 2)
                Case 1
                    Gr.DrawLine(Pen_1, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_1, x1, y1 + 2, x2, y2 + 2)
                Case 2
                    Gr.DrawLine(Pen_2, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_2, x1, y1 + 2, x2, y2 + 2)
                Case 3
                    Gr.DrawLine(Pen_3, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_3, x1, y1 + 2, x2, y2 + 2)
                Case 4
                    Gr.DrawLine(Pen_4, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_4, x1, y1 + 2, x2, y2 + 2)
                Case 5
                    Gr.DrawLine(Pen_5, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_5, x1, y1 + 2, x2, y2 + 2)
                Case 6
                    Gr.DrawLine(Pen_6, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_6, x1, y1 + 2, x2, y2 + 2)
                Case 7
                    Gr.DrawLine(Pen_7, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_7, x1, y1 + 2, x2, y2 + 2)
                Case 8
                    Gr.DrawLine(Pen_8, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_8, x1, y1 + 2, x2, y2 + 2)
                Case 9
                    Gr.DrawLine(Pen_9, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_9, x1, y1 + 2, x2, y2 + 2)
                Case 10
                    Gr.DrawLine(Pen_10, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_10, x1, y1 + 2, x2, y2 + 2)
                Case 11
                    Gr.DrawLine(Pen_11, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_11, x1, y1 + 2, x2, y2 + 2)
                Case 12
                    Gr.DrawLine(Pen_12, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_12, x1, y1 + 2, x2, y2 + 2)
                Case 13
                    Gr.DrawLine(Pen_13, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_13, x1, y1 + 2, x2, y2 + 2)
                Case 14
                    Gr.DrawLine(Pen_14, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_14, x1, y1 + 2, x2, y2 + 2)
                Case 15
                    Gr.DrawLine(Pen_15, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_15, x1, y1 + 2, x2, y2 + 2)
                Case 16
                    Gr.DrawLine(Pen_16, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_16, x1, y1 + 2, x2, y2 + 2)
                Case 17
                    Gr.DrawLine(Pen_17, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_17, x1, y1 + 2, x2, y2 + 2)
                Case 18
                    Gr.DrawLine(Pen_18, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_18, x1, y1 + 2, x2, y2 + 2)
                Case 19
                    Gr.DrawLine(Pen_19, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_19, x1, y1 + 2, x2, y2 + 2)
                Case 20
                    Gr.DrawLine(Pen_20, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_20, x1, y1 + 2, x2, y2 + 2)
                Case 21
                    Gr.DrawLine(Pen_21, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_21, x1, y1 + 2, x2, y2 + 2)
                Case 22
                    Gr.DrawLine(Pen_22, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_22, x1, y1 + 2, x2, y2 + 2)
                Case 23
                    Gr.DrawLine(Pen_23, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_23, x1, y1 + 2, x2, y2 + 2)
                Case 24
                    Gr.DrawLine(Pen_24, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_24, x1, y1 + 2, x2, y2 + 2)
                Case 25
                    Gr.DrawLine(Pen_25, x1, y1, x2, y2)
                    Gr.DrawLine(Pen_25, x1, y1 + 2, x2, y2 + 2)
            End Select
        Next
        ' Only the Graphics object and fonts are released. ChartBitmap is kept, because it is
        ' passed on and may still be saved.
        Gr.Dispose()
        FontCopyright.Dispose()
        FontValues.Dispose()
        FontBold.Dispose()
        FontTitle.Dispose()
        FontLarge.Dispose()
        ' The save comes after this call, so ChartBitmap must still be usable once SetChartImage
        ' returns.
        SetChartImage(picAdvClCd, ChartBitmap, objGraphClCd)
        If SavePic = True Then
            Dim FileName As String
            ' The name is built by ProgramFile from the truncated AircraftName and this suffix.
            ' JPEG is a lossy format, so the saved file is compressed, not an exact pixel copy of
            ' the chart.
            FileName = ProgramFile(AircraftName, "_AFM_CLvsCD.jpg")
            ChartBitmap.Save(FileName, ImageFormat.Jpeg)
        End If
    End Sub
End Class
