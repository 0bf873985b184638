' Draws the flap CL against AOA chart from the dgvFlapCl grid onto a 1200 by 800 bitmap, for
' display and, when SavePic is True, also as a JPEG file. The grid runs from -30 to 90 degrees and
' from -1.6 to 3.0 CL. First the pixel positions of every grid line go into AlphaLines and
' ClLines, and the major positions are copied into AlphaAry and ClAry. The hardcoded tick labels
' index AlphaAry and ClAry, so the label text and the line spacing must change together. Each grid
' row is then plotted with its own pen, using AlphaPerPixel and ClPerPixel taken from the finished
' frame, before titles, a Mach legend and a footer are added.
Imports System.Drawing.Imaging

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "Get the cL graph"

    'Lines color

    Private Sub DrawFlapCl(ByVal SavePic As Boolean)
        'Save = false, display in a PictureBox
        'Save = true, save into a picture
        'Draw the CL of flap

        Dim FileN As String
        Dim CL1, CL2, Alpha1, Alpha2 As Double
        Dim AlphaCor1, AlphaCor2, CLCor1, CLCor2 As Double
        Dim AlphaAry() As Double
        Dim ClAry() As Double

        Dim bmp As Bitmap
        Dim x0, y0 As Integer
        Dim AlphaPerPixel As Double
        ' GridStep is an Object, so 4 * GridStep is worked out late bound as a Double (5.4). It is
        ' rounded only when stored into the Integer LinePos.
        Dim GridStep As Object
        Dim Xmin As Integer
        Dim Xmax As Integer
        Dim Ymax As Integer
        Dim g As Graphics
        Dim orig As Integer
        Dim AlphaLines() As Integer = Nothing
        Dim ClLines() As Integer = Nothing
        Dim j, k, BaseY, LinePos As Integer
        Dim MapIndex As Integer
        Dim y2 As Integer
        Dim y1 As Integer
        Dim CentreX As Integer
        Dim StrCl As String
        Dim fntBold As Font
        Dim fntValues As Font
        Dim fntTitle As Font
        Dim fntLarge As Font
        Dim strLabel As String
        Dim LabelLength As Integer
        Dim ClPerPixel As Double
        Dim strMach As String

        Dim fntCopyright As Font = New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular)
        fntValues = New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        fntBold = New Font(FontFamily.GenericSerif, 10, FontStyle.Bold)
        fntTitle = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        fntLarge = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        ' Every coordinate below is a pixel in this bitmap, with y growing downward.
        bmp = New Bitmap(1200, 800, PixelFormat.Format32bppPArgb)
        g = Graphics.FromImage(bmp)
        g.Clear(Color.White)
        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

        'X (Mach) y (Cz)
        x0 = 200      'Number of pixel for the frame
        ' y0 is overwritten with the top grid line (60) once ClLines is built. Xmax is provisional
        ' and later becomes the last vertical line (700).
        y0 = 50
        Xmin = 100
        Ymax = bmp.Height - 50
        Xmax = bmp.Width - 50

        ' These counts are Objects, so AlphaLineCount / 5 below is a floating division (24.2). 121
        ' vertical positions give 120 steps of 5 px (600 px), and 139 horizontal positions give
        ' 138 steps (690 px).
        Dim AlphaLineCount As Object = 121  'F3Mach
        Dim ClLineCount As Object = 139  'Alpha

        ' ReDim gives indexes 0 to 121 and 0 to 139. The fill loops stop at 120 and 138, so the
        ' last slot of each array keeps the value 0.
        ReDim AlphaLines(AlphaLineCount)       'Recup the Mach values
        ReDim ClLines(ClLineCount)      'Recup the Alpha values

        ' BaseY stays at the bottom edge, 750, which is the baseline where CL equals -1.6.
        BaseY = Ymax

        ' x0 must still be 200 here. GridStep = (320 - 50) / 200 = 1.35, so each step is 5.4. Storing
        ' that in the Integer LinePos rounds each step to 5 pixels: 105, 110, 115 and so on.
        GridStep = (bmp.Height * 0.4 - 50.0) / x0
        ' Index 0 is set directly so that the loop can start one step to the right of Xmin.
        AlphaLines(0) = Xmin

        j = 1
        LinePos = Xmin + 4 * GridStep
        ' Fills indexes 0 to 120, so AlphaLines(j) = 100 + 5j and the last entry is 700.
        Do While j <> AlphaLineCount
            AlphaLines(j) = LinePos
            LinePos = LinePos + 4 * GridStep
            j = j + 1
        Loop

        ' Horizontal positions start at the bottom edge and move up, so ClLines(0) is the CL
        ' baseline.
        LinePos = Ymax
        j = 0
        ' Fills indexes 0 to 138 going up the chart, so ClLines(j) = 750 - 5j and the last
        ' entry is 60.
        Do While j <> ClLineCount
            ClLines(j) = LinePos
            LinePos = LinePos - 4 * GridStep
            j = j + 1
        Loop

        ' After the loop j is 139, so this reads ClLines(138), the topmost line at 60. The frame
        ' top, the titles, the legend and ClPerPixel all depend on it.
        y0 = ClLines(j - 1)

        ' 121 / 5 + 2 is 26.2 and 139 / 5 + 2 is 29.8, which become upper bounds 26 and 30. The
        ' loops below fill 25 and 23 entries.
        ReDim AlphaAry(AlphaLineCount / 5 + 2)
        ReDim ClAry(ClLineCount / 5 + 2)

        ' orig starts at 5, so j = 0 is already a major line. Majors then fall on every fifth
        ' position, which gives AlphaAry(m) = 100 + 25m for m = 0 to 24, one every 5 degrees.
        orig = 5                ' for each 5 lines we will create the name
        MapIndex = 0                  'index for AlphaAry()
        j = 0
        ' Vertical lines run from y0 to Ymax, so this loop has to come after y0 is set from
        ' ClLines.
        Do While j <> AlphaLineCount
            If orig = 5 Then
                AlphaAry(MapIndex) = AlphaLines(j)

                g.DrawLine(BlackPen, AlphaLines(j), y0, AlphaLines(j), Ymax)
                'draw the line
                MapIndex = MapIndex + 1
                orig = 0
            Else
                ' Gray fine lines are drawn only when blnCLFineGrid is True. Major positions are
                ' recorded either way.
                If blnCLFineGrid = True Then
                    g.DrawLine(GrayPen, AlphaLines(j), y0, AlphaLines(j), Ymax)
                    'draw the line
                End If
            End If
            orig = orig + 1
            j = j + 1
        Loop
        ' j is 121 here, so Xmax becomes AlphaLines(120) = 700 in place of 1150. The horizontal
        ' lines and AlphaPerPixel end at the last vertical line.
        Xmax = AlphaLines(j - 1)
        MapIndex = 0
        ' orig starts at 0 here, so the first major is at j = 6 (30 px, 0.2 CL above the
        ' baseline). The baseline itself is left out of ClAry.
        orig = 0
        j = 0
        ' Horizontal lines stretch from Xmin to the updated Xmax, so this loop has to follow the
        ' Xmax assignment.
        Do While j <> ClLineCount
            If orig = 6 Then
                ClAry(MapIndex) = ClLines(j)
                g.DrawLine(BlackPen, Xmin, ClLines(j), Xmax, ClLines(j))
                MapIndex = MapIndex + 1
                orig = 0
            Else
                If blnCLFineGrid = True Then
                    g.DrawLine(GrayPen, Xmin, ClLines(j), Xmax, ClLines(j))
                End If
            End If
            orig = orig + 1
            j = j + 1
        Loop
        'draw the title
        g.DrawLine(BlackPen, Xmin, BaseY, Xmax, BaseY)

        ' Label k sits at AlphaAry(k) and reads -30 + 5k. For example, AlphaAry(6) = 250 is 0
        ' degrees. Negative labels shift 10 px left instead of 5 because their text is wider.
        g.DrawString("-30", fntValues, Brushes.Black, Xmin - 10, Ymax + 5)
        g.DrawString("-25", fntValues, Brushes.Black, AlphaAry(1) - 10, Ymax + 5)
        g.DrawString("-20", fntValues, Brushes.Black, AlphaAry(2) - 10, Ymax + 5)
        g.DrawString("-15", fntValues, Brushes.Black, AlphaAry(3) - 10, Ymax + 5)
        g.DrawString("-10", fntValues, Brushes.Black, AlphaAry(4) - 10, Ymax + 5)
        g.DrawString("-5", fntValues, Brushes.Black, AlphaAry(5) - 10, Ymax + 5)
        g.DrawString("0", fntValues, Brushes.Black, AlphaAry(6) - 5, Ymax + 5)
        g.DrawString("5", fntValues, Brushes.Black, AlphaAry(7) - 5, Ymax + 5)
        g.DrawString("10", fntValues, Brushes.Black, AlphaAry(8) - 5, Ymax + 5)
        g.DrawString("15", fntValues, Brushes.Black, AlphaAry(9) - 5, Ymax + 5)
        g.DrawString("20", fntValues, Brushes.Black, AlphaAry(10) - 5, Ymax + 5)
        g.DrawString("25", fntValues, Brushes.Black, AlphaAry(11) - 5, Ymax + 5)
        g.DrawString("30", fntValues, Brushes.Black, AlphaAry(12) - 5, Ymax + 5)
        g.DrawString("35", fntValues, Brushes.Black, AlphaAry(13) - 5, Ymax + 5)
        g.DrawString("40", fntValues, Brushes.Black, AlphaAry(14) - 5, Ymax + 5)
        g.DrawString("45", fntValues, Brushes.Black, AlphaAry(15) - 5, Ymax + 5)
        g.DrawString("50", fntValues, Brushes.Black, AlphaAry(16) - 5, Ymax + 5)
        g.DrawString("55", fntValues, Brushes.Black, AlphaAry(17) - 5, Ymax + 5)
        g.DrawString("60", fntValues, Brushes.Black, AlphaAry(18) - 5, Ymax + 5)
        g.DrawString("65", fntValues, Brushes.Black, AlphaAry(19) - 5, Ymax + 5)
        g.DrawString("70", fntValues, Brushes.Black, AlphaAry(20) - 5, Ymax + 5)
        g.DrawString("75", fntValues, Brushes.Black, AlphaAry(21) - 5, Ymax + 5)
        g.DrawString("80", fntValues, Brushes.Black, AlphaAry(22) - 5, Ymax + 5)
        g.DrawString("85", fntValues, Brushes.Black, AlphaAry(23) - 5, Ymax + 5)
        g.DrawString("90", fntValues, Brushes.Black, AlphaAry(24) - 5, Ymax + 5)

        ' -1.6 sits on Ymax, which has no slot in ClAry. ClAry(i) = 720 - 30i and carries the
        ' label -1.4 + 0.2i.
        g.DrawString("-1.6", fntValues, Brushes.Black, Xmin - 30, Ymax - 5)
        g.DrawString("-1.4", fntValues, Brushes.Black, Xmin - 30, ClAry(0) - 5)
        g.DrawString("-1.2", fntValues, Brushes.Black, Xmin - 30, ClAry(1) - 5)
        g.DrawString("-1.0", fntValues, Brushes.Black, Xmin - 30, ClAry(2) - 5)
        g.DrawString("-0.8", fntValues, Brushes.Black, Xmin - 30, ClAry(3) - 5)
        g.DrawString("-0.6", fntValues, Brushes.Black, Xmin - 30, ClAry(4) - 5)
        g.DrawString("-0.4", fntValues, Brushes.Black, Xmin - 30, ClAry(5) - 5)
        g.DrawString("-0.2", fntValues, Brushes.Black, Xmin - 30, ClAry(6) - 5)
        ' From 0.0 upward the labels have no minus sign, so they start 5 px further right than the
        ' negative ones.
        g.DrawString("0.0", fntValues, Brushes.Black, Xmin - 25, ClAry(7) - 5)
        g.DrawString("0.2", fntValues, Brushes.Black, Xmin - 25, ClAry(8) - 5)
        g.DrawString("0.4", fntValues, Brushes.Black, Xmin - 25, ClAry(9) - 5)
        g.DrawString("0.6", fntValues, Brushes.Black, Xmin - 25, ClAry(10) - 5)
        g.DrawString("0.8", fntValues, Brushes.Black, Xmin - 25, ClAry(11) - 5)
        g.DrawString("1.0", fntValues, Brushes.Black, Xmin - 25, ClAry(12) - 5)
        g.DrawString("1.2", fntValues, Brushes.Black, Xmin - 25, ClAry(13) - 5)
        g.DrawString("1.4", fntValues, Brushes.Black, Xmin - 25, ClAry(14) - 5)
        g.DrawString("1.6", fntValues, Brushes.Black, Xmin - 25, ClAry(15) - 5)
        g.DrawString("1.8", fntValues, Brushes.Black, Xmin - 25, ClAry(16) - 5)
        g.DrawString("2.0", fntValues, Brushes.Black, Xmin - 25, ClAry(17) - 5)
        g.DrawString("2.2", fntValues, Brushes.Black, Xmin - 25, ClAry(18) - 5)
        g.DrawString("2.4", fntValues, Brushes.Black, Xmin - 25, ClAry(19) - 5)
        g.DrawString("2.6", fntValues, Brushes.Black, Xmin - 25, ClAry(20) - 5)
        g.DrawString("2.8", fntValues, Brushes.Black, Xmin - 25, ClAry(21) - 5)
        g.DrawString("3.0", fntValues, Brushes.Black, Xmin - 25, ClAry(22) - 5)

        ' The CL span of 4.6 (from -1.6 to 3.0) covers 690 pixels, so ClPerPixel is about 0.00667 CL per
        ' pixel, or 150 pixels per unit.
        ClPerPixel = 4.6 / (BaseY - y0)
        ' The AOA span of 120 degrees covers 600 pixels, so AlphaPerPixel is 0.2 degrees per pixel. For
        ' example, AOA 0 and CL 0 plot at x = 100 + 30 / 0.2 = 250 and y = 750 - 1.6 / ClPerPixel = 510.
        ' Those are the "0" and "0.0" grid lines. Values outside -30 to 90 degrees or -1.6 to 3.0
        ' are drawn outside the frame, because nothing clips them.
        AlphaPerPixel = 120 / (Xmax - Xmin)
        ' Row j is matched to FlapMach(j) in the legend. Each inner pass joins the points at
        ' FlapAlpha(k) and FlapAlpha(k + 1), read from grid columns k + 2 and k + 3. So
        ' FlapNrAlpha points give FlapNrAlpha - 1 segments, and the grid needs columns up to
        ' FlapNrAlpha + 1.
        For j = 0 To (FlapNrMach - 1)

            For k = 0 To (FlapNrAlpha - 2)
                StrCl = dgvFlapCl.Rows(j).Cells(k + 2).Value
                CL1 = System.Convert.ToDouble(StrCl)
                StrCl = dgvFlapCl.Rows(j).Cells(k + 3).Value
                CL2 = System.Convert.ToDouble(StrCl)
                Alpha1 = FlapAlpha(k)
                Alpha2 = FlapAlpha(k + 1)

                ' The offsets move the chart minima (-1.6 CL, -30 degrees) to zero, so dividing by
                ' the per-pixel sizes measures the distance from BaseY and Xmin.
                CLCor1 = CL1 + 1.6
                CLCor2 = CL2 + 1.6

                AlphaCor1 = Alpha1 + 30
                AlphaCor2 = Alpha2 + 30


                ' x0 and orig are reused as the start and end x of the segment, and the Integer
                ' assignment rounds to the nearest pixel. For example, AOA 10 and CL 1.0 give x0 =
                ' 100 + 40 / 0.2 = 300 and y1 = 750 - 2.6 / ClPerPixel = 360, which are the "10"
                ' and "1.0" major lines.
                x0 = Xmin + (AlphaCor1 / AlphaPerPixel)
                y1 = BaseY - (CLCor1 / ClPerPixel)

                orig = Xmin + (AlphaCor2 / AlphaPerPixel)
                y2 = BaseY - (CLCor2 / ClPerPixel)

                ' Only rows 0 to 25 have a pen, so a later row matches no Case and draws nothing.
                ' A segment is drawn only when the row's column 1 cell equals 1. The DataGridView
                ' indexer takes the column first, then the row.
                Select Case j  'change the color for each line
                    Case 0
                        If dgvFlapCl(1, 0).Value = 1 Then
                            'Aileron line
                            g.DrawLine(Pen_0, x0, y1, orig, y2)
                        End If
                    Case 1  'First
                        If dgvFlapCl(1, 1).Value = 1 Then
                            g.DrawLine(Pen_1, x0, y1, orig, y2)
                        End If
                    Case 2 '2
                        If dgvFlapCl(1, 2).Value = 1 Then
                            g.DrawLine(Pen_2, x0, y1, orig, y2)
                        End If
                    Case 3  '3
                        If dgvFlapCl(1, 3).Value = 1 Then
                            g.DrawLine(Pen_3, x0, y1, orig, y2)
                        End If
                    Case 4  '4
                        If dgvFlapCl(1, 4).Value = 1 Then
                            g.DrawLine(Pen_4, x0, y1, orig, y2)
                        End If
                    Case 5  '5
                        If dgvFlapCl(1, 5).Value = 1 Then
                            g.DrawLine(Pen_5, x0, y1, orig, y2)
                        End If
                    Case 6  '6
                        If dgvFlapCl(1, 6).Value = 1 Then
                            g.DrawLine(Pen_6, x0, y1, orig, y2)
                        End If
                    Case 7  '7
                        If dgvFlapCl(1, 7).Value = 1 Then
                            g.DrawLine(Pen_7, x0, y1, orig, y2)
                        End If
                    Case 8  '8
                        If dgvFlapCl(1, 8).Value = 1 Then
                            g.DrawLine(Pen_8, x0, y1, orig, y2)
                        End If
                    Case 9  '9
                        If dgvFlapCl(1, 9).Value = 1 Then
                            g.DrawLine(Pen_9, x0, y1, orig, y2)
                        End If
                    Case 10  '10
                        If dgvFlapCl(1, 10).Value = 1 Then
                            g.DrawLine(Pen_10, x0, y1, orig, y2)
                        End If
                    Case 11  '11
                        If dgvFlapCl(1, 11).Value = 1 Then
                            g.DrawLine(Pen_11, x0, y1, orig, y2)
                        End If
                    Case 12  '12
                        If dgvFlapCl(1, 12).Value = 1 Then
                            g.DrawLine(Pen_12, x0, y1, orig, y2)
                        End If
                    Case 13  '13
                        If dgvFlapCl(1, 13).Value = 1 Then
                            g.DrawLine(Pen_13, x0, y1, orig, y2)
                        End If
                    Case 14  '14
                        If dgvFlapCl(1, 14).Value = 1 Then
                            g.DrawLine(Pen_14, x0, y1, orig, y2)
                        End If
                    Case 15  '15
                        If dgvFlapCl(1, 15).Value = 1 Then
                            g.DrawLine(Pen_15, x0, y1, orig, y2)
                        End If
                    Case 16  '16
                        If dgvFlapCl(1, 16).Value = 1 Then
                            g.DrawLine(Pen_16, x0, y1, orig, y2)
                        End If
                    Case 17  '17
                        If dgvFlapCl(1, 17).Value = 1 Then
                            g.DrawLine(Pen_17, x0, y1, orig, y2)
                        End If
                    Case 18  '18
                        If dgvFlapCl(1, 18).Value = 1 Then
                            g.DrawLine(Pen_18, x0, y1, orig, y2)
                        End If
                    Case 19  '19
                        If dgvFlapCl(1, 19).Value = 1 Then
                            g.DrawLine(Pen_19, x0, y1, orig, y2)
                        End If
                    Case 20  '20
                        If dgvFlapCl(1, 20).Value = 1 Then
                            g.DrawLine(Pen_20, x0, y1, orig, y2)
                        End If
                    Case 21  '21
                        If dgvFlapCl(1, 21).Value = 1 Then
                            g.DrawLine(Pen_21, x0, y1, orig, y2)
                        End If
                    Case 22 '22
                        If dgvFlapCl(1, 22).Value = 1 Then
                            g.DrawLine(Pen_22, x0, y1, orig, y2)
                        End If
                    Case 23 '23
                        If dgvFlapCl(1, 23).Value = 1 Then
                            g.DrawLine(Pen_23, x0, y1, orig, y2)
                        End If
                    Case 24
                        If dgvFlapCl(1, 24).Value = 1 Then
                            g.DrawLine(Pen_24, x0, y1, orig, y2)
                        End If
                    Case 25
                        If dgvFlapCl(1, 25).Value = 1 Then
                            g.DrawLine(Pen_25, x0, y1, orig, y2)
                        End If

                End Select

            Next
        Next
        ' CentreX is 400, the middle of the frame.
        CentreX = (Xmax - Xmin) / 2.0 + Xmin

        ' The aircraft name is cut to 20 characters. The same text is the chart title and, when
        ' saving, the start of the file name.
        strLabel = lblAircraft.Text
        If strLabel.Length > 20 Then strLabel = (Mid(strLabel, 1, 20))

        FileN = strLabel
        LabelLength = strLabel.Length
        ' Text width is estimated as the font size (14) per character rather than measured. For
        ' "Flap  CL vs AOA" (15 characters) this gives orig = 400 - 105 = 295.
        orig = CentreX - ((fntTitle.Size * LabelLength) / 2)
        ' The title sits at y 10 and the subtitle at y 30, both above the frame top of 60.
        g.DrawString(FileN, fntTitle, Brushes.Black, orig, y0 - 50)
        strLabel = "Flap  CL vs AOA"
        LabelLength = strLabel.Length
        orig = CentreX - ((fntTitle.Size * LabelLength) / 2)
        g.DrawString(strLabel, fntTitle, Brushes.Black, orig, y0 - 30)
        strLabel = "AOA"
        LabelLength = strLabel.Length
        orig = CentreX - ((fntTitle.Size * LabelLength) / 2)
        g.DrawString(strLabel, fntTitle, Brushes.Black, orig, Ymax + 18)
        ' "CL" is placed at x 40, left of the value labels, at y 730 - 345 = 385, near the
        ' vertical middle of the frame.
        g.DrawString("CL", fntTitle, Brushes.Black, Xmin - 60, Ymax - 20 - (Ymax - y0) / 2)
        g.DrawString("Mach", fntTitle, Brushes.Black, Xmax + 20, y0)

        ' The footer sits at y 780, below the AOA caption, and shows today's date as CStr formats
        ' it in the current culture.
        g.DrawString("Created by Flight Model Manager (" & CStr(Date.Today) & ")", fntCopyright, Brushes.Black, 5, bmp.Height - 20)

        ' The legend lists every FlapMach entry, even rows whose column 1 flag hides their curve.
        ' Entry j puts its text at y 80 + 20j and a sample line at 90 + 20j from x 760 to 800.
        For j = 0 To FlapMach.Length - 1
            strMach = Format(FlapMach(j), "0.00")
            g.DrawString(strMach, fntTitle, Brushes.Black, Xmax + 20, y0 + 20 + j * 20)
            'Draw a sample line
            x0 = Xmax + 60
            orig = Xmax + 100
            y1 = y0 + 30 + j * 20
            y2 = y1
            ' Each sample is drawn twice, 2 px apart, so it reads thicker than the plotted curve.
            ' Entries past 25 get text but no sample.
            Select Case j  'change the color for each line
                Case 0
                    g.DrawLine(Pen_0, x0, y1, orig, y2)
                    g.DrawLine(Pen_0, x0, y1 + 2, orig, y2 + 2)
                Case 1  'First
                    g.DrawLine(Pen_1, x0, y1, orig, y2)
                    g.DrawLine(Pen_1, x0, y1 + 2, orig, y2 + 2)
                Case 2 '2
                    g.DrawLine(Pen_2, x0, y1, orig, y2)
                    g.DrawLine(Pen_2, x0, y1 + 2, orig, y2 + 2)
                Case 3  '3
                    g.DrawLine(Pen_3, x0, y1, orig, y2)
                    g.DrawLine(Pen_3, x0, y1 + 2, orig, y2 + 2)
                Case 4  '4
                    g.DrawLine(Pen_4, x0, y1, orig, y2)
                    g.DrawLine(Pen_4, x0, y1 + 2, orig, y2 + 2)
                Case 5  '5
                    g.DrawLine(Pen_5, x0, y1, orig, y2)
                    g.DrawLine(Pen_5, x0, y1 + 2, orig, y2 + 2)
                Case 6  '6
                    g.DrawLine(Pen_6, x0, y1, orig, y2)
                    g.DrawLine(Pen_6, x0, y1 + 2, orig, y2 + 2)
                Case 7  '7
                    g.DrawLine(Pen_7, x0, y1, orig, y2)
                    g.DrawLine(Pen_7, x0, y1 + 2, orig, y2 + 2)
                Case 8  '8
                    g.DrawLine(Pen_8, x0, y1, orig, y2)
                    g.DrawLine(Pen_8, x0, y1 + 2, orig, y2 + 2)
                Case 9  '9
                    g.DrawLine(Pen_9, x0, y1, orig, y2)
                    g.DrawLine(Pen_9, x0, y1 + 2, orig, y2 + 2)
                Case 10  '10
                    g.DrawLine(Pen_10, x0, y1, orig, y2)
                    g.DrawLine(Pen_10, x0, y1 + 2, orig, y2 + 2)
                Case 11  '11
                    g.DrawLine(Pen_11, x0, y1, orig, y2)
                    g.DrawLine(Pen_11, x0, y1 + 2, orig, y2 + 2)
                Case 12  '12
                    g.DrawLine(Pen_12, x0, y1, orig, y2)
                    g.DrawLine(Pen_12, x0, y1 + 2, orig, y2 + 2)
                Case 13  '13
                    g.DrawLine(Pen_13, x0, y1, orig, y2)
                    g.DrawLine(Pen_13, x0, y1 + 2, orig, y2 + 2)
                Case 14  '14
                    g.DrawLine(Pen_14, x0, y1, orig, y2)
                    g.DrawLine(Pen_14, x0, y1 + 2, orig, y2 + 2)
                Case 15  '15
                    g.DrawLine(Pen_15, x0, y1, orig, y2)
                    g.DrawLine(Pen_15, x0, y1 + 2, orig, y2 + 2)
                Case 16  '16
                    g.DrawLine(Pen_16, x0, y1, orig, y2)
                    g.DrawLine(Pen_16, x0, y1 + 2, orig, y2 + 2)
                Case 17  '17
                    g.DrawLine(Pen_17, x0, y1, orig, y2)
                    g.DrawLine(Pen_17, x0, y1 + 2, orig, y2 + 2)
                Case 18  '18
                    g.DrawLine(Pen_18, x0, y1, orig, y2)
                    g.DrawLine(Pen_18, x0, y1 + 2, orig, y2 + 2)
                Case 19  '19
                    g.DrawLine(Pen_19, x0, y1, orig, y2)
                    g.DrawLine(Pen_19, x0, y1 + 2, orig, y2 + 2)
                Case 20  '20
                    g.DrawLine(Pen_20, x0, y1, orig, y2)
                    g.DrawLine(Pen_20, x0, y1 + 2, orig, y2 + 2)
                Case 21  '21
                    g.DrawLine(Pen_21, x0, y1, orig, y2)
                    g.DrawLine(Pen_21, x0, y1 + 2, orig, y2 + 2)
                Case 22 '22
                    g.DrawLine(Pen_22, x0, y1, orig, y2)
                    g.DrawLine(Pen_22, x0, y1 + 2, orig, y2 + 2)
                Case 23 '23
                    g.DrawLine(Pen_23, x0, y1, orig, y2)
                    g.DrawLine(Pen_23, x0, y1 + 2, orig, y2 + 2)
                Case 24
                    g.DrawLine(Pen_24, x0, y1, orig, y2)
                    g.DrawLine(Pen_24, x0, y1 + 2, orig, y2 + 2)
                Case 25
                    g.DrawLine(Pen_25, x0, y1, orig, y2)
                    g.DrawLine(Pen_25, x0, y1 + 2, orig, y2 + 2)
            End Select

        Next
        ' Only the Graphics and the fonts are released here. bmp is handed to SetChartImage and is
        ' read again by the JPEG save below, so that call must leave it usable.
        g.Dispose()
        fntCopyright.Dispose()
        fntValues.Dispose()
        fntBold.Dispose()
        fntTitle.Dispose()
        fntLarge.Dispose()
        SetChartImage(picFlapCl, bmp, objGraphFlapCL)
        If SavePic = True Then
            ' The shortened aircraft name becomes part of the path, with "_" for characters that
            ' are not allowed in file names.
            FileN = (ProgramFile(FileN, "_Flap_CLvsAOA" & ".jpg"))
            ' The file is written after the display update, so it holds the same pixels as the
            ' picture box.
            bmp.Save(FileN, Imaging.ImageFormat.Jpeg)
        End If
    End Sub

#End Region

End Class
