' Renders a fixed-layout 1280 by 800 chart of idle fuel flow against Mach onto an off-screen
' bitmap, with one polyline per altitude row of dgvFuelFlow1. A row is drawn only when its column
' 1 value equals 1. The pixel grids are built first, then the Mach range 0 to 2.4 and the flow
' range 0 to 34000 lbs/hour are mapped onto them, and the data segments, titles and an altitude
' legend are layered on top. Altitude count, Mach breakpoints and legend labels come from shared
' form state (ThrustNrAlt, ThrustNrMach, ThrustMach, ThrustAlt), and colours come from the shared
' pens Pen_0 to Pen_25. The finished bitmap is passed to SetChartImage and, on request, written as
' a JPEG.
Imports System.Drawing.Drawing2D

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form




#Region "DrawFFIdleGraph"

    ''' <summary>
    ''' SavePic only adds the JPEG export at the end, and the chart is passed to SetChartImage
    ''' either way. An empty grid returns before the save step, so nothing is written to disk in
    ''' that case.
    ''' </summary>
    Private Sub DrawFF_Idle(ByVal SavePic As Boolean)

        Dim xval() As Double
        Dim yval() As Double
        Dim myBitMap As Bitmap
        ' Five fonts are created on each call and disposed explicitly on both the empty-grid exit
        ' and the normal exit; any new exit path has to repeat those disposes.
        Dim Afont8 As New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular)
        Dim Afont10 As New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        Dim Afont10B As New Font(FontFamily.GenericSerif, 10, FontStyle.Bold)
        Dim AfontTitle As New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        Dim Afont14 As New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        Dim MyGraphics As Graphics
        Dim CentreX As Integer
        Dim TitleStart As Integer
        Dim GridStep As Object
        Dim PicRight As Integer
        Dim PicTop As Integer
        Dim PicLeft As Integer
        Dim PicBottom As Integer
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim Divisor As Integer
        Dim LineX As Integer
        Dim LineY As Integer
        Dim xArray() As Integer
        Dim yArray() As Integer
        Dim XLineCount As Object
        Dim YLineCount As Object
        Dim FF_idle1, FF_idle2 As String
        Dim FFvalue As Double
        Dim FFvalue2 As Double
        Dim MachValue As Double
        Dim MachValue2 As Double
        Dim xpos As Integer
        Dim ypos As Integer
        Dim xpos2 As Integer
        Dim ypos2 As Integer
        Dim AircraftName As String
        Dim TextLength As Integer
        Dim myTitle As String

        ' Every coordinate below depends on this 1280 by 800 size: the grid is derived from the
        ' height, and the legend and footer use absolute positions.
        myBitMap = New Bitmap(1280, 800, Imaging.PixelFormat.Format32bppPArgb)
        MyGraphics = Graphics.FromImage(myBitMap)
        MyGraphics.Clear(Color.White)
        MyGraphics.InterpolationMode = InterpolationMode.HighQualityBicubic

        ' With no rows, a blank white bitmap is still passed to SetChartImage. The Graphics and
        ' fonts are disposed here because the teardown at the end is skipped.
        If dgvFuelFlow1.Rows.Count = 0 Then
            MyGraphics.Dispose()
            Afont8.Dispose()
            Afont10.Dispose()
            Afont10B.Dispose()
            AfontTitle.Dispose()
            Afont14.Dispose()
            SetChartImage(picFF_Idle, myBitMap, objGraphFF1)
            Exit Sub
        End If

        ' With Divisor 180 and the 800 px height, GridStep works out to (320 - 50) / 180 = 1.5, so
        ' each fine grid cell is 4 * 1.5 = 6 px square.
        Divisor = 180
        PicTop = 50
        PicLeft = 200
        ' PicBottom holds the y pixel of the Mach axis (800 - 50 = 750). PicRight is replaced further
        ' down by the x pixel of the right grid edge.
        PicBottom = myBitMap.Height - 50
        PicRight = myBitMap.Width - 50
        ' This gives 121 vertical and 103 horizontal fine lines. xArray and yArray are dimensioned
        ' one larger than that, and only indexes 0 to 120 and 0 to 102 are filled.
        XLineCount = 20 * 6 + 1
        YLineCount = 17 * 6 + 1
        ReDim xArray(XLineCount)
        ReDim yArray(YLineCount)
        ' GridStep is an Object holding a Double, so arithmetic with it is late-bound. LineX and
        ' LineY are Integers, so each 4 * GridStep step is rounded to whole pixels; with GridStep
        ' 1.5 it is exactly 6.
        GridStep = (myBitMap.Height * 0.4 - 50) / Divisor
        xArray(0) = PicLeft
        i = 1
        ' Traced: xArray(i) = 200 + 6i, giving 206 at i = 1 and 920 at i = 120.
        LineX = PicLeft + 4 * GridStep
        Do Until i = XLineCount
            xArray(i) = LineX
            LineX = LineX + 4 * GridStep
            i = i + 1
        Loop
        ' yArray(i) = 750 - 6i runs upward from the Mach axis and ends at 138 for i = 102.
        LineY = PicBottom
        i = 0
        Do Until i = YLineCount
            yArray(i) = LineY
            LineY = LineY - 4 * GridStep
            i = i + 1
        Loop
        ' The plot top becomes the last horizontal line (138), replacing the initial 50.
        PicTop = yArray(i - 1)
        ' XLineCount / 5 is floating division (24.2), so the bounds round to 26 and 23. The loops
        ' below fill only 25 and 17 entries.
        ReDim xval(XLineCount / 5 + 2)
        ReDim yval(YLineCount / 5 + 2)
        ' j starts at 5, so the first line (x 200) is major; after it, every fifth line is drawn
        ' black and recorded in xval. That gives 25 majors at 200, 230, ..., 920, 30 px apart, one
        ' per 0.1 Mach. The fine lines between them are drawn gray only when blnCLFineGrid is
        ' True.
        j = 5
        k = 0
        i = 0
        Do Until i = XLineCount
            If j = 5 Then
                xval(k) = xArray(i)
                MyGraphics.DrawLine(BlackPen, xArray(i), PicTop, xArray(i), PicBottom)
                k = k + 1
                j = 0
            Else
                If blnCLFineGrid = True Then MyGraphics.DrawLine(GrayPen, xArray(i), PicTop, xArray(i), PicBottom)
            End If
            j = j + 1
            i = i + 1
        Loop
        ' PicRight becomes xArray(120) = 920, the right grid edge, which the horizontal lines and
        ' the Mach scale use.
        PicRight = xArray(i - 1)
        ' Here j starts at 0, so the axis line at i = 0 counts as fine and is not stored. Majors
        ' fall at i = 6, 12, ..., 102, giving 17 entries yval(k) = 750 - 36(k + 1), from 714
        ' (labelled 2000) up to 138 (labelled 34000).
        k = 0
        j = 0
        i = 0
        Do Until i = YLineCount
            If j = 6 Then
                yval(k) = yArray(i)
                MyGraphics.DrawLine(BlackPen, PicLeft, yArray(i), PicRight, yArray(i))
                k = k + 1
                j = 0
            Else
                If blnCLFineGrid = True Then MyGraphics.DrawLine(GrayPen, PicLeft, yArray(i), PicRight, yArray(i))
            End If
            j = j + 1
            i = i + 1
        Loop
        ' The baseline is redrawn in black because the horizontal loop treated it as a fine line,
        ' drawn gray or not at all.
        MyGraphics.DrawLine(BlackPen, PicLeft, PicBottom, PicRight, PicBottom)
        ' Each label sits 5 px left of its major line, and xval(k) is the x of Mach k / 10. These
        ' 24 indexed labels therefore rely on entries 1 to 24 having been filled above.
        MyGraphics.DrawString("0", Afont10, Brushes.Black, PicLeft - 5, PicBottom + 5)
        MyGraphics.DrawString("0.1", Afont10, Brushes.Black, xval(1) - 5, PicBottom + 5)
        MyGraphics.DrawString("0.2", Afont10, Brushes.Black, xval(2) - 5, PicBottom + 5)
        MyGraphics.DrawString("0.3", Afont10, Brushes.Black, xval(3) - 5, PicBottom + 5)
        MyGraphics.DrawString("0.4", Afont10, Brushes.Black, xval(4) - 5, PicBottom + 5)
        MyGraphics.DrawString("0.5", Afont10, Brushes.Black, xval(5) - 5, PicBottom + 5)
        MyGraphics.DrawString("0.6", Afont10, Brushes.Black, xval(6) - 5, PicBottom + 5)
        MyGraphics.DrawString("0.7", Afont10, Brushes.Black, xval(7) - 5, PicBottom + 5)
        MyGraphics.DrawString("0.8", Afont10, Brushes.Black, xval(8) - 5, PicBottom + 5)
        MyGraphics.DrawString("0.9", Afont10, Brushes.Black, xval(9) - 5, PicBottom + 5)
        MyGraphics.DrawString("1.0", Afont10, Brushes.Black, xval(10) - 5, PicBottom + 5)
        MyGraphics.DrawString("1.1", Afont10, Brushes.Black, xval(11) - 5, PicBottom + 5)
        MyGraphics.DrawString("1.2", Afont10, Brushes.Black, xval(12) - 5, PicBottom + 5)
        MyGraphics.DrawString("1.3", Afont10, Brushes.Black, xval(13) - 5, PicBottom + 5)
        MyGraphics.DrawString("1.4", Afont10, Brushes.Black, xval(14) - 5, PicBottom + 5)
        MyGraphics.DrawString("1.5", Afont10, Brushes.Black, xval(15) - 5, PicBottom + 5)
        MyGraphics.DrawString("1.6", Afont10, Brushes.Black, xval(16) - 5, PicBottom + 5)
        MyGraphics.DrawString("1.7", Afont10, Brushes.Black, xval(17) - 5, PicBottom + 5)
        MyGraphics.DrawString("1.8", Afont10, Brushes.Black, xval(18) - 5, PicBottom + 5)
        MyGraphics.DrawString("1.9", Afont10, Brushes.Black, xval(19) - 5, PicBottom + 5)
        MyGraphics.DrawString("2.0", Afont10, Brushes.Black, xval(20) - 5, PicBottom + 5)
        MyGraphics.DrawString("2.1", Afont10, Brushes.Black, xval(21) - 5, PicBottom + 5)
        MyGraphics.DrawString("2.2", Afont10, Brushes.Black, xval(22) - 5, PicBottom + 5)
        MyGraphics.DrawString("2.3", Afont10, Brushes.Black, xval(23) - 5, PicBottom + 5)
        MyGraphics.DrawString("2.4", Afont10, Brushes.Black, xval(24) - 5, PicBottom + 5)
        ' Five-character y labels are shifted further left (42 instead of 35) so their right edges
        ' roughly line up with the four-character ones.
        MyGraphics.DrawString("0", Afont10, Brushes.Black, PicLeft - 10, PicBottom - 5)
        MyGraphics.DrawString("2000", Afont10, Brushes.Black, PicLeft - 35, yval(0) - 5)
        MyGraphics.DrawString("4000", Afont10, Brushes.Black, PicLeft - 35, yval(1) - 5)
        MyGraphics.DrawString("6000", Afont10, Brushes.Black, PicLeft - 35, yval(2) - 5)
        MyGraphics.DrawString("8000", Afont10, Brushes.Black, PicLeft - 35, yval(3) - 5)
        MyGraphics.DrawString("10000", Afont10, Brushes.Black, PicLeft - 42, yval(4) - 5)
        MyGraphics.DrawString("12000", Afont10, Brushes.Black, PicLeft - 42, yval(5) - 5)
        MyGraphics.DrawString("14000", Afont10, Brushes.Black, PicLeft - 42, yval(6) - 5)
        MyGraphics.DrawString("16000", Afont10, Brushes.Black, PicLeft - 42, yval(7) - 5)
        MyGraphics.DrawString("18000", Afont10, Brushes.Black, PicLeft - 42, yval(8) - 5)
        MyGraphics.DrawString("20000", Afont10, Brushes.Black, PicLeft - 42, yval(9) - 5)
        MyGraphics.DrawString("22000", Afont10, Brushes.Black, PicLeft - 42, yval(10) - 5)
        MyGraphics.DrawString("24000", Afont10, Brushes.Black, PicLeft - 42, yval(11) - 5)
        MyGraphics.DrawString("26000", Afont10, Brushes.Black, PicLeft - 42, yval(12) - 5)
        MyGraphics.DrawString("28000", Afont10, Brushes.Black, PicLeft - 42, yval(13) - 5)
        MyGraphics.DrawString("30000", Afont10, Brushes.Black, PicLeft - 42, yval(14) - 5)
        MyGraphics.DrawString("32000", Afont10, Brushes.Black, PicLeft - 42, yval(15) - 5)
        MyGraphics.DrawString("34000", Afont10, Brushes.Black, PicLeft - 42, yval(16) - 5)

        ' Both scales must match the label grid. 34000 / (750 - 138) ≈ 55.56 lbs/hour per px,
        ' which is 2000 per 36 px major. 2.4 / (920 - 200) ≈ 0.00333 Mach per px, which is 0.1 per
        ' 30 px.
        Dim FlowPerPixel As Double = 34000 / (PicBottom - PicTop)
        Dim MachPerPixel As Double = 2.4 / (PicRight - PicLeft)
        ' Each altitude row i is drawn as ThrustNrMach - 1 straight segments joining consecutive
        ' Mach breakpoints. The fuel flows start at cell 2, so segment j uses cells j + 2 and j +
        ' 3 with ThrustMach(j) and ThrustMach(j + 1).
        For i = 0 To ThrustNrAlt - 1
            For j = 0 To ThrustNrMach - 2
                FF_idle1 = dgvFuelFlow1.Rows(i).Cells(j + 2).Value
                FFvalue = Convert.ToDouble(FF_idle1)
                FF_idle2 = dgvFuelFlow1.Rows(i).Cells(j + 3).Value
                FFvalue2 = Convert.ToDouble(FF_idle2)
                MachValue = ThrustMach(j)
                MachValue2 = ThrustMach(j + 1)

                'calculate values
                xpos = PicLeft + MachValue / MachPerPixel
                ' Worked example: Mach 0.5 and 6000 lbs/hour give xpos = 200 + 0.5 / 0.00333 = 350
                ' (xval(5)) and ypos = 750 - 6000 / 55.56 ≈ 642 (yval(2)). The Double results are
                ' rounded into Integer pixels, and values outside the ranges plot beyond the grid
                ' because no clip is set.
                ypos = PicBottom - FFvalue / FlowPerPixel
                xpos2 = PicLeft + MachValue2 / MachPerPixel
                ypos2 = PicBottom - FFvalue2 / FlowPerPixel

                'draw the lines
                Select Case i
                    ' Row i is drawn with Pen_i only when dgvFuelFlow1.Item(1, i), column 1 of
                    ' that row, equals 1. A row index above 25 matches no Case and draws nothing.
                    Case 0
                        If dgvFuelFlow1.Item(1, 0).Value = 1 Then MyGraphics.DrawLine(Pen_0, xpos, ypos, xpos2, ypos2)
                    Case 1
                        If dgvFuelFlow1.Item(1, 1).Value = 1 Then MyGraphics.DrawLine(Pen_1, xpos, ypos, xpos2, ypos2)
                    Case 2
                        If dgvFuelFlow1.Item(1, 2).Value = 1 Then MyGraphics.DrawLine(Pen_2, xpos, ypos, xpos2, ypos2)
                    Case 3
                        If dgvFuelFlow1.Item(1, 3).Value = 1 Then MyGraphics.DrawLine(Pen_3, xpos, ypos, xpos2, ypos2)
                    Case 4
                        If dgvFuelFlow1.Item(1, 4).Value = 1 Then MyGraphics.DrawLine(Pen_4, xpos, ypos, xpos2, ypos2)
                    Case 5
                        If dgvFuelFlow1.Item(1, 5).Value = 1 Then MyGraphics.DrawLine(Pen_5, xpos, ypos, xpos2, ypos2)
                    Case 6
                        If dgvFuelFlow1.Item(1, 6).Value = 1 Then MyGraphics.DrawLine(Pen_6, xpos, ypos, xpos2, ypos2)
                    Case 7
                        If dgvFuelFlow1.Item(1, 7).Value = 1 Then MyGraphics.DrawLine(Pen_7, xpos, ypos, xpos2, ypos2)
                    Case 8
                        If dgvFuelFlow1.Item(1, 8).Value = 1 Then MyGraphics.DrawLine(Pen_8, xpos, ypos, xpos2, ypos2)
                    Case 9
                        If dgvFuelFlow1.Item(1, 9).Value = 1 Then MyGraphics.DrawLine(Pen_9, xpos, ypos, xpos2, ypos2)
                    Case 10
                        If dgvFuelFlow1.Item(1, 10).Value = 1 Then MyGraphics.DrawLine(Pen_10, xpos, ypos, xpos2, ypos2)
                    Case 11
                        If dgvFuelFlow1.Item(1, 11).Value = 1 Then MyGraphics.DrawLine(Pen_11, xpos, ypos, xpos2, ypos2)
                    Case 12
                        If dgvFuelFlow1.Item(1, 12).Value = 1 Then MyGraphics.DrawLine(Pen_12, xpos, ypos, xpos2, ypos2)
                    Case 13
                        If dgvFuelFlow1.Item(1, 13).Value = 1 Then MyGraphics.DrawLine(Pen_13, xpos, ypos, xpos2, ypos2)
                    Case 14
                        If dgvFuelFlow1.Item(1, 14).Value = 1 Then MyGraphics.DrawLine(Pen_14, xpos, ypos, xpos2, ypos2)
                    Case 15
                        If dgvFuelFlow1.Item(1, 15).Value = 1 Then MyGraphics.DrawLine(Pen_15, xpos, ypos, xpos2, ypos2)
                    Case 16
                        If dgvFuelFlow1.Item(1, 16).Value = 1 Then MyGraphics.DrawLine(Pen_16, xpos, ypos, xpos2, ypos2)
                    Case 17
                        If dgvFuelFlow1.Item(1, 17).Value = 1 Then MyGraphics.DrawLine(Pen_17, xpos, ypos, xpos2, ypos2)
                    Case 18
                        If dgvFuelFlow1.Item(1, 18).Value = 1 Then MyGraphics.DrawLine(Pen_18, xpos, ypos, xpos2, ypos2)
                    Case 19
                        If dgvFuelFlow1.Item(1, 19).Value = 1 Then MyGraphics.DrawLine(Pen_19, xpos, ypos, xpos2, ypos2)
                    Case 20
                        If dgvFuelFlow1.Item(1, 20).Value = 1 Then MyGraphics.DrawLine(Pen_20, xpos, ypos, xpos2, ypos2)
                    Case 21
                        If dgvFuelFlow1.Item(1, 21).Value = 1 Then MyGraphics.DrawLine(Pen_21, xpos, ypos, xpos2, ypos2)
                    Case 22
                        If dgvFuelFlow1.Item(1, 22).Value = 1 Then MyGraphics.DrawLine(Pen_22, xpos, ypos, xpos2, ypos2)
                    Case 23
                        If dgvFuelFlow1.Item(1, 23).Value = 1 Then MyGraphics.DrawLine(Pen_23, xpos, ypos, xpos2, ypos2)
                    Case 24
                        If dgvFuelFlow1.Item(1, 24).Value = 1 Then MyGraphics.DrawLine(Pen_24, xpos, ypos, xpos2, ypos2)
                    Case 25
                        If dgvFuelFlow1.Item(1, 25).Value = 1 Then MyGraphics.DrawLine(Pen_25, xpos, ypos, xpos2, ypos2)
                End Select
            Next j
        Next i

        ' CentreX = (920 - 200) / 2 + 200 = 560, the middle of the grid, which the titles are
        ' centred on.
        CentreX = (PicRight - PicLeft) / 2 + PicLeft
        myTitle = lblAircraft.Text
        ' Title width is estimated as font size times character count (14 px per character). The
        ' 20-character cap keeps the name within 280 px by that estimate, so it starts no further
        ' left than 420. The capped name is also what the saved file is named after.
        If myTitle.Length > 20 Then
            myTitle = Mid(myTitle, 1, 20)
        End If
        AircraftName = myTitle
        TextLength = myTitle.Length
        TitleStart = CentreX - (AfontTitle.Size * TextLength) / 2
        MyGraphics.DrawString(AircraftName, AfontTitle, Brushes.Black, TitleStart, PicTop - 50)

        myTitle = "Idle FuelFlow vs Mach"
        TextLength = myTitle.Length
        ' This subtitle uses a fixed 80 px offset from the centre rather than the width estimate.
        TitleStart = CentreX - 80
        MyGraphics.DrawString(myTitle, AfontTitle, Brushes.Black, TitleStart, PicTop - 30)

        myTitle = "Mach"
        TextLength = myTitle.Length
        TitleStart = CentreX - (AfontTitle.Size * TextLength) / 2
        MyGraphics.DrawString(myTitle, AfontTitle, Brushes.Black, TitleStart, PicBottom + 18)

        ' The axis label sits at x 50 and is centred vertically on the grid: y = 750 - 20 - 306 =
        ' 424 for the first line and 444 for the second.
        MyGraphics.DrawString("FuelFlow", AfontTitle, Brushes.Black, PicLeft - 150, PicBottom - 20 - (PicBottom - PicTop) / 2)
        MyGraphics.DrawString("lbs/hour", AfontTitle, Brushes.Black, PicLeft - 150, PicBottom - (PicBottom - PicTop) / 2)

        ' The legend column sits at a fixed x of 1100, right of the grid edge at 920, with its
        ' heading level with the grid top.
        MyGraphics.DrawString("Alt", AfontTitle, Brushes.Black, 1100, PicTop)

        ' The footer sits 20 px above the bottom edge, and DateTime.Today is turned into text by
        ' the & concatenation.
        MyGraphics.DrawString("Created by Flight Model Manager (" & DateTime.Today & ")", Afont8, Brushes.Black, 5, myBitMap.Height - 20)

        ' The legend loops over ThrustAlt.Length rather than ThrustNrAlt. It lists every altitude
        ' whether or not that row is flagged for drawing, and entries past index 25 get text but
        ' no swatch.
        For i = 0 To ThrustAlt.Length - 1
            MyGraphics.DrawString(ThrustAlt(i), AfontTitle, Brushes.Black, 1100, PicTop + 20 + i * 20)
            xpos = 1160
            xpos2 = 1200
            ' Entry i has its label at PicTop + 20 + 20i and a swatch of two 40 px lines (x 1160
            ' to 1200) at PicTop + 30 + 20i and 2 px below, in the same pen as its curve. Entry 0
            ' therefore has its text at 158 and its lines at 168 and 170.
            ypos = PicTop + 30 + i * 20
            ypos2 = ypos
            Select Case i
                Case 0
                    MyGraphics.DrawLine(Pen_0, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_0, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 1
                    MyGraphics.DrawLine(Pen_1, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_1, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 2
                    MyGraphics.DrawLine(Pen_2, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_2, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 3
                    MyGraphics.DrawLine(Pen_3, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_3, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 4
                    MyGraphics.DrawLine(Pen_4, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_4, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 5
                    MyGraphics.DrawLine(Pen_5, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_5, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 6
                    MyGraphics.DrawLine(Pen_6, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_6, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 7
                    MyGraphics.DrawLine(Pen_7, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_7, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 8
                    MyGraphics.DrawLine(Pen_8, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_8, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 9
                    MyGraphics.DrawLine(Pen_9, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_9, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 10
                    MyGraphics.DrawLine(Pen_10, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_10, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 11
                    MyGraphics.DrawLine(Pen_11, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_11, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 12
                    MyGraphics.DrawLine(Pen_12, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_12, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 13
                    MyGraphics.DrawLine(Pen_13, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_13, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 14
                    MyGraphics.DrawLine(Pen_14, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_14, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 15
                    MyGraphics.DrawLine(Pen_15, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_15, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 16
                    MyGraphics.DrawLine(Pen_16, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_16, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 17
                    MyGraphics.DrawLine(Pen_17, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_17, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 18
                    MyGraphics.DrawLine(Pen_18, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_18, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 19
                    MyGraphics.DrawLine(Pen_19, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_19, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 20
                    MyGraphics.DrawLine(Pen_20, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_20, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 21
                    MyGraphics.DrawLine(Pen_21, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_21, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 22
                    MyGraphics.DrawLine(Pen_22, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_22, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 23
                    MyGraphics.DrawLine(Pen_23, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_23, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 24
                    MyGraphics.DrawLine(Pen_24, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_24, xpos, ypos + 2, xpos2, ypos2 + 2)
                Case 25
                    MyGraphics.DrawLine(Pen_25, xpos, ypos, xpos2, ypos2)
                    MyGraphics.DrawLine(Pen_25, xpos, ypos + 2, xpos2, ypos2 + 2)
            End Select
        Next i

        ' The Graphics is disposed before the bitmap is passed on or saved, so all drawing is
        ' finished first; the bitmap itself is not disposed here.
        MyGraphics.Dispose()
        Afont8.Dispose()
        Afont10.Dispose()
        Afont10B.Dispose()
        AfontTitle.Dispose()
        Afont14.Dispose()

        ' This is the same call as the empty-grid path, with picFF_Idle and objGraphFF1.
        SetChartImage(picFF_Idle, myBitMap, objGraphFF1)

        If SavePic = True Then
            ' The path comes from ProgramFile, given the 20-character-capped title and a fixed
            ' suffix. The image is saved after it has been passed to SetChartImage.
            Dim strFile = ProgramFile(AircraftName, "_Idle_FFvsMach.jpg")
            myBitMap.Save(strFile, Imaging.ImageFormat.Jpeg)
        End If

    End Sub


#End Region


End Class
