Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    Private Sub DrawCy(ByVal SavePic As Boolean)

        Dim fntCourier8 As New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular)
        Dim fntCourier10 As New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        Dim fntCourier10B As New Font(FontFamily.GenericSerif, 10, FontStyle.Bold)
        Dim fntCourier14 As New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        Dim fntCourier14B As New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)

        Dim bmp As New Bitmap(1200, 800, Drawing.Imaging.PixelFormat.Format32bppPArgb)
        Dim gfx As Graphics = Graphics.FromImage(bmp)
        gfx.Clear(Color.White)
        gfx.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

        Dim CyRange As Integer = 300
        Dim CyPlotTop As Integer = 50

        Dim CyMinAOARange As Integer = 100
        Dim CyMaxAOARange As Integer = bmp.Height - 50
        Dim CxMaxAOARange As Integer = bmp.Width - 50

        Dim NrAOAPoints 'As Integer
        Dim NrCyPoints 'As Integer

        NrAOAPoints = 121
        NrCyPoints = 181

        Dim CyLoc(NrAOAPoints) As Integer
        Dim AOALoc(NrCyPoints) As Integer

        Dim CyPlot As Integer = CyMaxAOARange
        ' dyCy ends up as a Double of (800 * 0.4 - 50) / 300 = 0.9, so each grid step of 4 * dyCy
        ' is 3.6 px before rounding.
        Dim dyCy As Object = (bmp.Height * 0.4 - 50) / CyRange

        CyLoc(0) = CyMinAOARange
        Dim i As Integer = 1
        ' CyScale is an Integer, so every step rounds: 103.6 becomes 104, 107.6 becomes 108.
        ' CyLoc(i) therefore equals 100 + 4i, and CyLoc(120) = 580.
        Dim CyScale As Integer = CyMinAOARange + (4 * dyCy)
        Do Until i = NrAOAPoints
            CyLoc(i) = CyScale
            CyScale = CyScale + 4 * dyCy
            i = i + 1
        Loop

        ' AOAPlot rounds the same way (746.4 to 746), so AOALoc(i) = 750 - 4i, and AOALoc(180) =
        ' 30.
        Dim AOAPlot As Integer = CyMaxAOARange
        i = 0
        Do Until i = NrCyPoints
            AOALoc(i) = AOAPlot
            AOAPlot = AOAPlot - 4 * dyCy

            i = i + 1
        Loop

        ' The top of the grid becomes 30, replacing the 50 set above. Titles and the legend are
        ' placed from this value.
        CyPlotTop = AOALoc(i - 1)

        'Set scales on plot
        Dim CyAOA(NrAOAPoints / 5 + 2) As Double
        ' Both bounds are worked out from Object values and rounded: 121 / 5 + 2 = 26.2 gives
        ' CyAOA 27 slots, and 181 / 5 + 2 = 38.2 gives this array 39. The loops below fill 25 and
        ' 30 of them.
        Dim CyCurve(NrCyPoints / 5 + 2) As Double

        '------------------------------------------------
        'X-axis and grid
        Dim iSteps As Integer = 5
        ' iSteps starts at 5 so that column 0 (AOA -30) is a dark line. After that every 5th
        ' column, 20 px or 5 degrees, is dark, which gives CyAOA(0..24) = 100, 120, ... 580.
        Dim iCntr As Integer = 0
        i = 0
        Do Until i = NrAOAPoints
            If iSteps = 5 Then
                'Set a (dark) line
                CyAOA(iCntr) = CyLoc(i)
                gfx.DrawLine(BlackPen, CyLoc(i), CyPlotTop, CyLoc(i), CyMaxAOARange)
                iCntr += 1
                iSteps = 0
            Else
                If blnCLFineGrid Then
                    'set a grey line
                    gfx.DrawLine(GrayPens, CyLoc(i), CyPlotTop, CyLoc(i), CyMaxAOARange)
                End If
            End If
            iSteps += 1
            i = i + 1
        Loop

        ' The grid's right edge is now 580, not 1150. The Cy lines and the Mach legend are
        ' positioned from it.
        CxMaxAOARange = CyLoc(i - 1)

        '------------------------------------------------
        'Y-axis and grid
        iCntr = 0
        ' iSteps starts at 0 and a dark line is drawn at 6, so the first dark row is i = 6 (y =
        ' 726) and row 0 is never dark. CyCurve(k) = 750 - 24 * (k + 1), which runs from 726 down
        ' to CyCurve(29) = 30. The baseline below fills in the missing bottom line.
        iSteps = 0
        i = 0
        Do Until i = NrCyPoints
            If iSteps = 6 Then
                'Set a (dark) line
                CyCurve(iCntr) = AOALoc(i)
                gfx.DrawLine(BlackPen, CyMinAOARange, AOALoc(i), CxMaxAOARange, AOALoc(i))
                iCntr += 1
                iSteps = 0
            Else
                If blnCLFineGrid Then
                    'set a grey line
                    gfx.DrawLine(GrayPens, CyMinAOARange, AOALoc(i), CxMaxAOARange, AOALoc(i))
                End If
            End If
            iSteps += 1
            i = i + 1
        Loop
        'Now draw the baseline more prominent
        gfx.DrawLine(BlackPen, CyMinAOARange, CyPlot, CxMaxAOARange, CyPlot)

        'Draw line name in prominent black
        gfx.DrawString("-30", fntCourier10, Brushes.Black, CyMinAOARange - 10, CyMaxAOARange + 5)
        ' The AOA labels assume exactly 25 dark columns, 5 degrees apart, starting at -30.
        ' CyAOA(0) is the same as CyMinAOARange, so "-30" uses that value. If the point count or
        ' the step of 5 changes, these labels must change with it.
        gfx.DrawString("-25", fntCourier10, Brushes.Black, CyAOA(1) - 10, CyMaxAOARange + 5)
        gfx.DrawString("-20", fntCourier10, Brushes.Black, CyAOA(2) - 10, CyMaxAOARange + 5)
        gfx.DrawString("-15", fntCourier10, Brushes.Black, CyAOA(3) - 10, CyMaxAOARange + 5)
        gfx.DrawString("-10", fntCourier10, Brushes.Black, CyAOA(4) - 10, CyMaxAOARange + 5)
        gfx.DrawString("-5", fntCourier10, Brushes.Black, CyAOA(5) - 10, CyMaxAOARange + 5)
        gfx.DrawString("0", fntCourier10, Brushes.Black, CyAOA(6) - 5, CyMaxAOARange + 5)
        gfx.DrawString("5", fntCourier10, Brushes.Black, CyAOA(7) - 5, CyMaxAOARange + 5)
        gfx.DrawString("10", fntCourier10, Brushes.Black, CyAOA(8) - 5, CyMaxAOARange + 5)
        gfx.DrawString("15", fntCourier10, Brushes.Black, CyAOA(9) - 5, CyMaxAOARange + 5)
        gfx.DrawString("20", fntCourier10, Brushes.Black, CyAOA(10) - 5, CyMaxAOARange + 5)
        gfx.DrawString("25", fntCourier10, Brushes.Black, CyAOA(11) - 5, CyMaxAOARange + 5)
        gfx.DrawString("30", fntCourier10, Brushes.Black, CyAOA(12) - 5, CyMaxAOARange + 5)
        gfx.DrawString("35", fntCourier10, Brushes.Black, CyAOA(13) - 5, CyMaxAOARange + 5)
        gfx.DrawString("40", fntCourier10, Brushes.Black, CyAOA(14) - 5, CyMaxAOARange + 5)
        gfx.DrawString("45", fntCourier10, Brushes.Black, CyAOA(15) - 5, CyMaxAOARange + 5)
        gfx.DrawString("50", fntCourier10, Brushes.Black, CyAOA(16) - 5, CyMaxAOARange + 5)
        gfx.DrawString("55", fntCourier10, Brushes.Black, CyAOA(17) - 5, CyMaxAOARange + 5)
        gfx.DrawString("60", fntCourier10, Brushes.Black, CyAOA(18) - 5, CyMaxAOARange + 5)
        gfx.DrawString("65", fntCourier10, Brushes.Black, CyAOA(19) - 5, CyMaxAOARange + 5)
        gfx.DrawString("70", fntCourier10, Brushes.Black, CyAOA(20) - 5, CyMaxAOARange + 5)
        gfx.DrawString("75", fntCourier10, Brushes.Black, CyAOA(21) - 5, CyMaxAOARange + 5)
        gfx.DrawString("80", fntCourier10, Brushes.Black, CyAOA(22) - 5, CyMaxAOARange + 5)
        gfx.DrawString("85", fntCourier10, Brushes.Black, CyAOA(23) - 5, CyMaxAOARange + 5)
        gfx.DrawString("90", fntCourier10, Brushes.Black, CyAOA(24) - 5, CyMaxAOARange + 5)

        ' "-0.060" sits on the baseline at y = 750. Each dark row adds 0.002 up to "0.000" at
        ' CyCurve(29) = 30. This matches the 720 px span used in dyCy1 below.
        gfx.DrawString("-0.060", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyMaxAOARange - 5)
        gfx.DrawString("-0.058", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(0) - 5)
        gfx.DrawString("-0.056", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(1) - 5)
        gfx.DrawString("-0.054", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(2) - 5)
        gfx.DrawString("-0.052", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(3) - 5)
        gfx.DrawString("-0.050", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(4) - 5)
        gfx.DrawString("-0.048", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(5) - 5)
        gfx.DrawString("-0.046", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(6) - 5)
        gfx.DrawString("-0.044", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(7) - 5)
        gfx.DrawString("-0.042", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(8) - 5)
        gfx.DrawString("-0.040", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(9) - 5)
        gfx.DrawString("-0.038", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(10) - 5)
        gfx.DrawString("-0.036", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(11) - 5)
        gfx.DrawString("-0.034", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(12) - 5)
        gfx.DrawString("-0.032", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(13) - 5)
        gfx.DrawString("-0.030", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(14) - 5)
        gfx.DrawString("-0.028", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(15) - 5)
        gfx.DrawString("-0.026", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(16) - 5)
        gfx.DrawString("-0.024", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(17) - 5)
        gfx.DrawString("-0.022", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(18) - 5)
        gfx.DrawString("-0.020", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(19) - 5)
        gfx.DrawString("-0.018", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(20) - 5)
        gfx.DrawString("-0.016", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(21) - 5)
        gfx.DrawString("-0.014", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(22) - 5)
        gfx.DrawString("-0.012", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(23) - 5)
        gfx.DrawString("-0.010", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(24) - 5)
        gfx.DrawString("-0.008", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(25) - 5)
        gfx.DrawString("-0.006", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(26) - 5)
        gfx.DrawString("-0.004", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(27) - 5)
        gfx.DrawString("-0.002", fntCourier10, Brushes.Black, CyMinAOARange - 45, CyCurve(28) - 5)
        gfx.DrawString("0.000", fntCourier10, Brushes.Black, CyMinAOARange - 40, CyCurve(29) - 5)

        Dim X1, Y1, X2, Y2 As Integer

        ' 0.06 of Cy spread over 720 px gives 12000 px per unit of Cy.
        Dim dyCy1 As Double = 0.06 / (CyPlot - CyPlotTop)
        ' 120 degrees of AOA spread over 480 px gives 0.25 degree per px, or 4 px per degree.
        Dim dxCy1 As Double = 120 / (CxMaxAOARange - CyMinAOARange)

        Dim sValx2 As String
        Dim sValy2 As String
        Dim valx2 As Double
        Dim valy2 As Double
        Dim valxaoa1 As Double
        Dim valxaoa2 As Double


        ' Column 1 of each row is the show flag, and only a value of 1 draws that row. Only rows 0
        ' to 25 have a pen, so any row after index 25 is not drawn.
        For j As Integer = 0 To WingNrMach - 1
            ' Each pass joins alpha i to alpha i + 1, so a row with fewer than two alphas draws
            ' nothing. Column i + 2 holds the Cy value for alpha i, so the grid needs WingNrAlpha
            ' + 2 columns.
            For i = 0 To WingNrAlpha - 2
                sValx2 = dgvCyBeta.Rows(j).Cells(i + 2).Value
                ' A cell holding Nothing converts to 0. Text that is not a number throws here.
                valx2 = Convert.ToDouble(sValx2)
                sValy2 = dgvCyBeta.Rows(j).Cells(i + 3).Value
                valy2 = Convert.ToDouble(sValy2)
                valxaoa1 = WingAlpha(i)
                valxaoa2 = WingAlpha(i + 1)

                ' The shift moves Cy -0.06 to 0 on the plot. Values outside -0.06 to 0 land
                ' outside the grid, and nothing clips them.
                valx2 = valx2 + 0.06
                valy2 = valy2 + 0.06

                ' The shift moves AOA -30 to the left edge of the grid.
                valxaoa1 = valxaoa1 + 30
                valxaoa2 = valxaoa2 + 30



                'For sakes on simplicity, just connect these lines no matter what the difference
                X1 = CInt(CyMinAOARange + valxaoa1 / dxCy1)
                ' For example, alpha 10 and Cy -0.03 give X = 100 + 40 / 0.25 = 260, which is the
                ' "10" column, and Y = 750 - 0.03 * 12000 = 390.
                Y1 = CInt(CyPlot - valx2 / dyCy1)


                'Second point
                X2 = CInt(CyMinAOARange + valxaoa2 / dxCy1)
                Y2 = CInt(CyPlot - valy2 / dyCy1)

                Select Case j
                    Case 0
                        If dgvCyBeta.Item(1, 0).Value = 1 Then gfx.DrawLine(Pen_0, X1, Y1, X2, Y2)
                    Case 1
                        If dgvCyBeta.Item(1, 1).Value = 1 Then gfx.DrawLine(Pen_1, X1, Y1, X2, Y2)
                    Case 2
                        If dgvCyBeta.Item(1, 2).Value = 1 Then gfx.DrawLine(Pen_2, X1, Y1, X2, Y2)
                    Case 3
                        If dgvCyBeta.Item(1, 3).Value = 1 Then gfx.DrawLine(Pen_3, X1, Y1, X2, Y2)
                    Case 4
                        If dgvCyBeta.Item(1, 4).Value = 1 Then gfx.DrawLine(Pen_4, X1, Y1, X2, Y2)
                    Case 5
                        If dgvCyBeta.Item(1, 5).Value = 1 Then gfx.DrawLine(Pen_5, X1, Y1, X2, Y2)
                    Case 6
                        If dgvCyBeta.Item(1, 6).Value = 1 Then gfx.DrawLine(Pen_6, X1, Y1, X2, Y2)
                    Case 7
                        If dgvCyBeta.Item(1, 7).Value = 1 Then gfx.DrawLine(Pen_7, X1, Y1, X2, Y2)
                    Case 8
                        If dgvCyBeta.Item(1, 8).Value = 1 Then gfx.DrawLine(Pen_8, X1, Y1, X2, Y2)
                    Case 9
                        If dgvCyBeta.Item(1, 9).Value = 1 Then gfx.DrawLine(Pen_9, X1, Y1, X2, Y2)
                    Case 10
                        If dgvCyBeta.Item(1, 10).Value = 1 Then gfx.DrawLine(Pen_10, X1, Y1, X2, Y2)
                    Case 11
                        If dgvCyBeta.Item(1, 11).Value = 1 Then gfx.DrawLine(Pen_11, X1, Y1, X2, Y2)
                    Case 12
                        If dgvCyBeta.Item(1, 12).Value = 1 Then gfx.DrawLine(Pen_12, X1, Y1, X2, Y2)
                    Case 13
                        If dgvCyBeta.Item(1, 13).Value = 1 Then gfx.DrawLine(Pen_13, X1, Y1, X2, Y2)
                    Case 14
                        If dgvCyBeta.Item(1, 14).Value = 1 Then gfx.DrawLine(Pen_14, X1, Y1, X2, Y2)
                    Case 15
                        If dgvCyBeta.Item(1, 15).Value = 1 Then gfx.DrawLine(Pen_15, X1, Y1, X2, Y2)
                    Case 16
                        If dgvCyBeta.Item(1, 16).Value = 1 Then gfx.DrawLine(Pen_16, X1, Y1, X2, Y2)
                    Case 17
                        If dgvCyBeta.Item(1, 17).Value = 1 Then gfx.DrawLine(Pen_17, X1, Y1, X2, Y2)
                    Case 18
                        If dgvCyBeta.Item(1, 18).Value = 1 Then gfx.DrawLine(Pen_18, X1, Y1, X2, Y2)
                    Case 19
                        If dgvCyBeta.Item(1, 19).Value = 1 Then gfx.DrawLine(Pen_19, X1, Y1, X2, Y2)
                    Case 20
                        If dgvCyBeta.Item(1, 20).Value = 1 Then gfx.DrawLine(Pen_20, X1, Y1, X2, Y2)
                    Case 21
                        If dgvCyBeta.Item(1, 21).Value = 1 Then gfx.DrawLine(Pen_21, X1, Y1, X2, Y2)
                    Case 22
                        If dgvCyBeta.Item(1, 22).Value = 1 Then gfx.DrawLine(Pen_22, X1, Y1, X2, Y2)
                    Case 23
                        If dgvCyBeta.Item(1, 23).Value = 1 Then gfx.DrawLine(Pen_23, X1, Y1, X2, Y2)
                    Case 24
                        If dgvCyBeta.Item(1, 24).Value = 1 Then gfx.DrawLine(Pen_24, X1, Y1, X2, Y2)
                    Case 25
                        If dgvCyBeta.Item(1, 25).Value = 1 Then gfx.DrawLine(Pen_25, X1, Y1, X2, Y2)

                End Select

            Next
        Next

        ' XLoc = (580 - 100) / 2 + 100 = 340, the centre of the grid.
        Dim XLoc As Integer = CInt((CxMaxAOARange - CyMinAOARange) / 2 + CyMinAOARange)
        Dim sTitle As String
        Dim Cntr As Integer
        Dim XPos As Integer
        sTitle = lblAircraft.Text
        ' The title is cut to 20 characters. The cut text is also used as the JPEG file name.
        If sTitle.Length > 20 Then
            sTitle = Mid(sTitle, 1, 20)
        End If

        Dim s As String = sTitle
        Cntr = sTitle.Length
        ' Centring is approximate: it allows half the font size per character, so 14 * 9 / 2 = 63
        ' px for "Cy vs AOA".
        XPos = XLoc - (fntCourier14.Size * Cntr / 2)
        gfx.DrawString(s, fntCourier14, Brushes.Black, XPos, CyPlotTop - 50)

        sTitle = "Cy vs AOA"
        Cntr = sTitle.Length
        XPos = XLoc - (fntCourier14.Size * Cntr / 2)
        gfx.DrawString(sTitle, fntCourier14, Brushes.Black, XPos, CyPlotTop - 30)

        sTitle = "AOA"
        Cntr = sTitle.Length
        XPos = XLoc - (fntCourier14.Size * Cntr / 2)
        gfx.DrawString(sTitle, fntCourier14, Brushes.Black, XPos, CyMaxAOARange + 18)

        gfx.DrawString("Cy", fntCourier14, Brushes.Black, CyMinAOARange - 90, CyMaxAOARange - 20 - (CyMaxAOARange - CyPlotTop) / 2)

        gfx.DrawString("Mach", fntCourier14, Brushes.Black, CxMaxAOARange + 20, CyPlotTop)

        gfx.DrawString("Created by Flight Model Manager (" & Date.Today & ")", fntCourier8, Brushes.Black, 5, bmp.Height - 20)

        Dim sMach As String

        Dim iMach As Integer

        ' The legend counts WingMach.Length, not WingNrMach. Entries after index 25 get a Mach
        ' label but no colour swatch.
        For iMach = 0 To WingMach.Length - 1

            sMach = Format(WingMach(iMach), "0.00")

            ' Legend rows are 20 px apart, starting 20 px below the top of the grid.
            gfx.DrawString(sMach, fntCourier14, Brushes.Black, CxMaxAOARange + 20, CyPlotTop + 20 + iMach * 20)

            ' Each swatch runs from x = 640 to 680, to the right of its Mach label at x = 600.
            X1 = CxMaxAOARange + 60
            X2 = CxMaxAOARange + 100
            Y1 = CyPlotTop + 30 + iMach * 20

            Y2 = Y1

            Select Case iMach
                Case 0
                    gfx.DrawLine(Pen_0, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_0, X1, Y1 + 2, X2, Y2 + 2)
                Case 1
                    gfx.DrawLine(Pen_1, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_1, X1, Y1 + 2, X2, Y2 + 2)
                Case 2
                    gfx.DrawLine(Pen_2, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_2, X1, Y1 + 2, X2, Y2 + 2)
                Case 3
                    gfx.DrawLine(Pen_3, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_3, X1, Y1 + 2, X2, Y2 + 2)
                Case 4
                    gfx.DrawLine(Pen_4, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_4, X1, Y1 + 2, X2, Y2 + 2)
                Case 5
                    gfx.DrawLine(Pen_5, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_5, X1, Y1 + 2, X2, Y2 + 2)
                Case 6
                    gfx.DrawLine(Pen_6, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_6, X1, Y1 + 2, X2, Y2 + 2)
                Case 7
                    gfx.DrawLine(Pen_7, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_7, X1, Y1 + 2, X2, Y2 + 2)
                Case 8
                    gfx.DrawLine(Pen_8, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_8, X1, Y1 + 2, X2, Y2 + 2)
                Case 9
                    gfx.DrawLine(Pen_9, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_9, X1, Y1 + 2, X2, Y2 + 2)
                Case 10
                    gfx.DrawLine(Pen_10, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_10, X1, Y1 + 2, X2, Y2 + 2)
                Case 11
                    gfx.DrawLine(Pen_11, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_11, X1, Y1 + 2, X2, Y2 + 2)
                Case 12
                    gfx.DrawLine(Pen_12, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_12, X1, Y1 + 2, X2, Y2 + 2)
                Case 13
                    gfx.DrawLine(Pen_13, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_13, X1, Y1 + 2, X2, Y2 + 2)
                Case 14
                    gfx.DrawLine(Pen_14, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_14, X1, Y1 + 2, X2, Y2 + 2)
                Case 15
                    gfx.DrawLine(Pen_15, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_15, X1, Y1 + 2, X2, Y2 + 2)
                Case 16
                    gfx.DrawLine(Pen_16, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_16, X1, Y1 + 2, X2, Y2 + 2)
                Case 17
                    gfx.DrawLine(Pen_17, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_17, X1, Y1 + 2, X2, Y2 + 2)
                Case 18
                    gfx.DrawLine(Pen_18, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_18, X1, Y1 + 2, X2, Y2 + 2)
                Case 19
                    gfx.DrawLine(Pen_19, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_19, X1, Y1 + 2, X2, Y2 + 2)
                Case 20
                    gfx.DrawLine(Pen_20, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_20, X1, Y1 + 2, X2, Y2 + 2)
                Case 21
                    gfx.DrawLine(Pen_21, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_21, X1, Y1 + 2, X2, Y2 + 2)
                Case 22
                    gfx.DrawLine(Pen_22, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_22, X1, Y1 + 2, X2, Y2 + 2)
                Case 23
                    gfx.DrawLine(Pen_23, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_23, X1, Y1 + 2, X2, Y2 + 2)
                Case 24
                    gfx.DrawLine(Pen_24, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_24, X1, Y1 + 2, X2, Y2 + 2)
                Case 25
                    gfx.DrawLine(Pen_25, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_25, X1, Y1 + 2, X2, Y2 + 2)
            End Select


        Next

        gfx.Dispose()
        fntCourier8.Dispose()
        fntCourier10.Dispose()
        fntCourier10B.Dispose()
        fntCourier14.Dispose()
        fntCourier14B.Dispose()

        ' The picture box shows this bitmap, and it is also what gets saved below.
        Dim oldImage As Image = picCy.BackgroundImage
        picCy.BackgroundImage = bmp
        If oldImage IsNot Nothing AndAlso oldImage IsNot objGraphCy.BackgroundImage Then oldImage.Dispose()
        If SavePic = True Then
            ' The file name comes from the cut title s, so two aircraft whose names match in their
            ' first 20 characters write to the same file.
            Dim filename As String = ProgramPath & "\" & String.Join("_", s.Split(IO.Path.GetInvalidFileNameChars())) & "_CYvsAOA" & ".jpg"
            bmp.Save(filename, Drawing.Imaging.ImageFormat.Jpeg)
        End If

    End Sub

End Class
