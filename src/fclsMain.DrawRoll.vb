' Draws a roll-rate versus angle-of-attack chart into a new 1280x800 bitmap, hands it to
' SetChartImage with picRoll, and saves it as a JPEG when SavePic is True. DrawRoll first builds
' the tick positions and draws the grid. The vertical lines mark 1° of AOA from -30 to 90, and the
' horizontal lines mark about 16.7 º/s up to 500. It records the major lines that the axis labels
' are placed on. It then plots each dgvRoll row as a polyline against the RollAlpha values, with
' one pen per row, and adds titles and a legend built from RollQbar. The grid must be built before
' plotting, because the pixel scales depend on the xRight and y0 values that the grid loops find.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    Private Sub DrawRoll(ByVal SavePic As Boolean)

        Dim _Path As String

        Dim Aoa1 As Double
        Dim Aoa2 As Double
        Dim Roll1 As Double
        Dim Roll2 As Double
        Dim XMajor() As Double
        Dim YMajor() As Double

        Dim x As Integer
        Dim y As Integer
        Dim xEnd As Integer
        Dim yEnd As Integer

        Dim Picture As Bitmap
        Dim g As Graphics
        Dim xRight As Integer
        Dim StepDivisor As Integer

        Dim XTicks() As Integer
        Dim yTicks() As Integer
        Dim xT As Integer
        Dim yT As Integer
        Dim xPos As Integer
        Dim yPos As Integer

        Dim xi As Object
        Dim yi As Object
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim y0 As Integer

        Dim Shift1 As Double
        Dim Shift2 As Double

        Dim TickScale As Object
        Dim RollPerPixel As Double
        Dim AoaPerPixel As Double

        Dim Val1 As String
        Dim Val2 As String

        Dim FontSmall As Font
        Dim FontBig As Font
        Dim FontBigBold As Font
        Dim FontTL As Font
        Dim FontLarge As Font

        Dim TextX As Integer

        Dim txt As String
        Dim l As Integer

        Dim XCenter As Integer

        Dim Aircraft As String

        ' Font sizes are in points. FontTL.Size (14) is also used below as a rough per-character
        ' width when centering text.
        FontSmall = New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular)
        FontBig = New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        FontBigBold = New Font(FontFamily.GenericSerif, 10, FontStyle.Bold)
        FontTL = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        FontLarge = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)

        ' Every fixed coordinate below assumes this 1280x800 size, including the legend at x =
        ' 1100 and the footer at Height - 20.
        Picture = New Bitmap(1280, 800, System.Drawing.Imaging.PixelFormat.Format32bppPArgb)
        g = Graphics.FromImage(Picture)
        g.Clear(Color.White)
        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

        ' TickScale = (800 * 0.4 - 50) / 130 = 270 / 130 ≈ 2.077, so one tick step of 4 *
        ' TickScale is about 8.31 px. y0 is replaced by the top tick position once the y ticks are
        ' built.
        StepDivisor = 130
        y0 = 50

        ' The plot origin is the left edge x = 100 and the baseline yT = 800 - 400 = 400. xRight
        ' is recomputed from the last x tick after the grid is drawn.
        xT = 100
        yT = Picture.Height - 400
        xRight = Picture.Width - 50
        ' xi and yi are tick counts held in Object variables, so arithmetic on them is late-bound.
        ' For example, xi / 5 later yields 24.2, not an integer quotient.
        xi = 121
        yi = 31

        ' ReDim gives upper bounds 121 and 31, but the loops fill only 0..120 and 0..30. The last
        ' slot of each array therefore stays 0 and is never read.
        ReDim XTicks(xi)
        ReDim yTicks(yi)


        TickScale = (Picture.Height * 0.4 - 50) / StepDivisor

        XTicks(0) = xT
        i = 1
        ' xPos is Integer, so each sum is rounded: 100 + 8.31 → 108, then 108 + 8.31 → 116. The
        ' fraction is lost at every step, so the ticks land exactly 8 px apart: XTicks(i) = 100 +
        ' 8i, ending at XTicks(120) = 1060.
        xPos = xT + 4 * TickScale
        Do While i <> xi
            XTicks(i) = xPos
            xPos = xPos + 4 * TickScale
            i = i + 1
        Loop

        ' The same rounding happens going upward: 400 - 8.31 = 391.69 → 392, then 384, and so on.
        ' This gives yTicks(i) = 400 - 8i, down to yTicks(30) = 160.
        yPos = yT

        i = 0
        Do While i <> yi
            yTicks(i) = yPos
            yPos = yPos - 4 * TickScale
            i = i + 1
        Loop

        ' i leaves the loop at 31, so the plot top y0 becomes yTicks(30) = 160. The titles above
        ' the plot are placed relative to this value.
        y0 = yTicks(i - 1)

        ' With late-bound division, 121 / 5 + 2 = 26.2 gives upper bound 26, and 31 / 5 + 2 = 8.2
        ' gives 8. Only XMajor(0..24) and YMajor(0..4) get filled.
        ReDim XMajor(xi / 5 + 2)
        ReDim YMajor(yi / 5 + 2)

        ' i starts at 5, so tick 0 is already a major line. After that, every fifth tick (k = 0,
        ' 5, ..., 120) is drawn black and stored in XMajor, giving XMajor(j) = 100 + 40j. The
        ' other ticks become gray lines only when blnCLFineGrid is set.
        i = 5
        j = 0
        k = 0
        Do Until k = xi
            If i = 5 Then
                XMajor(j) = XTicks(k)
                g.DrawLine(BlackPen, XTicks(k), y0, XTicks(k), yT)
                j = j + 1
                i = 0
            Else
                If blnCLFineGrid Then
                    g.DrawLine(GrayPen, XTicks(k), y0, XTicks(k), yT)
                End If
            End If
            i = i + 1
            k = k + 1
        Loop

        ' k stops at 121, so the right edge is XTicks(120) = 1060, the last major line. This
        ' replaces the Picture.Width - 50 set earlier.
        xRight = XTicks(k - 1)

        j = 0
        i = 0
        k = 0

        ' Here i starts at 0, so the baseline tick k = 0 is not a major line and the first major
        ' is at k = 6. YMajor becomes 352, 304, 256, 208, 160 for k = 6, 12, ..., 30. Each 48 px
        ' gap is 100 º/s.
        Do Until k = yi
            If i = 6 Then
                YMajor(j) = yTicks(k)
                g.DrawLine(BlackPen, xT, yTicks(k), xRight, yTicks(k))
                j = j + 1
                i = 0
            Else
                If blnCLFineGrid Then
                    g.DrawLine(GrayPen, xT, yTicks(k), xRight, yTicks(k))
                End If
            End If
            i = i + 1
            k = k + 1
        Loop

        ' The loop above does not treat the baseline at yT as a major line, so it is drawn black
        ' separately.
        g.DrawLine(BlackPen, xT, yT, xRight, yT)

        ' Major x lines are 5° apart (40 px at 8 px per degree), so XMajor(j) is labeled -30 + 5j.
        ' XMajor(0) equals xT, which is why -30 is placed at xT directly.
        g.DrawString("-30", FontBig, Brushes.Black, xT - 5, yT + 5)
        g.DrawString("-25", FontBig, Brushes.Black, XMajor(1) - 5, yT + 5)
        g.DrawString("-20", FontBig, Brushes.Black, XMajor(2) - 5, yT + 5)
        g.DrawString("-15", FontBig, Brushes.Black, XMajor(3) - 5, yT + 5)
        g.DrawString("-10", FontBig, Brushes.Black, XMajor(4) - 5, yT + 5)
        g.DrawString("-5", FontBig, Brushes.Black, XMajor(5) - 5, yT + 5)
        g.DrawString("0", FontBig, Brushes.Black, XMajor(6) - 5, yT + 5)
        g.DrawString("5", FontBig, Brushes.Black, XMajor(7) - 5, yT + 5)
        g.DrawString("10", FontBig, Brushes.Black, XMajor(8) - 5, yT + 5)
        g.DrawString("15", FontBig, Brushes.Black, XMajor(9) - 5, yT + 5)
        g.DrawString("20", FontBig, Brushes.Black, XMajor(10) - 5, yT + 5)
        g.DrawString("25", FontBig, Brushes.Black, XMajor(11) - 5, yT + 5)
        g.DrawString("30", FontBig, Brushes.Black, XMajor(12) - 5, yT + 5)
        g.DrawString("35", FontBig, Brushes.Black, XMajor(13) - 5, yT + 5)
        g.DrawString("40", FontBig, Brushes.Black, XMajor(14) - 5, yT + 5)
        g.DrawString("45", FontBig, Brushes.Black, XMajor(15) - 5, yT + 5)
        g.DrawString("50", FontBig, Brushes.Black, XMajor(16) - 5, yT + 5)
        g.DrawString("55", FontBig, Brushes.Black, XMajor(17) - 5, yT + 5)
        g.DrawString("60", FontBig, Brushes.Black, XMajor(18) - 5, yT + 5)
        g.DrawString("65", FontBig, Brushes.Black, XMajor(19) - 5, yT + 5)
        g.DrawString("70", FontBig, Brushes.Black, XMajor(20) - 5, yT + 5)
        g.DrawString("75", FontBig, Brushes.Black, XMajor(21) - 5, yT + 5)
        g.DrawString("80", FontBig, Brushes.Black, XMajor(22) - 5, yT + 5)
        g.DrawString("85", FontBig, Brushes.Black, XMajor(23) - 5, yT + 5)
        g.DrawString("90", FontBig, Brushes.Black, XMajor(24) - 5, yT + 5)

        ' Labels 100 to 500 go on YMajor(0..4). Each is shifted 28 px left of the axis and 5 px up
        ' so it sits beside its line.
        g.DrawString("0", FontBig, Brushes.Black, xT - 15, yT - 5)
        g.DrawString("100", FontBig, Brushes.Black, xT - 28, YMajor(0) - 5)
        g.DrawString("200", FontBig, Brushes.Black, xT - 28, YMajor(1) - 5)
        g.DrawString("300", FontBig, Brushes.Black, xT - 28, YMajor(2) - 5)
        g.DrawString("400", FontBig, Brushes.Black, xT - 28, YMajor(3) - 5)
        g.DrawString("500", FontBig, Brushes.Black, xT - 28, YMajor(4) - 5)

        ' RollPerPixel is the vertical scale and AoaPerPixel the horizontal one. 500 / (400 - 160) ≈ 2.083
        ' º/s per pixel, and 120 / (1060 - 100) = 0.125° per pixel.
        RollPerPixel = 500 / (yT - y0)
        AoaPerPixel = 120 / (xRight - xT)

        ' Each row j of dgvRoll is one curve. Columns from 2 onward hold one roll value per
        ' RollAlpha entry. The inner loop stops at RollNrAlpha - 2 because each segment reads
        ' points k and k + 1.
        For j = 0 To RollNrQbar - 1

            For k = 0 To RollNrAlpha - 2

                Val1 = Me.dgvRoll.Rows(j).Cells(k + 2).Value
                Roll1 = Convert.ToDouble(Val1)

                Val2 = Me.dgvRoll.Rows(j).Cells(k + 3).Value
                Roll2 = Convert.ToDouble(Val2)

                Aoa1 = Me.RollAlpha(k)
                Aoa2 = Me.RollAlpha(k + 1)

                ' Adding 30 moves the -30° left end of the axis to 0, so x = xT + (Aoa + 30) * 8.
                ' For example, Aoa = 10 gives 100 + 40 / 0.125 = 420, and Roll = 250 gives y = 400
                ' - 250 / 2.083 = 280. Results are rounded into Integer pixels.
                Shift1 = Aoa1 + 30
                Shift2 = Aoa2 + 30

                x = xT + Shift1 / AoaPerPixel
                y = yT - Roll1 / RollPerPixel

                xEnd = xT + Shift2 / AoaPerPixel
                yEnd = yT - Roll2 / RollPerPixel

                ' Only rows 0 to 25 have a pen, so a row past 25 is converted but never drawn. Row
                ' j uses Pen_j, and its segment is drawn only when column 1 of that same row
                ' equals 1.
                Select Case j

                    Case 0
                        If Me.dgvRoll(1, 0).Value = 1 Then g.DrawLine(Pen_0, x, y, xEnd, yEnd)

                    Case 1
                        If Me.dgvRoll(1, 1).Value = 1 Then g.DrawLine(Pen_1, x, y, xEnd, yEnd)

                    Case 2
                        If Me.dgvRoll(1, 2).Value = 1 Then g.DrawLine(Pen_2, x, y, xEnd, yEnd)

                    Case 3
                        If Me.dgvRoll(1, 3).Value = 1 Then g.DrawLine(Pen_3, x, y, xEnd, yEnd)

                    Case 4
                        If Me.dgvRoll(1, 4).Value = 1 Then g.DrawLine(Pen_4, x, y, xEnd, yEnd)

                    Case 5
                        If Me.dgvRoll(1, 5).Value = 1 Then g.DrawLine(Pen_5, x, y, xEnd, yEnd)

                    Case 6
                        If Me.dgvRoll(1, 6).Value = 1 Then g.DrawLine(Pen_6, x, y, xEnd, yEnd)

                    Case 7
                        If Me.dgvRoll(1, 7).Value = 1 Then g.DrawLine(Pen_7, x, y, xEnd, yEnd)

                    Case 8
                        If Me.dgvRoll(1, 8).Value = 1 Then g.DrawLine(Pen_8, x, y, xEnd, yEnd)

                    Case 9
                        If Me.dgvRoll(1, 9).Value = 1 Then g.DrawLine(Pen_9, x, y, xEnd, yEnd)

                    Case 10
                        If Me.dgvRoll(1, 10).Value = 1 Then g.DrawLine(Pen_10, x, y, xEnd, yEnd)

                    Case 11
                        If Me.dgvRoll(1, 11).Value = 1 Then g.DrawLine(Pen_11, x, y, xEnd, yEnd)

                    Case 12
                        If Me.dgvRoll(1, 12).Value = 1 Then g.DrawLine(Pen_12, x, y, xEnd, yEnd)

                    Case 13
                        If Me.dgvRoll(1, 13).Value = 1 Then g.DrawLine(Pen_13, x, y, xEnd, yEnd)

                    Case 14
                        If Me.dgvRoll(1, 14).Value = 1 Then g.DrawLine(Pen_14, x, y, xEnd, yEnd)

                    Case 15
                        If Me.dgvRoll(1, 15).Value = 1 Then g.DrawLine(Pen_15, x, y, xEnd, yEnd)

                    Case 16
                        If Me.dgvRoll(1, 16).Value = 1 Then g.DrawLine(Pen_16, x, y, xEnd, yEnd)

                    Case 17
                        If Me.dgvRoll(1, 17).Value = 1 Then g.DrawLine(Pen_17, x, y, xEnd, yEnd)

                    Case 18
                        If Me.dgvRoll(1, 18).Value = 1 Then g.DrawLine(Pen_18, x, y, xEnd, yEnd)

                    Case 19
                        If Me.dgvRoll(1, 19).Value = 1 Then g.DrawLine(Pen_19, x, y, xEnd, yEnd)

                    Case 20
                        If Me.dgvRoll(1, 20).Value = 1 Then g.DrawLine(Pen_20, x, y, xEnd, yEnd)

                    Case 21
                        If Me.dgvRoll(1, 21).Value = 1 Then g.DrawLine(Pen_21, x, y, xEnd, yEnd)

                    Case 22
                        If Me.dgvRoll(1, 22).Value = 1 Then g.DrawLine(Pen_22, x, y, xEnd, yEnd)

                    Case 23
                        If Me.dgvRoll(1, 23).Value = 1 Then g.DrawLine(Pen_23, x, y, xEnd, yEnd)

                    Case 24
                        If Me.dgvRoll(1, 24).Value = 1 Then g.DrawLine(Pen_24, x, y, xEnd, yEnd)

                    Case 25
                        If Me.dgvRoll(1, 25).Value = 1 Then g.DrawLine(Pen_25, x, y, xEnd, yEnd)

                End Select

            Next k
        Next j

        ' XCenter = (1060 - 100) / 2 + 100 = 580, the middle of the plot area, used to center the
        ' titles.
        XCenter = (xRight - xT) / 2 + xT

        txt = lblAircraft.Text
        ' The aircraft text is cut to its first 20 characters. This shortened text is also what
        ' ProgramFile receives when saving.
        If txt.Length > 20 Then
            txt = Mid(txt, 1, 20)
        End If

        Aircraft = txt
        l = txt.Length
        ' Centering treats each character as FontTL.Size (14) px wide rather than measuring the
        ' string. For example, "Roll vs AOA" with l = 11 gives TextX = 580 - 14 * 11 / 2 = 503.
        ' The aircraft line sits at y0 - 60 = 100 and the subtitle at 130.
        TextX = XCenter - FontTL.Size * l / 2
        g.DrawString(Aircraft, FontTL, Brushes.Black, TextX, y0 - 60)

        txt = "Roll vs AOA"
        l = txt.Length
        TextX = XCenter - FontTL.Size * l / 2
        g.DrawString(txt, FontTL, Brushes.Black, TextX, y0 - 30)

        txt = "AOA"
        l = txt.Length
        TextX = XCenter - FontTL.Size * l / 2
        g.DrawString(txt, FontTL, Brushes.Black, TextX, yT + 18)

        ' The axis caption sits 80 px left of the axis, halfway up the plot: 400 - 20 - 240 / 2 =
        ' 260 for "Roll", with the unit 20 px below at 280.
        g.DrawString("Roll", FontTL, Brushes.Black, xT - 80, yT - 20 - (yT - y0) / 2)
        g.DrawString("º/Sec", FontTL, Brushes.Black, xT - 80, yT - (yT - y0) / 2)

        ' The legend header is at x = 1100, right of the plot's 1060 edge and level with the plot
        ' top.
        g.DrawString("Qbar", FontTL, Brushes.Black, 1100, y0)

        ' The footer, with today's date, sits at the bottom-left, 20 px above the lower edge of
        ' the image.
        g.DrawString("Created by Flight Model Manager (" & Date.Today & ")", FontSmall, Brushes.Black, 5, Picture.Height - 20)

        ' There is one legend entry per RollQbar value, 20 px apart, whether or not its curve was
        ' drawn. Each swatch is two 50 px lines, 2 px apart, 10 px below its text. Only indices 0
        ' to 25 get a swatch, matching the pens used for the curves.
        For i = 0 To RollQbar.Length - 1
            g.DrawString(RollQbar(i), FontTL, Brushes.Black, 1100, y0 + 20 + i * 20)
            x = 1150
            xEnd = 1200
            y = y0 + 30 + i * 20
            yEnd = y

            Select Case i

                Case 0
                    g.DrawLine(Pen_0, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_0, x, y + 2, xEnd, yEnd + 2)

                Case 1
                    g.DrawLine(Pen_1, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_1, x, y + 2, xEnd, yEnd + 2)

                Case 2
                    g.DrawLine(Pen_2, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_2, x, y + 2, xEnd, yEnd + 2)

                Case 3
                    g.DrawLine(Pen_3, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_3, x, y + 2, xEnd, yEnd + 2)

                Case 4
                    g.DrawLine(Pen_4, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_4, x, y + 2, xEnd, yEnd + 2)

                Case 5
                    g.DrawLine(Pen_5, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_5, x, y + 2, xEnd, yEnd + 2)

                Case 6
                    g.DrawLine(Pen_6, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_6, x, y + 2, xEnd, yEnd + 2)

                Case 7
                    g.DrawLine(Pen_7, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_7, x, y + 2, xEnd, yEnd + 2)

                Case 8
                    g.DrawLine(Pen_8, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_8, x, y + 2, xEnd, yEnd + 2)

                Case 9
                    g.DrawLine(Pen_9, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_9, x, y + 2, xEnd, yEnd + 2)

                Case 10
                    g.DrawLine(Pen_10, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_10, x, y + 2, xEnd, yEnd + 2)

                Case 11
                    g.DrawLine(Pen_11, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_11, x, y + 2, xEnd, yEnd + 2)

                Case 12
                    g.DrawLine(Pen_12, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_12, x, y + 2, xEnd, yEnd + 2)

                Case 13
                    g.DrawLine(Pen_13, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_13, x, y + 2, xEnd, yEnd + 2)

                Case 14
                    g.DrawLine(Pen_14, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_14, x, y + 2, xEnd, yEnd + 2)

                Case 15
                    g.DrawLine(Pen_15, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_15, x, y + 2, xEnd, yEnd + 2)

                Case 16
                    g.DrawLine(Pen_16, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_16, x, y + 2, xEnd, yEnd + 2)

                Case 17
                    g.DrawLine(Pen_17, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_17, x, y + 2, xEnd, yEnd + 2)

                Case 18
                    g.DrawLine(Pen_18, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_18, x, y + 2, xEnd, yEnd + 2)

                Case 19
                    g.DrawLine(Pen_19, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_19, x, y + 2, xEnd, yEnd + 2)

                Case 20
                    g.DrawLine(Pen_20, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_20, x, y + 2, xEnd, yEnd + 2)

                Case 21
                    g.DrawLine(Pen_21, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_21, x, y + 2, xEnd, yEnd + 2)

                Case 22
                    g.DrawLine(Pen_22, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_22, x, y + 2, xEnd, yEnd + 2)

                Case 23
                    g.DrawLine(Pen_23, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_23, x, y + 2, xEnd, yEnd + 2)

                Case 24
                    g.DrawLine(Pen_24, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_24, x, y + 2, xEnd, yEnd + 2)

                Case 25
                    g.DrawLine(Pen_25, x, y, xEnd, yEnd)
                    g.DrawLine(Pen_25, x, y + 2, xEnd, yEnd + 2)

            End Select
        Next

        ' The Graphics object and fonts are released here, but Picture is not. It is still passed
        ' to SetChartImage and saved afterwards.
        g.Dispose()
        FontSmall.Dispose()
        FontBig.Dispose()
        FontBigBold.Dispose()
        FontTL.Dispose()
        FontLarge.Dispose()

        SetChartImage(Me.picRoll, Picture, objGraphRoll)

        ' The JPEG path comes from ProgramFile with the truncated aircraft text and the
        ' "_RollvsAOA.jpg" suffix. The same bitmap that was passed to SetChartImage is written.
        If SavePic = True Then
            _Path = ProgramFile(Aircraft, "_RollvsAOA.jpg")
            Picture.Save(_Path, System.Drawing.Imaging.ImageFormat.Jpeg)
        End If
    End Sub

End Class
