Partial Public Class fclsMain
    Inherits Form

#Region "Controls"

    ''' <summary>
    ''' Draws flap CD against alpha, one curve per Mach row, on a new 1200 x 800 bitmap and shows it
    ''' in picFlapCd. When SavePic is True it also writes the bitmap as a JPEG under ProgramPath.
    ''' </summary>
    Private Sub DrawFlapCd(SavePic As Boolean)

        Dim NormalY1FlapCd As Double
        Dim NormalY2FlapCd As Double
        Dim tempalpha1FlapCd As Double
        Dim tempalpha2FlapCd As Double
        Dim YGridFlapCd(), XGridFlapCd() As Double
        Dim Bitmap As Bitmap
        Dim tempY1FlapCd As Double
        Dim tempY2FlapCd As Double
        Dim TempX1Flap As Integer
        Dim TempX2Flap As Integer
        Dim ImageWidth As Integer
        Dim YMidDotFlapCd, YMaxFlapCd, XMaxFlapCd As Integer
        Dim YScaleFlapCd, XScaleFlapCd As Integer
        Dim graphFlapCd As Graphics
        Dim I, YGridY(), j, k As Integer
        Dim YMaxValue As Single
        Dim XGridX() As Integer
        Dim x As Integer
        Dim tempY1Alpha As Integer
        Dim tempY2Alpha As Integer
        Dim StartPU As Integer
        Dim DataNormalMax As Double
        Dim labelFontPic As Font = New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular)
        Dim legendFont As Font = New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        Dim titleFont As Font = New Font(FontFamily.GenericSerif, 10, FontStyle.Bold)
        Dim axisFont As Font = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        Dim axisFont2 As Font = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)

        ' The canvas has a fixed size of 1200 x 800. Every offset below (50 px margins, 80 px left
        ' edge, 7 px grid step) assumes this size.
        Bitmap = New Bitmap(1200, 800, Imaging.PixelFormat.Format32bppPArgb)
        graphFlapCd = Graphics.FromImage(Bitmap)
        ' A new bitmap starts transparent. Clearing it to white keeps the chart white both on
        ' screen and in the JPEG, which has no alpha channel.
        graphFlapCd.Clear(Color.White)
        graphFlapCd.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

        'Find max value
        YMaxValue = FlapCd(0, 0)

        For j = 0 To FlapAlpha.Length - 1
            For i = 0 To FlapMach.Length - 1
                If FlapCd(i, j) > YMaxValue Then YMaxValue = FlapCd(i, j)
            Next i
        Next j

        ' Not a data maximum: it is only used as the divisor for the pixel grid step.
        YMaxFlapCd = 180

        ' Replaced by the top grid row once the Y rows are built.
        YMidDotFlapCd = 50
        XMaxFlapCd = 80

        'Define Y & X axis
        YScaleFlapCd = Bitmap.Height - 50
        ' Provisional value. It is replaced by the last vertical grid line (920) after the grid is
        ' drawn.
        XScaleFlapCd = Bitmap.Width - 50
        Dim Pos_N_Xgrid As Object = 121

        Dim Pos_N_Ygrid As Object
        ' These three ranges must match the Y-label branch and the DataNormalMax branch below. A
        ' threshold changed in one place alone shifts the labels against the curves.
        If YMaxValue <= 1 Then
            Pos_N_Ygrid = 51
        ElseIf YMaxValue > 1 And YMaxValue <= 2 Then
            Pos_N_Ygrid = 101
        Else
            Pos_N_Ygrid = 146
        End If
        ' ReDim sets an upper bound, so each array is one element longer than the rows filled. The
        ' last element stays 0.
        ReDim XGridX(Pos_N_Xgrid)
        ReDim YGridY(Pos_N_Ygrid)

        ' Holds the baseline for the axis line. This variable is reused for curve data later, so
        ' the axis must be drawn before the data loop.
        tempY2FlapCd = YScaleFlapCd
        ' A pixel unit, not a data value: 800 * 0.4 / 180 = 1.78, so one grid step of 4 units is
        ' 7.11 px. The running positions below are Integer, so each step rounds to 7 px.
        tempY1FlapCd = Bitmap.Height * 0.4 / YMaxFlapCd
        XGridX(0) = XMaxFlapCd

        I = 1
        Dim TempXGrid As Integer = XMaxFlapCd + 4 * tempY1FlapCd
        Do While I <> Pos_N_Xgrid
            XGridX(I) = TempXGrid
            TempXGrid = TempXGrid + 4 * tempY1FlapCd
            I = I + 1
        Loop

        Dim tempYGrid As Integer = YScaleFlapCd
        I = 0
        Do While I <> Pos_N_Ygrid
            YGridY(I) = tempYGrid
            tempYGrid = tempYGrid - 4 * tempY1FlapCd
            I = I + 1
        Loop

        ' The top row becomes the upper edge of the plot. The grid, the curve scale, the titles
        ' and the legend are all placed from it, so it must be set before any of them.
        YMidDotFlapCd = YGridY(I - 1)

        ' The bound is 121 / 5 + 2 = 26.2, which becomes 26 and covers the 25 vertical majors.
        ' With 146 rows the Y array gets a bound of 31, which covers the 29 majors and Y labels.
        ReDim XGridFlapCd(Pos_N_Xgrid / 5 + 2)
        ReDim YGridFlapCd(Pos_N_Ygrid / 5 + 2)

        'Draw vertical grid line for X-axis
        x = 5
        ' x starts at 5 so index 0 is a major line. Majors fall every 5 lines (35 px), which gives
        ' 25 majors in XGridFlapCd(0 to 24), one for each label from -30 to 90.
        I = 0
        j = 0
        Do While I <> Pos_N_Xgrid
            If x = 5 Then
                XGridFlapCd(j) = XGridX(I)
                graphFlapCd.DrawLine(BlackPen, XGridX(I), YMidDotFlapCd, XGridX(I), YScaleFlapCd)
                j = j + 1
                x = 0
            Else
                ' Minor lines are drawn only when blnCLFineGrid is set. Majors are always drawn.
                If blnCLFineGrid = True Then
                    graphFlapCd.DrawLine(GrayPens, XGridX(I), YMidDotFlapCd, XGridX(I), YScaleFlapCd)
                Else
                End If
            End If
            x = x + 1
            I = I + 1
        Loop
        ' The right edge is taken from the last line drawn (index 120, at 920 px), so the
        ' horizontal lines and the alpha scale end exactly on the grid.
        XScaleFlapCd = XGridX(I - 1)

        'Draw horizontal grid line for Y-axis
        j = 0
        ' x starts at 0 here, unlike the vertical pass, so the baseline row is not stored.
        ' YGridFlapCd(0) is the row 35 px above the baseline, and the Y labels index from there.
        x = 0
        I = 0
        Do While I <> Pos_N_Ygrid
            If x = 5 Then
                YGridFlapCd(j) = YGridY(I)
                graphFlapCd.DrawLine(BlackPen, XMaxFlapCd, YGridY(I), XScaleFlapCd, YGridY(I))

                j = j + 1
                x = 0
            Else
                If blnCLFineGrid = True Then
                    graphFlapCd.DrawLine(GrayPens, XMaxFlapCd, YGridY(I), XScaleFlapCd, YGridY(I))
                Else
                End If
            End If
            x = x + 1
            I = I + 1
        Loop

        'DrawAxis
        graphFlapCd.DrawLine(BlackPen, XMaxFlapCd, CSng(tempY2FlapCd), XScaleFlapCd, CSng(tempY2FlapCd))
        'Draw X-scale
        '-30 to 90, increasing 5
        With graphFlapCd
            ' Each label is shifted 10 px left to sit roughly centred under its line, and 5 px
            ' below the axis.
            .DrawString("-30", legendFont, Brushes.Black, XMaxFlapCd - 10, YScaleFlapCd + 5)
            .DrawString("-25", legendFont, Brushes.Black, XGridFlapCd(1) - 10, YScaleFlapCd + 5)
            .DrawString("-20", legendFont, Brushes.Black, XGridFlapCd(2) - 10, YScaleFlapCd + 5)
            .DrawString("-15", legendFont, Brushes.Black, XGridFlapCd(3) - 10, YScaleFlapCd + 5)
            .DrawString("-10", legendFont, Brushes.Black, XGridFlapCd(4) - 10, YScaleFlapCd + 5)
            .DrawString("-5", legendFont, Brushes.Black, XGridFlapCd(5) - 10, YScaleFlapCd + 5)
            .DrawString("0", legendFont, Brushes.Black, XGridFlapCd(6) - 10, YScaleFlapCd + 5)
            .DrawString("5", legendFont, Brushes.Black, XGridFlapCd(7) - 10, YScaleFlapCd + 5)
            .DrawString("10", legendFont, Brushes.Black, XGridFlapCd(8) - 10, YScaleFlapCd + 5)
            .DrawString("15", legendFont, Brushes.Black, XGridFlapCd(9) - 10, YScaleFlapCd + 5)
            .DrawString("20", legendFont, Brushes.Black, XGridFlapCd(10) - 10, YScaleFlapCd + 5)
            .DrawString("25", legendFont, Brushes.Black, XGridFlapCd(11) - 10, YScaleFlapCd + 5)
            .DrawString("30", legendFont, Brushes.Black, XGridFlapCd(12) - 10, YScaleFlapCd + 5)
            .DrawString("35", legendFont, Brushes.Black, XGridFlapCd(13) - 10, YScaleFlapCd + 5)
            .DrawString("40", legendFont, Brushes.Black, XGridFlapCd(14) - 10, YScaleFlapCd + 5)
            .DrawString("45", legendFont, Brushes.Black, XGridFlapCd(15) - 10, YScaleFlapCd + 5)
            .DrawString("50", legendFont, Brushes.Black, XGridFlapCd(16) - 10, YScaleFlapCd + 5)
            .DrawString("55", legendFont, Brushes.Black, XGridFlapCd(17) - 10, YScaleFlapCd + 5)
            .DrawString("60", legendFont, Brushes.Black, XGridFlapCd(18) - 10, YScaleFlapCd + 5)
            .DrawString("65", legendFont, Brushes.Black, XGridFlapCd(19) - 10, YScaleFlapCd + 5)
            .DrawString("70", legendFont, Brushes.Black, XGridFlapCd(20) - 10, YScaleFlapCd + 5)
            .DrawString("75", legendFont, Brushes.Black, XGridFlapCd(21) - 10, YScaleFlapCd + 5)
            .DrawString("80", legendFont, Brushes.Black, XGridFlapCd(22) - 10, YScaleFlapCd + 5)
            .DrawString("85", legendFont, Brushes.Black, XGridFlapCd(23) - 10, YScaleFlapCd + 5)
            .DrawString("90", legendFont, Brushes.Black, XGridFlapCd(24) - 10, YScaleFlapCd + 5)
        End With

        'Draw Y-scale
        If YMaxValue <= 1 Then
            With graphFlapCd
                ' The first label sits on the baseline itself. The rest use YGridFlapCd, whose
                ' index 0 is the first major row above the baseline.
                .DrawString("0.0", legendFont, Brushes.Black, XMaxFlapCd - 25, YScaleFlapCd - 5)
                .DrawString("0.1", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(0) - 5)
                .DrawString("0.2", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(1) - 5)
                .DrawString("0.3", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(2) - 5)
                .DrawString("0.4", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(3) - 5)
                .DrawString("0.5", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(4) - 5)
                .DrawString("0.6", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(5) - 5)
                .DrawString("0.7", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(6) - 5)
                .DrawString("0.8", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(7) - 5)
                .DrawString("0.9", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(8) - 5)
                .DrawString("1.0", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(9) - 5)
            End With
        ElseIf YMaxValue > 1 And YMaxValue <= 2 Then
            With graphFlapCd
                .DrawString("0.0", legendFont, Brushes.Black, XMaxFlapCd - 25, YScaleFlapCd - 5)
                .DrawString("0.1", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(0) - 5)
                .DrawString("0.2", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(1) - 5)
                .DrawString("0.3", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(2) - 5)
                .DrawString("0.4", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(3) - 5)
                .DrawString("0.5", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(4) - 5)
                .DrawString("0.6", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(5) - 5)
                .DrawString("0.7", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(6) - 5)
                .DrawString("0.8", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(7) - 5)
                .DrawString("0.9", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(8) - 5)
                .DrawString("1.0", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(9) - 5)
                .DrawString("1.1", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(10) - 5)
                .DrawString("1.2", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(11) - 5)
                .DrawString("1.3", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(12) - 5)
                .DrawString("1.4", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(13) - 5)
                .DrawString("1.5", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(14) - 5)
                .DrawString("1.6", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(15) - 5)
                .DrawString("1.7", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(16) - 5)
                .DrawString("1.8", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(17) - 5)
                .DrawString("1.9", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(18) - 5)
                .DrawString("2.0", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(19) - 5)
            End With
        Else
            With graphFlapCd
                .DrawString("0.0", legendFont, Brushes.Black, XMaxFlapCd - 25, YScaleFlapCd - 5)
                .DrawString("0.1", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(0) - 5)
                .DrawString("0.2", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(1) - 5)
                .DrawString("0.3", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(2) - 5)
                .DrawString("0.4", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(3) - 5)
                .DrawString("0.5", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(4) - 5)
                .DrawString("0.6", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(5) - 5)
                .DrawString("0.7", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(6) - 5)
                .DrawString("0.8", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(7) - 5)
                .DrawString("0.9", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(8) - 5)
                .DrawString("1.0", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(9) - 5)
                .DrawString("1.1", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(10) - 5)
                .DrawString("1.2", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(11) - 5)
                .DrawString("1.3", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(12) - 5)
                .DrawString("1.4", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(13) - 5)
                .DrawString("1.5", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(14) - 5)
                .DrawString("1.6", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(15) - 5)
                .DrawString("1.7", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(16) - 5)
                .DrawString("1.8", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(17) - 5)
                .DrawString("1.9", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(18) - 5)
                .DrawString("2.0", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(19) - 5)
                .DrawString("2.1", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(20) - 5)
                .DrawString("2.2", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(21) - 5)
                .DrawString("2.3", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(22) - 5)
                .DrawString("2.4", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(23) - 5)
                .DrawString("2.5", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(24) - 5)
                .DrawString("2.6", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(25) - 5)
                .DrawString("2.7", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(26) - 5)
                .DrawString("2.8", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(27) - 5)
                .DrawString("2.9", legendFont, Brushes.Black, XMaxFlapCd - 25, YGridFlapCd(28) - 5)
            End With

        End If

        ' Sets the CD per pixel. With 51 rows the plot is 750 - 400 = 350 px tall, so
        ' DataNormalMax = 1 / 350 and a CD of 1.0 lands on the top row.
        If YMaxValue <= 1 Then
            DataNormalMax = 1 / (YScaleFlapCd - YMidDotFlapCd)
        ElseIf YMaxValue > 1 And YMaxValue <= 2 Then
            DataNormalMax = 2 / (YScaleFlapCd - YMidDotFlapCd)
        Else
            DataNormalMax = 2.9 / (YScaleFlapCd - YMidDotFlapCd)
        End If

        ' Sets the degrees per pixel: 120 / (920 - 80) = 1/7. Alpha 0 therefore maps to 80 + 30 *
        ' 7 = 290 px, the seventh major line.
        Dim DataNormalAlpha As Double = 120 / (XScaleFlapCd - XMaxFlapCd)

        'Draw data
        For k = 0 To FlapNrMach - 1
            ' Each pass draws the segment from alpha j to j + 1, so the loop stops one short of
            ' the last alpha. With fewer than two alpha points nothing is drawn.
            For j = 0 To FlapNrAlpha - 2
                ' Columns 0 and 1 of each row hold other data, so the values start at column 2.
                ' Cell text that CDbl cannot convert throws.
                NormalY1FlapCd = CDbl(dgvFlapCd.Rows(k).Cells(j + 2).Value)
                NormalY2FlapCd = CDbl(dgvFlapCd.Rows(k).Cells(j + 3).Value)

                ' FlapAlpha(j) must describe the same point as column j + 2 of the grid.
                tempalpha1FlapCd = FlapAlpha(j)
                tempalpha2FlapCd = FlapAlpha(j + 1)

                tempY1FlapCd = NormalY1FlapCd
                tempY2FlapCd = NormalY2FlapCd

                ' The +30 puts -30 degrees, the first X label, at the left edge.
                TempX1Flap = XMaxFlapCd + (tempalpha1FlapCd + 30) / DataNormalAlpha
                tempY1Alpha = YScaleFlapCd - tempY1FlapCd / DataNormalMax

                TempX2Flap = XMaxFlapCd + (tempalpha2FlapCd + 30) / DataNormalAlpha
                tempY2Alpha = YScaleFlapCd - tempY2FlapCd / DataNormalMax

                ' Only Mach rows 0 to 25 have a pen. Later rows fall to Case Else and are not
                ' drawn.
                Select Case k
                    Case 0
                        ' Column 1 of row k is the show flag. Only a value equal to 1 draws the
                        ' curve.
                        If dgvFlapCd(1, 0).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_0, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 1
                        If dgvFlapCd(1, 1).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_1, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 2
                        If dgvFlapCd(1, 2).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_2, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 3
                        If dgvFlapCd(1, 3).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_3, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 4
                        If dgvFlapCd(1, 4).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_4, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 5
                        If dgvFlapCd(1, 5).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_5, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 6
                        If dgvFlapCd(1, 6).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_6, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 7
                        If dgvFlapCd(1, 7).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_7, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 8
                        If dgvFlapCd(1, 8).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_8, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 9
                        If dgvFlapCd(1, 9).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_9, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 10
                        If dgvFlapCd(1, 10).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_10, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 11
                        If dgvFlapCd(1, 11).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_11, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 12
                        If dgvFlapCd(1, 12).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_12, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 13
                        If dgvFlapCd(1, 13).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_13, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 14
                        If dgvFlapCd(1, 14).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_14, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 15
                        If dgvFlapCd(1, 15).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_15, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 16
                        If dgvFlapCd(1, 16).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_16, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 17
                        If dgvFlapCd(1, 17).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_17, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 18
                        If dgvFlapCd(1, 18).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_18, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 19
                        If dgvFlapCd(1, 19).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_19, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 20
                        If dgvFlapCd(1, 20).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_20, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 21
                        If dgvFlapCd(1, 21).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_21, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 22
                        If dgvFlapCd(1, 22).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_22, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 23
                        If dgvFlapCd(1, 23).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_23, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 24
                        If dgvFlapCd(1, 24).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_24, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case 25
                        If dgvFlapCd(1, 25).Value = 1 Then
                            graphFlapCd.DrawLine(Pen_25, TempX1Flap, tempY1Alpha, TempX2Flap, tempY2Alpha)
                        End If
                    Case Else

                End Select
            Next j

        Next k

        Dim strDataRev As String

        Dim TempRevType As Integer
        'Write the aircraft name on the top of Curves
        ImageWidth = (XScaleFlapCd - XMaxFlapCd) / 2 + XMaxFlapCd

        ' The name is cut to 20 characters so the centred text stays near the plot. The cut name
        ' is also used as the file name when saving, so names that share their first 20 characters
        ' write to the same file.
        strDataRev = lblAircraft.Text

        If strDataRev.Length > 20 Then
            strDataRev = Mid(strDataRev, 1, 20)
        End If

        Dim StringtoWriteOnPic As String = strDataRev
        TempRevType = strDataRev.Length
        ' Centring assumes each character is about as wide as the font size. ImageWidth is (920 -
        ' 80) / 2 + 80 = 500, so "AOA" starts at 500 - 14 * 3 / 2 = 479.
        StartPU = ImageWidth - axisFont.Size * TempRevType / 2
        graphFlapCd.DrawString(StringtoWriteOnPic, axisFont, Brushes.Black, StartPU, YMidDotFlapCd - 50)


        'Write the title

        strDataRev = "Flap  CD vs AOA"

        TempRevType = strDataRev.Length
        StartPU = ImageWidth - axisFont.Size * TempRevType / 2
        graphFlapCd.DrawString(strDataRev, axisFont, Brushes.Black, StartPU, YMidDotFlapCd - 30)

        'Draw label

        strDataRev = "AOA"
        TempRevType = strDataRev.Length
        StartPU = ImageWidth - axisFont.Size * TempRevType / 2
        graphFlapCd.DrawString(strDataRev, axisFont, Brushes.Black, StartPU, YScaleFlapCd + 18)
        ' Places the Y-axis label halfway up the plot. With 51 rows that is 750 - 20 - 350 / 2 =
        ' 555 px.
        graphFlapCd.DrawString("CD", axisFont, Brushes.Black, XMaxFlapCd - 60, YScaleFlapCd - 20 - (YScaleFlapCd - YMidDotFlapCd) / 2)

        'Display Mach

        graphFlapCd.DrawString("Mach", axisFont, Brushes.Black, XScaleFlapCd + 20, YMidDotFlapCd)

        ' Date.Today joined to a string uses the current culture's date format.
        graphFlapCd.DrawString("Created by Flight Model Manager (" & Date.Today & ")", labelFontPic, Brushes.Black, 5, Bitmap.Height - 20)

        'Draw legend
        Dim StrMach As String
        Dim k1, k2, k3 As Integer
        Dim tempPenType As Integer
        'Write Mach
        For k1 = 0 To FlapMach.Length - 1
            ' The legend loops over FlapMach.Length while the curves loop over FlapNrMach. Each
            ' entry sits 20 px below the previous one, starting 20 px under the top row.
            StrMach = Format(FlapMach(k1), "0.00")
            graphFlapCd.DrawString(StrMach, axisFont, Brushes.Black, XScaleFlapCd + 20, YMidDotFlapCd + 20 + k1 * 20)
            k2 = XScaleFlapCd + 60
            k3 = XScaleFlapCd + 100
            ' The sample line sits 10 px below the text top so it lines up with the label. It is
            ' drawn twice, 2 px apart, to look thicker. Entries past 25 get a label but no line.
            tempPenType = YMidDotFlapCd + 30 + k1 * 20
            Select Case k1
                Case 0
                    graphFlapCd.DrawLine(Pen_0, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_0, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 1
                    graphFlapCd.DrawLine(Pen_1, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_1, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 2
                    graphFlapCd.DrawLine(Pen_2, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_2, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 3
                    graphFlapCd.DrawLine(Pen_3, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_3, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 4
                    graphFlapCd.DrawLine(Pen_4, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_4, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 5
                    graphFlapCd.DrawLine(Pen_5, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_5, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 6
                    graphFlapCd.DrawLine(Pen_6, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_6, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 7
                    graphFlapCd.DrawLine(Pen_7, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_7, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 8
                    graphFlapCd.DrawLine(Pen_8, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_8, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 9
                    graphFlapCd.DrawLine(Pen_9, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_9, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 10
                    graphFlapCd.DrawLine(Pen_10, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_10, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 11
                    graphFlapCd.DrawLine(Pen_11, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_11, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 12
                    graphFlapCd.DrawLine(Pen_12, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_12, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 13
                    graphFlapCd.DrawLine(Pen_13, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_13, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 14
                    graphFlapCd.DrawLine(Pen_14, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_14, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 15
                    graphFlapCd.DrawLine(Pen_15, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_15, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 16
                    graphFlapCd.DrawLine(Pen_16, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_16, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 17
                    graphFlapCd.DrawLine(Pen_17, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_17, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 18
                    graphFlapCd.DrawLine(Pen_18, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_18, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 19
                    graphFlapCd.DrawLine(Pen_19, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_19, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 20
                    graphFlapCd.DrawLine(Pen_20, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_20, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 21
                    graphFlapCd.DrawLine(Pen_21, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_21, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 22
                    graphFlapCd.DrawLine(Pen_22, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_22, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 23
                    graphFlapCd.DrawLine(Pen_23, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_23, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 24
                    graphFlapCd.DrawLine(Pen_24, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_24, k2, tempPenType + 2, k3, tempPenType + 2)
                Case 25
                    graphFlapCd.DrawLine(Pen_25, k2, tempPenType, k3, tempPenType)
                    graphFlapCd.DrawLine(Pen_25, k2, tempPenType + 2, k3, tempPenType + 2)

            End Select
        Next k1

        'Call everything together
        Dim oldImage As Image = picFlapCd.BackgroundImage
        picFlapCd.BackgroundImage = Bitmap
        If oldImage IsNot Nothing AndAlso oldImage IsNot objGraphFlapCd.BackgroundImage Then oldImage.Dispose()
        graphFlapCd.Dispose()
        labelFontPic.Dispose()
        legendFont.Dispose()
        titleFont.Dispose()
        axisFont.Dispose()
        axisFont2.Dispose()


        'If you want to save the picture
        Dim strPicFile As String

        ' The bitmap is already shown in picFlapCd, so the file holds the same image as the
        ' screen.
        If SavePic = True Then

            strPicFile = ProgramPath & "\" & String.Join("_", StringtoWriteOnPic.Split(IO.Path.GetInvalidFileNameChars())) & "_Flap_CDvsAOA.jpg"
            Bitmap.Save(strPicFile, Imaging.ImageFormat.Jpeg)

        End If


    End Sub
#End Region

End Class
