' Draws a 1200 by 800 chart with one curve per Mach row, plotting the values in dgvFlapCd against
' the angles in FlapAlpha over a fixed range of -30 to 90. It then hands the bitmap to
' SetChartImage and can save it as a JPEG. The largest value in FlapCd picks one of three vertical
' scales, and that choice fixes the row count, the row spacing, the Y labels and the
' value-to-pixel factor, which must all agree. Grid positions are computed before anything is
' drawn, and the last row and last column become PlotTop and PlotRight, which the grid lines,
' labels, curves and legend all measure from. Pen_0 to Pen_25 are shared by the curves and the
' legend, so a row's curve and its legend swatch match, and column 1 of each grid row decides
' whether that curve is drawn.
Partial Public Class fclsMain
    Inherits Form

#Region "Controls"

    ''' <summary>
    ''' Builds the chart in a new bitmap on each call. SavePic only adds a JPEG save after the image
    ''' is handed on, and the drawing is the same either way.
    ''' </summary>
    Private Sub DrawFlapCd(SavePic As Boolean)

        Dim Cd1 As Double
        Dim Cd2 As Double
        Dim Alpha1 As Double
        Dim Alpha2 As Double
        Dim YMajor(), XMajor() As Double
        Dim FlapCdBitmap As Bitmap
        Dim GridStep As Double
        Dim BaseY As Double
        Dim X1 As Integer
        Dim X2 As Integer
        Dim CentreX As Integer
        Dim PlotTop, StepDivisor, PlotLeft As Integer
        Dim PlotBottom, PlotRight As Integer
        Dim graphFlapCd As Graphics
        Dim I, YGridY(), j, k As Integer
        Dim YMaxValue As Single
        Dim XGridX() As Integer
        Dim StepCount As Integer
        Dim Y1 As Integer
        Dim Y2 As Integer
        Dim TextX As Integer
        Dim CdPerPixel As Double
        ' The fonts are created on each call and disposed once all text has been drawn.
        Dim copyrightFont As Font = New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular)
        Dim valueFont As Font = New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        Dim boldFont As Font = New Font(FontFamily.GenericSerif, 10, FontStyle.Bold)
        Dim titleFont As Font = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        Dim largeFont As Font = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)

        ' The layout numbers below come from this 1200 by 800 size: the baseline sits 50 px above
        ' the bottom edge at 750, and the grid step scales with the height.
        FlapCdBitmap = New Bitmap(1200, 800, Imaging.PixelFormat.Format32bppPArgb)
        graphFlapCd = Graphics.FromImage(FlapCdBitmap)
        graphFlapCd.Clear(Color.White)
        graphFlapCd.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

        'Find max value
        YMaxValue = FlapCd(0, 0)

        ' The maximum starts from the first element, so an empty FlapCd fails on that read. The
        ' scan takes the first index as Mach and the second as angle, over FlapMach.Length by
        ' FlapAlpha.Length. The curves below read dgvFlapCd instead, so the scale follows FlapCd
        ' and not the grid cells.
        For j = 0 To FlapAlpha.Length - 1
            For i = 0 To FlapMach.Length - 1
                If FlapCd(i, j) > YMaxValue Then YMaxValue = FlapCd(i, j)
            Next i
        Next j

        ' With a height of 800, 800 * 0.4 / 180 is about 1.78, so four steps come to about 7.11
        ' px.
        StepDivisor = 180

        ' PlotTop is replaced by the topmost grid row once the rows are laid out.
        PlotTop = 50
        PlotLeft = 80

        'Define Y & X axis
        PlotBottom = FlapCdBitmap.Height - 50
        ' PlotRight is replaced later by the last grid column, which is 920.
        PlotRight = FlapCdBitmap.Width - 50
        ' 121 columns 7 px apart span 120 * 7 = 840 px, one column for each degree from -30 to 90.
        ' Because it is held as Object, the bound arithmetic in the ReDim below is late-bound and
        ' done in floating point.
        Dim XLineCount As Object = 121

        Dim YLineCount As Object
        ' These three ranges must match the Y-label branch and the CdPerPixel branch below. A
        ' threshold changed in one place alone shifts the labels against the curves.
        If YMaxValue <= 1 Then
            ' 51 rows make 50 gaps of 7 px, so the plot is 350 px tall.
            YLineCount = 51
        ElseIf YMaxValue > 1 And YMaxValue <= 2 Then
            ' 101 rows at 7 px make a 700 px plot whose top row is at 750 - 700 = 50.
            YLineCount = 101
        Else
            ' 146 rows use the 4 px step set further down, which gives 145 * 4 = 580 px.
            YLineCount = 146
        End If
        ' Each array gets one slot more than the loops fill, because the loops use indices 0 to
        ' count minus 1.
        ReDim XGridX(XLineCount)
        ReDim YGridY(YLineCount)

        ' Holds the baseline for the axis line.
        BaseY = PlotBottom
        GridStep = FlapCdBitmap.Height * 0.4 / StepDivisor
        XGridX(0) = PlotLeft

        I = 1
        ' Columns are stored as Integer, so each addition rounds back: 80 + 7.11 gives 87, and 87
        ' + 7.11 gives 94. The columns therefore fall exactly 7 px apart, and column 120 lands at
        ' 80 + 840 = 920.
        Dim TempXGrid As Integer = PlotLeft + 4 * GridStep
        Do While I <> XLineCount
            XGridX(I) = TempXGrid
            TempXGrid = TempXGrid + 4 * GridStep
            I = I + 1
        Loop

        ' Above a CD of 2, 145 rows of 7 px would run past the top of the bitmap. A step of
        ' 800 * 0.4 / 320 = 1 puts the rows 4 px apart, so the top row lands at 750 - 145 * 4 = 170.
        If YMaxValue > 2 Then GridStep = FlapCdBitmap.Height * 0.4 / 320
        ' Rows go upward from the baseline. With the 7 px step, 750 - 7.11 = 742.89 rounds to 743
        ' and the next row is 736, so rows fall 7 px apart. With the 4 px step the spacing is
        ' exact.
        Dim tempYGrid As Integer = PlotBottom
        I = 0
        Do While I <> YLineCount
            YGridY(I) = tempYGrid
            tempYGrid = tempYGrid - 4 * GridStep
            I = I + 1
        Loop

        PlotTop = YGridY(I - 1)

        ' The bound is 121 / 5 + 2 = 26.2, which becomes 26 and covers the 25 vertical majors.
        ' With 146 rows the Y array gets a bound of 31, which covers the 29 majors and Y labels.
        ReDim XMajor(XLineCount / 5 + 2)
        ReDim YMajor(YLineCount / 5 + 2)

        'Draw vertical grid line for X-axis
        StepCount = 5
        ' StepCount starts at 5 so index 0 is a major line. Majors fall every 5 lines (35 px), which gives
        ' 25 majors in XMajor(0 to 24), one for each label from -30 to 90.
        I = 0
        j = 0
        Do While I <> XLineCount
            If StepCount = 5 Then
                XMajor(j) = XGridX(I)
                ' Major columns are black and run from PlotTop to PlotBottom.
                graphFlapCd.DrawLine(BlackPen, XGridX(I), PlotTop, XGridX(I), PlotBottom)
                j = j + 1
                StepCount = 0
            Else
                ' Minor columns are drawn in gray only when the form-level flag blnCLFineGrid is
                ' set. When it is not set, only the majors appear.
                If blnCLFineGrid = True Then
                    graphFlapCd.DrawLine(GrayPen, XGridX(I), PlotTop, XGridX(I), PlotBottom)
                Else
                End If
            End If
            StepCount = StepCount + 1
            I = I + 1
        Loop
        PlotRight = XGridX(I - 1)

        'Draw horizontal grid line for Y-axis
        j = 0
        ' StepCount starts at 0 here, unlike the vertical pass, so the baseline row is not stored.
        ' YMajor(0) is the row 35 px above the baseline, and the Y labels index from there.
        StepCount = 0
        I = 0
        Do While I <> YLineCount
            If StepCount = 5 Then
                YMajor(j) = YGridY(I)
                ' Horizontal majors run from PlotLeft to the PlotRight that the vertical pass set.
                graphFlapCd.DrawLine(BlackPen, PlotLeft, YGridY(I), PlotRight, YGridY(I))

                j = j + 1
                StepCount = 0
            Else
                If blnCLFineGrid = True Then
                    graphFlapCd.DrawLine(GrayPen, PlotLeft, YGridY(I), PlotRight, YGridY(I))
                Else
                End If
            End If
            StepCount = StepCount + 1
            I = I + 1
        Loop

        'DrawAxis
        graphFlapCd.DrawLine(BlackPen, PlotLeft, CSng(BaseY), PlotRight, CSng(BaseY))
        'Draw X-scale
        '-30 to 90, increasing 5
        With graphFlapCd
            ' The first label uses PlotLeft, which equals XMajor(0). Each label starts 10 px left
            ' of its line so it sits roughly under it, and 5 px below the baseline at 755.
            .DrawString("-30", valueFont, Brushes.Black, PlotLeft - 10, PlotBottom + 5)
            .DrawString("-25", valueFont, Brushes.Black, XMajor(1) - 10, PlotBottom + 5)
            .DrawString("-20", valueFont, Brushes.Black, XMajor(2) - 10, PlotBottom + 5)
            .DrawString("-15", valueFont, Brushes.Black, XMajor(3) - 10, PlotBottom + 5)
            .DrawString("-10", valueFont, Brushes.Black, XMajor(4) - 10, PlotBottom + 5)
            .DrawString("-5", valueFont, Brushes.Black, XMajor(5) - 10, PlotBottom + 5)
            .DrawString("0", valueFont, Brushes.Black, XMajor(6) - 10, PlotBottom + 5)
            .DrawString("5", valueFont, Brushes.Black, XMajor(7) - 10, PlotBottom + 5)
            .DrawString("10", valueFont, Brushes.Black, XMajor(8) - 10, PlotBottom + 5)
            .DrawString("15", valueFont, Brushes.Black, XMajor(9) - 10, PlotBottom + 5)
            .DrawString("20", valueFont, Brushes.Black, XMajor(10) - 10, PlotBottom + 5)
            .DrawString("25", valueFont, Brushes.Black, XMajor(11) - 10, PlotBottom + 5)
            .DrawString("30", valueFont, Brushes.Black, XMajor(12) - 10, PlotBottom + 5)
            .DrawString("35", valueFont, Brushes.Black, XMajor(13) - 10, PlotBottom + 5)
            .DrawString("40", valueFont, Brushes.Black, XMajor(14) - 10, PlotBottom + 5)
            .DrawString("45", valueFont, Brushes.Black, XMajor(15) - 10, PlotBottom + 5)
            .DrawString("50", valueFont, Brushes.Black, XMajor(16) - 10, PlotBottom + 5)
            .DrawString("55", valueFont, Brushes.Black, XMajor(17) - 10, PlotBottom + 5)
            .DrawString("60", valueFont, Brushes.Black, XMajor(18) - 10, PlotBottom + 5)
            .DrawString("65", valueFont, Brushes.Black, XMajor(19) - 10, PlotBottom + 5)
            .DrawString("70", valueFont, Brushes.Black, XMajor(20) - 10, PlotBottom + 5)
            .DrawString("75", valueFont, Brushes.Black, XMajor(21) - 10, PlotBottom + 5)
            .DrawString("80", valueFont, Brushes.Black, XMajor(22) - 10, PlotBottom + 5)
            .DrawString("85", valueFont, Brushes.Black, XMajor(23) - 10, PlotBottom + 5)
            .DrawString("90", valueFont, Brushes.Black, XMajor(24) - 10, PlotBottom + 5)
        End With

        'Draw Y-scale
        If YMaxValue <= 1 Then
            With graphFlapCd
                ' The first label sits on the baseline itself. The rest use YMajor, whose
                ' index 0 is the first major row above the baseline.
                .DrawString("0.0", valueFont, Brushes.Black, PlotLeft - 25, PlotBottom - 5)
                .DrawString("0.1", valueFont, Brushes.Black, PlotLeft - 25, YMajor(0) - 5)
                .DrawString("0.2", valueFont, Brushes.Black, PlotLeft - 25, YMajor(1) - 5)
                .DrawString("0.3", valueFont, Brushes.Black, PlotLeft - 25, YMajor(2) - 5)
                .DrawString("0.4", valueFont, Brushes.Black, PlotLeft - 25, YMajor(3) - 5)
                .DrawString("0.5", valueFont, Brushes.Black, PlotLeft - 25, YMajor(4) - 5)
                .DrawString("0.6", valueFont, Brushes.Black, PlotLeft - 25, YMajor(5) - 5)
                .DrawString("0.7", valueFont, Brushes.Black, PlotLeft - 25, YMajor(6) - 5)
                .DrawString("0.8", valueFont, Brushes.Black, PlotLeft - 25, YMajor(7) - 5)
                .DrawString("0.9", valueFont, Brushes.Black, PlotLeft - 25, YMajor(8) - 5)
                .DrawString("1.0", valueFont, Brushes.Black, PlotLeft - 25, YMajor(9) - 5)
            End With
        ElseIf YMaxValue > 1 And YMaxValue <= 2 Then
            With graphFlapCd
                ' In this branch YMajor(19) is row 100 at 50, the top of the plot, so 2.0 marks
                ' PlotTop.
                .DrawString("0.0", valueFont, Brushes.Black, PlotLeft - 25, PlotBottom - 5)
                .DrawString("0.1", valueFont, Brushes.Black, PlotLeft - 25, YMajor(0) - 5)
                .DrawString("0.2", valueFont, Brushes.Black, PlotLeft - 25, YMajor(1) - 5)
                .DrawString("0.3", valueFont, Brushes.Black, PlotLeft - 25, YMajor(2) - 5)
                .DrawString("0.4", valueFont, Brushes.Black, PlotLeft - 25, YMajor(3) - 5)
                .DrawString("0.5", valueFont, Brushes.Black, PlotLeft - 25, YMajor(4) - 5)
                .DrawString("0.6", valueFont, Brushes.Black, PlotLeft - 25, YMajor(5) - 5)
                .DrawString("0.7", valueFont, Brushes.Black, PlotLeft - 25, YMajor(6) - 5)
                .DrawString("0.8", valueFont, Brushes.Black, PlotLeft - 25, YMajor(7) - 5)
                .DrawString("0.9", valueFont, Brushes.Black, PlotLeft - 25, YMajor(8) - 5)
                .DrawString("1.0", valueFont, Brushes.Black, PlotLeft - 25, YMajor(9) - 5)
                .DrawString("1.1", valueFont, Brushes.Black, PlotLeft - 25, YMajor(10) - 5)
                .DrawString("1.2", valueFont, Brushes.Black, PlotLeft - 25, YMajor(11) - 5)
                .DrawString("1.3", valueFont, Brushes.Black, PlotLeft - 25, YMajor(12) - 5)
                .DrawString("1.4", valueFont, Brushes.Black, PlotLeft - 25, YMajor(13) - 5)
                .DrawString("1.5", valueFont, Brushes.Black, PlotLeft - 25, YMajor(14) - 5)
                .DrawString("1.6", valueFont, Brushes.Black, PlotLeft - 25, YMajor(15) - 5)
                .DrawString("1.7", valueFont, Brushes.Black, PlotLeft - 25, YMajor(16) - 5)
                .DrawString("1.8", valueFont, Brushes.Black, PlotLeft - 25, YMajor(17) - 5)
                .DrawString("1.9", valueFont, Brushes.Black, PlotLeft - 25, YMajor(18) - 5)
                .DrawString("2.0", valueFont, Brushes.Black, PlotLeft - 25, YMajor(19) - 5)
            End With
        Else
            With graphFlapCd
                .DrawString("0.0", valueFont, Brushes.Black, PlotLeft - 25, PlotBottom - 5)
                ' With 4 px rows, majors are 20 px apart: YMajor(0) is 730 and YMajor(28) is row
                ' 145 at 170, so 2.9 marks the top row.
                .DrawString("0.1", valueFont, Brushes.Black, PlotLeft - 25, YMajor(0) - 5)
                .DrawString("0.2", valueFont, Brushes.Black, PlotLeft - 25, YMajor(1) - 5)
                .DrawString("0.3", valueFont, Brushes.Black, PlotLeft - 25, YMajor(2) - 5)
                .DrawString("0.4", valueFont, Brushes.Black, PlotLeft - 25, YMajor(3) - 5)
                .DrawString("0.5", valueFont, Brushes.Black, PlotLeft - 25, YMajor(4) - 5)
                .DrawString("0.6", valueFont, Brushes.Black, PlotLeft - 25, YMajor(5) - 5)
                .DrawString("0.7", valueFont, Brushes.Black, PlotLeft - 25, YMajor(6) - 5)
                .DrawString("0.8", valueFont, Brushes.Black, PlotLeft - 25, YMajor(7) - 5)
                .DrawString("0.9", valueFont, Brushes.Black, PlotLeft - 25, YMajor(8) - 5)
                .DrawString("1.0", valueFont, Brushes.Black, PlotLeft - 25, YMajor(9) - 5)
                .DrawString("1.1", valueFont, Brushes.Black, PlotLeft - 25, YMajor(10) - 5)
                .DrawString("1.2", valueFont, Brushes.Black, PlotLeft - 25, YMajor(11) - 5)
                .DrawString("1.3", valueFont, Brushes.Black, PlotLeft - 25, YMajor(12) - 5)
                .DrawString("1.4", valueFont, Brushes.Black, PlotLeft - 25, YMajor(13) - 5)
                .DrawString("1.5", valueFont, Brushes.Black, PlotLeft - 25, YMajor(14) - 5)
                .DrawString("1.6", valueFont, Brushes.Black, PlotLeft - 25, YMajor(15) - 5)
                .DrawString("1.7", valueFont, Brushes.Black, PlotLeft - 25, YMajor(16) - 5)
                .DrawString("1.8", valueFont, Brushes.Black, PlotLeft - 25, YMajor(17) - 5)
                .DrawString("1.9", valueFont, Brushes.Black, PlotLeft - 25, YMajor(18) - 5)
                .DrawString("2.0", valueFont, Brushes.Black, PlotLeft - 25, YMajor(19) - 5)
                .DrawString("2.1", valueFont, Brushes.Black, PlotLeft - 25, YMajor(20) - 5)
                .DrawString("2.2", valueFont, Brushes.Black, PlotLeft - 25, YMajor(21) - 5)
                .DrawString("2.3", valueFont, Brushes.Black, PlotLeft - 25, YMajor(22) - 5)
                .DrawString("2.4", valueFont, Brushes.Black, PlotLeft - 25, YMajor(23) - 5)
                .DrawString("2.5", valueFont, Brushes.Black, PlotLeft - 25, YMajor(24) - 5)
                .DrawString("2.6", valueFont, Brushes.Black, PlotLeft - 25, YMajor(25) - 5)
                .DrawString("2.7", valueFont, Brushes.Black, PlotLeft - 25, YMajor(26) - 5)
                .DrawString("2.8", valueFont, Brushes.Black, PlotLeft - 25, YMajor(27) - 5)
                .DrawString("2.9", valueFont, Brushes.Black, PlotLeft - 25, YMajor(28) - 5)
            End With

        End If

        ' Sets the CD per pixel. With 51 rows the plot is 750 - 400 = 350 px tall, so
        ' CdPerPixel = 1 / 350 and a CD of 1.0 lands on the top row.
        If YMaxValue <= 1 Then
            CdPerPixel = 1 / (PlotBottom - PlotTop)
        ElseIf YMaxValue > 1 And YMaxValue <= 2 Then
            ' 2 / 700 puts each 0.1 at 35 px, one major row per tenth, so a value of 2.0 reaches
            ' 50.
            CdPerPixel = 2 / (PlotBottom - PlotTop)
        Else
            ' 2.9 / 580 = 0.005, so 0.1 is 20 px, which matches the 4 px rows. Values above 2.9
            ' are drawn above the top row.
            CdPerPixel = 2.9 / (PlotBottom - PlotTop)
        End If

        ' 120 degrees across 840 px gives 1/7 degree per pixel. An angle of 10 maps to 80 + (10 +
        ' 30) * 7 = 360, which is XMajor(8) under the 10 label. Angles outside -30 to 90 fall
        ' outside the grid.
        Dim AlphaPerPixel As Double = 120 / (PlotRight - PlotLeft)

        'Draw data
        For k = 0 To FlapNrMach - 1
            ' Each pass draws one segment from angle j to angle j + 1, so j stops at FlapNrAlpha -
            ' 2. Each grid row holds one Mach, and its values start at column 2, so angle j is
            ' read from column j + 2.
            For j = 0 To FlapNrAlpha - 2
                ' A cell that does not convert to a number makes CDbl throw. That stops the
                ' drawing before the bitmap is handed on.
                Cd1 = CDbl(dgvFlapCd.Rows(k).Cells(j + 2).Value)
                Cd2 = CDbl(dgvFlapCd.Rows(k).Cells(j + 3).Value)

                Alpha1 = FlapAlpha(j)
                Alpha2 = FlapAlpha(j + 1)

                ' Pixel positions are Integer, so each assignment rounds. On the 51-row scale, a
                ' value of 0.5 gives 750 - 0.5 * 350 = 575.
                X1 = PlotLeft + (Alpha1 + 30) / AlphaPerPixel
                Y1 = PlotBottom - Cd1 / CdPerPixel

                X2 = PlotLeft + (Alpha2 + 30) / AlphaPerPixel
                Y2 = PlotBottom - Cd2 / CdPerPixel

                ' The row index picks its Pen_k, which is the same pen the legend uses for that
                ' row. Rows past 25 fall to Case Else and get no curve.
                Select Case k
                    Case 0
                        ' The indexer takes the column first and then the row, so this reads
                        ' column 1 of row 0. The segment is drawn only when that value equals 1.
                        If dgvFlapCd(1, 0).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_0, X1, Y1, X2, Y2)
                        End If
                    Case 1
                        If dgvFlapCd(1, 1).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_1, X1, Y1, X2, Y2)
                        End If
                    Case 2
                        If dgvFlapCd(1, 2).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_2, X1, Y1, X2, Y2)
                        End If
                    Case 3
                        If dgvFlapCd(1, 3).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_3, X1, Y1, X2, Y2)
                        End If
                    Case 4
                        If dgvFlapCd(1, 4).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_4, X1, Y1, X2, Y2)
                        End If
                    Case 5
                        If dgvFlapCd(1, 5).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_5, X1, Y1, X2, Y2)
                        End If
                    Case 6
                        If dgvFlapCd(1, 6).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_6, X1, Y1, X2, Y2)
                        End If
                    Case 7
                        If dgvFlapCd(1, 7).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_7, X1, Y1, X2, Y2)
                        End If
                    Case 8
                        If dgvFlapCd(1, 8).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_8, X1, Y1, X2, Y2)
                        End If
                    Case 9
                        If dgvFlapCd(1, 9).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_9, X1, Y1, X2, Y2)
                        End If
                    Case 10
                        If dgvFlapCd(1, 10).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_10, X1, Y1, X2, Y2)
                        End If
                    Case 11
                        If dgvFlapCd(1, 11).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_11, X1, Y1, X2, Y2)
                        End If
                    Case 12
                        If dgvFlapCd(1, 12).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_12, X1, Y1, X2, Y2)
                        End If
                    Case 13
                        If dgvFlapCd(1, 13).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_13, X1, Y1, X2, Y2)
                        End If
                    Case 14
                        If dgvFlapCd(1, 14).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_14, X1, Y1, X2, Y2)
                        End If
                    Case 15
                        If dgvFlapCd(1, 15).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_15, X1, Y1, X2, Y2)
                        End If
                    Case 16
                        If dgvFlapCd(1, 16).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_16, X1, Y1, X2, Y2)
                        End If
                    Case 17
                        If dgvFlapCd(1, 17).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_17, X1, Y1, X2, Y2)
                        End If
                    Case 18
                        If dgvFlapCd(1, 18).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_18, X1, Y1, X2, Y2)
                        End If
                    Case 19
                        If dgvFlapCd(1, 19).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_19, X1, Y1, X2, Y2)
                        End If
                    Case 20
                        If dgvFlapCd(1, 20).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_20, X1, Y1, X2, Y2)
                        End If
                    Case 21
                        If dgvFlapCd(1, 21).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_21, X1, Y1, X2, Y2)
                        End If
                    Case 22
                        If dgvFlapCd(1, 22).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_22, X1, Y1, X2, Y2)
                        End If
                    Case 23
                        If dgvFlapCd(1, 23).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_23, X1, Y1, X2, Y2)
                        End If
                    Case 24
                        If dgvFlapCd(1, 24).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_24, X1, Y1, X2, Y2)
                        End If
                    Case 25
                        If dgvFlapCd(1, 25).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_25, X1, Y1, X2, Y2)
                        End If
                    Case Else

                End Select
            Next j

        Next k

        Dim LabelText As String

        Dim LabelLength As Integer
        'Write the aircraft name on the top of Curves
        CentreX = (PlotRight - PlotLeft) / 2 + PlotLeft

        LabelText = lblAircraft.Text

        ' Names longer than 20 characters are cut to 20 with Mid. The cut name is used for both
        ' the heading and the saved file name.
        If LabelText.Length > 20 Then
            LabelText = Mid(LabelText, 1, 20)
        End If

        Dim AircraftName As String = LabelText
        LabelLength = LabelText.Length
        ' Centring assumes each character is about as wide as the font size. CentreX is (920 -
        ' 80) / 2 + 80 = 500, so "AOA" starts at 500 - 14 * 3 / 2 = 479.
        TextX = CentreX - titleFont.Size * LabelLength / 2
        ' The name sits 50 px above the plot and the title 30 px above it, so both move with
        ' PlotTop. On the 101-row scale PlotTop is 50, so the name is drawn at the top edge.
        graphFlapCd.DrawString(AircraftName, titleFont, Brushes.Black, TextX, PlotTop - 50)


        'Write the title

        LabelText = "Flap  CD vs AOA"

        LabelLength = LabelText.Length
        ' The same centring gives "Flap  CD vs AOA", which has 15 characters, a start of 500 - 14
        ' * 15 / 2 = 395.
        TextX = CentreX - titleFont.Size * LabelLength / 2
        graphFlapCd.DrawString(LabelText, titleFont, Brushes.Black, TextX, PlotTop - 30)

        'Draw label

        LabelText = "AOA"
        LabelLength = LabelText.Length
        TextX = CentreX - titleFont.Size * LabelLength / 2
        ' At 768, this label sits below the angle labels drawn at 755.
        graphFlapCd.DrawString(LabelText, titleFont, Brushes.Black, TextX, PlotBottom + 18)
        ' Places the Y-axis label halfway up the plot. With 51 rows that is 750 - 20 - 350 / 2 =
        ' 555 px.
        graphFlapCd.DrawString("CD", titleFont, Brushes.Black, PlotLeft - 60, PlotBottom - 20 - (PlotBottom - PlotTop) / 2)

        'Display Mach

        graphFlapCd.DrawString("Mach", titleFont, Brushes.Black, PlotRight + 20, PlotTop)

        ' The footer goes 20 px above the bottom edge, at 780, with today's date appended.
        graphFlapCd.DrawString("Created by Flight Model Manager (" & Date.Today & ")", copyrightFont, Brushes.Black, 5, FlapCdBitmap.Height - 20)

        'Draw legend
        Dim StrMach As String
        Dim k1, LegendX1, LegendX2 As Integer
        Dim LegendY As Integer
        'Write Mach
        For k1 = 0 To FlapMach.Length - 1
            ' Format gives two decimals, so a Mach of 0.6 shows as 0.60. The legend covers
            ' FlapMach.Length entries, while the curves cover FlapNrMach rows.
            StrMach = Format(FlapMach(k1), "0.00")
            ' Each entry is 20 px below the one before, starting 20 px under PlotTop at x 940,
            ' which is PlotRight + 20.
            graphFlapCd.DrawString(StrMach, titleFont, Brushes.Black, PlotRight + 20, PlotTop + 20 + k1 * 20)
            ' The swatch runs from 980 to 1020 and sits 10 px lower than its text, so it lines up
            ' beside the text.
            LegendX1 = PlotRight + 60
            LegendX2 = PlotRight + 100
            LegendY = PlotTop + 30 + k1 * 20
            ' The index picks the same Pen_k as the curve. Entries past 25 get their text but no
            ' swatch.
            Select Case k1
                Case 0
                    graphFlapCd.DrawLine(Pen_0, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_0, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 1
                    graphFlapCd.DrawLine(Pen_1, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_1, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 2
                    graphFlapCd.DrawLine(Pen_2, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_2, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 3
                    graphFlapCd.DrawLine(Pen_3, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_3, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 4
                    graphFlapCd.DrawLine(Pen_4, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_4, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 5
                    graphFlapCd.DrawLine(Pen_5, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_5, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 6
                    graphFlapCd.DrawLine(Pen_6, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_6, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 7
                    graphFlapCd.DrawLine(Pen_7, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_7, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 8
                    graphFlapCd.DrawLine(Pen_8, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_8, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 9
                    graphFlapCd.DrawLine(Pen_9, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_9, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 10
                    graphFlapCd.DrawLine(Pen_10, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_10, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 11
                    graphFlapCd.DrawLine(Pen_11, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_11, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 12
                    graphFlapCd.DrawLine(Pen_12, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_12, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 13
                    graphFlapCd.DrawLine(Pen_13, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_13, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 14
                    graphFlapCd.DrawLine(Pen_14, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_14, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 15
                    graphFlapCd.DrawLine(Pen_15, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_15, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 16
                    graphFlapCd.DrawLine(Pen_16, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_16, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 17
                    graphFlapCd.DrawLine(Pen_17, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_17, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 18
                    graphFlapCd.DrawLine(Pen_18, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_18, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 19
                    graphFlapCd.DrawLine(Pen_19, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_19, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 20
                    graphFlapCd.DrawLine(Pen_20, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_20, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 21
                    graphFlapCd.DrawLine(Pen_21, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_21, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 22
                    graphFlapCd.DrawLine(Pen_22, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_22, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 23
                    graphFlapCd.DrawLine(Pen_23, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_23, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 24
                    graphFlapCd.DrawLine(Pen_24, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_24, LegendX1, LegendY + 2, LegendX2, LegendY + 2)
                Case 25
                    graphFlapCd.DrawLine(Pen_25, LegendX1, LegendY, LegendX2, LegendY)
                    graphFlapCd.DrawLine(Pen_25, LegendX1, LegendY + 2, LegendX2, LegendY + 2)

            End Select
        Next k1

        'Call everything together
        SetChartImage(picFlapCd, FlapCdBitmap, objGraphFlapCd)
        ' The Graphics is disposed only after SetChartImage has received the bitmap. The bitmap
        ' itself is still used for the save below.
        graphFlapCd.Dispose()
        copyrightFont.Dispose()
        valueFont.Dispose()
        boldFont.Dispose()
        titleFont.Dispose()
        largeFont.Dispose()


        'If you want to save the picture
        Dim strPicFile As String

        ' Saving runs after all drawing has finished, so the file holds the complete chart.
        If SavePic = True Then

            ' The path comes from ProgramFile, using the truncated aircraft name and a fixed
            ' suffix.
            strPicFile = ProgramFile(AircraftName, "_Flap_CDvsAOA.jpg")
            FlapCdBitmap.Save(strPicFile, Imaging.ImageFormat.Jpeg)

        End If


    End Sub
#End Region

End Class
