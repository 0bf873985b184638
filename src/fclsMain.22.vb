Imports FlightModelManager.Module1
Imports F4Utils.Classes
Imports System.Math
Imports System.Drawing.Drawing2D

Partial Public Class fclsMain
    Inherits Form

#Region "Graphs"
    ''' <summary>
    ''' Draws CD against AOA for each Mach row of the AdvWing tables into a new bitmap and shows it
    ''' in picAdvCd. When SavePic is True, it also writes the bitmap as a JPEG.
    ''' </summary>
    Private Sub DrawAdvCd(ByVal SavePic As Boolean)

        Dim AcName As String

        Dim AlphaOld As Double
        Dim AlphaAct As Double
        Dim CDOld As Double
        Dim CDAct As Double
        Dim BitMapOutage As Bitmap
        Dim XLine As Integer
        Dim textSize As Integer
        Dim LineDist As Object

        Dim G As Graphics
        Dim AdvLineMax As Integer
        Dim CDNore As Single
        Dim ArrayY() As Integer
        Dim gridcounter As Integer
        Dim CrCntr As Integer
        Dim counter As Integer
        Dim Alpha31 As Object
        Dim Mach45 As Object
        Dim GridXMin As Integer
        Dim GridYMin As Integer
        Dim GridXMax As Integer
        Dim TextLayout As Integer
        Dim CDValue As Single
        Dim tmpFont As Font
        Dim tmpFont2 As Font
        Dim tmpFont3 As Font
        Dim tmpString As String
        Dim tmpFont1 As Font
        Dim fntLegenda As Font
        Dim AdvLineMin As Integer
        Dim ArrayX() As Integer
        Dim XMax As Integer
        Dim StartY As Integer
        Dim StartX As Integer
        Dim CDMaxPixalDel As Double
        Dim YMin As Integer
        Dim YMax As Integer
        Dim EndY As Integer
        Dim EndX As Integer
        Dim AlphaMaxPixalDel As Double
        Dim AlphaLegenda As String
        Dim Percorso As String

        Dim CDPxlAxis() As Double
        Dim AlphaPxlAxis() As Double

        Dim AlphaDelYstart As Double
        Dim AlphaDelYEnd As Double

        Dim CDDelXstart As Double
        Dim CDDelXend As Double

        fntLegenda = New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular)
        tmpFont1 = New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        tmpFont = New Font(FontFamily.GenericSerif, 10, FontStyle.Bold)
        tmpFont2 = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        tmpFont3 = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)

        ' Every margin and scale below is worked out from this fixed 1200 x 800 size.
        BitMapOutage = New Bitmap(1200, 800, Imaging.PixelFormat.Format32bppPArgb)
        G = Graphics.FromImage(BitMapOutage)
        G.Clear(Color.White)

        G.InterpolationMode = InterpolationMode.HighQualityBicubic

        ' The maximum is seeded with the first cell, so the table needs at least one entry.
        CDNore = AdvWingCd(0, 0)

        For i = 0 To AdvWingAlpha.Length - 1
            For j = 0 To AdvWingMach.Length - 1
                ' AdvWingCd is indexed (Mach, alpha), the same order the plotting loop uses.
                CDValue = AdvWingCd(j, i)
                If CDValue > CDNore Then
                    CDNore = CDValue
                End If
            Next j
        Next i

        AdvLineMax = 180
        ' The value 50 is overwritten by the y of the top row once the rows are built.
        AdvLineMin = 50
        GridXMin = 80
        GridYMin = BitMapOutage.Height - 50
        ' This right edge is replaced by ArrayX(120) = 920 once the vertical lines are drawn, so
        ' the grid does not use the 50 px margin.
        GridXMax = BitMapOutage.Width - 50
        Alpha31 = 30 + 91
        ' These limits set the number of horizontal rows. The same limits also pick the tick
        ' labels and the CD-to-pixel scale below, so all three sets of branches must change
        ' together.
        If CDNore <= 1 Then
            Mach45 = 45 + 1
        ElseIf CDNore > 1 And CDNore <= 2 Then
            Mach45 = 45 + 51
        Else
            Mach45 = 45 + 96
        End If

        ReDim ArrayX(Alpha31)
        ReDim ArrayY(Mach45)

        '##########################################################
        '###################  X-Axis Up to down ###################
        '##########################################################

        YMin = GridYMin
        ' With the 800 px bitmap this is 320 / 180, about 1.78, and four of these make one grid
        ' step.
        LineDist = (BitMapOutage.Height * 0.4) / AdvLineMax

        ArrayX(0) = GridXMin
        counter = 1
        ' XMax is an Integer, so each 4 * LineDist step (about 7.11 px) is rounded on assignment.
        ' 80 + 7.11 becomes 87, and 87 + 7.11 becomes 94, so every column ends up exactly 7 px
        ' wide and ArrayX(k) = 80 + 7 * k.
        XMax = GridXMin + (4 * LineDist)
        Do While counter <> Alpha31
            ArrayX(counter) = XMax
            XMax = XMax + (4 * LineDist)
            counter = counter + 1
        Loop


        '##########################################################
        '###################  Y-Axis Left -Right###################
        '##########################################################

        YMax = GridYMin
        counter = 0
        Do While counter <> Mach45
            ArrayY(counter) = YMax
            YMax = YMax - (4 * LineDist)
            counter = counter + 1
        Loop
        '################ Line AdvLineMin Pixel #####################
        AdvLineMin = ArrayY(counter - 1)

        ' 121 columns give 25 major lines, and 46, 96 or 141 rows give 9, 19 or 28. The sizes here
        ' leave room for these counts.
        ReDim AlphaPxlAxis(((Alpha31 / 5) + 2))
        ReDim CDPxlAxis(((Mach45 / 5) + 2))

        '############# Draw background X Axis All ###################
        gridcounter = 5
        CrCntr = 0
        counter = 0
        Do While counter <> Alpha31
            ' gridcounter starts at 5, so column 0 is a major line. Majors then fall every 5
            ' columns (5 degrees), giving AlphaPxlAxis(0) to (24), one entry for each label from
            ' -30 to 90.
            If gridcounter = 5 Then
                AlphaPxlAxis(CrCntr) = ArrayX(counter)
                G.DrawLine(BlackPen, ArrayX(counter), AdvLineMin, ArrayX(counter), GridYMin)
                CrCntr = CrCntr + 1
                gridcounter = 0
            ElseIf blnCLFineGrid = True Then
                G.DrawLine(GrayPens, ArrayX(counter), AdvLineMin, ArrayX(counter), GridYMin)
            End If
            gridcounter = gridcounter + 1
            counter = counter + 1
        Loop

        '####### Draw and coordinates X Alpha AxisY ###########
        GridXMax = ArrayX(counter - 1)

        CrCntr = 0
        gridcounter = 0
        counter = 0
        Do While counter <> Mach45
            ' Here gridcounter starts at 0, so row 0 (the CD zero line) is not stored and
            ' CDPxlAxis(0) is row 5. The CD labels rely on this offset.
            If gridcounter = 5 Then
                CDPxlAxis(CrCntr) = ArrayY(counter)
                G.DrawLine(BlackPen, GridXMin, ArrayY(counter), GridXMax, ArrayY(counter))
                CrCntr = CrCntr + 1
                gridcounter = 0
            ElseIf blnCLFineGrid = True Then
                G.DrawLine(GrayPens, GridXMin, ArrayY(counter), GridXMax, ArrayY(counter))
            End If
            gridcounter = gridcounter + 1
            counter = counter + 1
        Loop

        '######### Draw and coordinates Y Alpha AxisX ###########
        G.DrawLine(BlackPen, GridXMin, YMin, GridXMax, YMin)

        '########   Draw Linear Scale X Axis Alpha ########
        G.DrawString("-30", tmpFont1, Brushes.Black, GridXMin - 10, GridYMin + 5)
        G.DrawString("-25", tmpFont1, Brushes.Black, AlphaPxlAxis(1) - 10, GridYMin + 5)
        G.DrawString("-20", tmpFont1, Brushes.Black, AlphaPxlAxis(2) - 10, GridYMin + 5)
        G.DrawString("-15", tmpFont1, Brushes.Black, AlphaPxlAxis(3) - 10, GridYMin + 5)
        G.DrawString("-10", tmpFont1, Brushes.Black, AlphaPxlAxis(4) - 10, GridYMin + 5)
        G.DrawString("-5", tmpFont1, Brushes.Black, AlphaPxlAxis(5) - 10, GridYMin + 5)
        G.DrawString("0", tmpFont1, Brushes.Black, AlphaPxlAxis(6) - 10, GridYMin + 5)
        G.DrawString("5", tmpFont1, Brushes.Black, AlphaPxlAxis(7) - 10, GridYMin + 5)
        G.DrawString("10", tmpFont1, Brushes.Black, AlphaPxlAxis(8) - 10, GridYMin + 5)
        G.DrawString("15", tmpFont1, Brushes.Black, AlphaPxlAxis(9) - 10, GridYMin + 5)
        G.DrawString("20", tmpFont1, Brushes.Black, AlphaPxlAxis(10) - 10, GridYMin + 5)
        G.DrawString("25", tmpFont1, Brushes.Black, AlphaPxlAxis(11) - 10, GridYMin + 5)
        G.DrawString("30", tmpFont1, Brushes.Black, AlphaPxlAxis(12) - 10, GridYMin + 5)
        G.DrawString("35", tmpFont1, Brushes.Black, AlphaPxlAxis(13) - 10, GridYMin + 5)
        G.DrawString("40", tmpFont1, Brushes.Black, AlphaPxlAxis(14) - 10, GridYMin + 5)
        G.DrawString("45", tmpFont1, Brushes.Black, AlphaPxlAxis(15) - 10, GridYMin + 5)
        G.DrawString("50", tmpFont1, Brushes.Black, AlphaPxlAxis(16) - 10, GridYMin + 5)
        G.DrawString("55", tmpFont1, Brushes.Black, AlphaPxlAxis(17) - 10, GridYMin + 5)
        G.DrawString("60", tmpFont1, Brushes.Black, AlphaPxlAxis(18) - 10, GridYMin + 5)
        G.DrawString("65", tmpFont1, Brushes.Black, AlphaPxlAxis(19) - 10, GridYMin + 5)
        G.DrawString("70", tmpFont1, Brushes.Black, AlphaPxlAxis(20) - 10, GridYMin + 5)
        G.DrawString("75", tmpFont1, Brushes.Black, AlphaPxlAxis(21) - 10, GridYMin + 5)
        G.DrawString("80", tmpFont1, Brushes.Black, AlphaPxlAxis(22) - 10, GridYMin + 5)
        G.DrawString("85", tmpFont1, Brushes.Black, AlphaPxlAxis(23) - 10, GridYMin + 5)
        G.DrawString("90", tmpFont1, Brushes.Black, AlphaPxlAxis(24) - 10, GridYMin + 5)

        '##########################################################
        '##############  CD ticks, steps according ################
        '##############  to plotted CD ticks ######################
        '##########################################################

        If CDNore <= 1 Then
            ' Each branch writes one label per stored major row. CDPxlAxis(8), (18) and (27) are
            ' the last entries filled for 46, 96 and 141 rows.
            G.DrawString("0.0", tmpFont1, Brushes.Black, GridXMin - 25, GridYMin - 5)
            G.DrawString("0.1", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(0) - 5)
            G.DrawString("0.2", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(1) - 5)
            G.DrawString("0.3", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(2) - 5)
            G.DrawString("0.4", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(3) - 5)
            G.DrawString("0.5", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(4) - 5)
            G.DrawString("0.6", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(5) - 5)
            G.DrawString("0.7", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(6) - 5)
            G.DrawString("0.8", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(7) - 5)
            G.DrawString("1.0", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(8) - 5)

        ElseIf CDNore > 1 And CDNore <= 2 Then
            G.DrawString("0.0", tmpFont1, Brushes.Black, GridXMin - 25, GridYMin - 5)
            G.DrawString("0.1", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(0) - 5)
            G.DrawString("0.2", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(1) - 5)
            G.DrawString("0.3", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(2) - 5)
            G.DrawString("0.4", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(3) - 5)
            G.DrawString("0.5", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(4) - 5)
            G.DrawString("0.6", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(5) - 5)
            G.DrawString("0.7", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(6) - 5)
            G.DrawString("0.8", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(7) - 5)
            G.DrawString("1.0", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(8) - 5)
            G.DrawString("1.1", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(9) - 5)
            G.DrawString("1.2", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(10) - 5)
            G.DrawString("1.3", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(11) - 5)
            G.DrawString("1.4", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(12) - 5)
            G.DrawString("1.5", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(13) - 5)
            G.DrawString("1.6", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(14) - 5)
            G.DrawString("1.7", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(15) - 5)
            G.DrawString("1.8", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(16) - 5)
            G.DrawString("1.9", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(17) - 5)
            G.DrawString("2.0", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(18) - 5)

        Else
            G.DrawString("0.0", tmpFont1, Brushes.Black, GridXMin - 25, GridYMin - 5)
            G.DrawString("0.1", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(0) - 5)
            G.DrawString("0.2", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(1) - 5)
            G.DrawString("0.3", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(2) - 5)
            G.DrawString("0.4", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(3) - 5)
            G.DrawString("0.5", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(4) - 5)
            G.DrawString("0.6", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(5) - 5)
            G.DrawString("0.7", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(6) - 5)
            G.DrawString("0.8", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(7) - 5)
            G.DrawString("1.0", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(8) - 5)
            G.DrawString("1.1", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(9) - 5)
            G.DrawString("1.2", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(10) - 5)
            G.DrawString("1.3", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(11) - 5)
            G.DrawString("1.4", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(12) - 5)
            G.DrawString("1.5", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(13) - 5)
            G.DrawString("1.6", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(14) - 5)
            G.DrawString("1.7", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(15) - 5)
            G.DrawString("1.8", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(16) - 5)
            G.DrawString("1.9", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(17) - 5)
            G.DrawString("2.0", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(18) - 5)
            G.DrawString("2.1", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(19) - 5)
            G.DrawString("2.2", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(20) - 5)
            G.DrawString("2.3", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(21) - 5)
            G.DrawString("2.4", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(22) - 5)
            G.DrawString("2.5", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(23) - 5)
            G.DrawString("2.6", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(24) - 5)
            G.DrawString("2.7", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(25) - 5)
            G.DrawString("2.8", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(26) - 5)
            G.DrawString("2.9", tmpFont1, Brushes.Black, GridXMin - 25, CDPxlAxis(27) - 5)
        End If

        '########################################################################
        '##################   CD To Y Pixel Mapping    ##########################
        '########################################################################

        If CDNore <= 1 Then
            ' The top row, AdvLineMin, stands for the largest CD on the scale. With 46 rows it is
            ' 750 - 45 * 7 = 435, so CD 0.5 maps to 750 - 0.5 * 315 = 592.5, stored as 592 in the
            ' Integer.
            CDMaxPixalDel = 1 / (YMin - AdvLineMin)
        ElseIf CDNore > 1 And CDNore <= 2 Then
            CDMaxPixalDel = 2 / (YMin - AdvLineMin)
        Else
            CDMaxPixalDel = 2.9 / (YMin - AdvLineMin)
        End If

        ' The alpha scale covers 120 degrees over 120 columns of 7 px. That gives 120 / (920 -
        ' 80), or 1/7 degree per pixel, so AOA 0 maps to 80 + 30 * 7 = 290, the same x as the "0"
        ' label at AlphaPxlAxis(6).
        AlphaMaxPixalDel = 120 / (GridXMax - GridXMin)

        For MachVal = 0 To AdvWingNrMach - 1

            ' This stops one short of the last alpha because each pass draws the segment from
            ' point AlphaVal to AlphaVal + 1. With fewer than two alpha points nothing is drawn.
            For AlphaVal = 0 To AdvWingNrAlpha - 2
                '################   CD Mapping Pixel     ####################
                CDOld = AdvWingCd(MachVal, AlphaVal)
                CDAct = AdvWingCd(MachVal, AlphaVal + 1)
                '######################### In Degrees  ##########################

                AlphaOld = AdvWingAlpha(AlphaVal)
                AlphaAct = AdvWingAlpha(AlphaVal + 1)

                'Here the starting point is calculated for every line. The Starting 
                'point is the previoulys ending point
                CDDelXstart = CDOld
                CDDelXend = CDAct
                ' Adding 30 moves the -30 degree left edge of the scale to zero pixels from
                ' GridXMin, so angles below -30 land left of the grid.
                AlphaDelYstart = AlphaOld + 30
                AlphaDelYEnd = AlphaAct + 30

                '### Convert Degree to Pixel: GridXMin is known and (AlphaDelYstart / AlphaMaxPixalDel) add the same
                '### amount of pixel to GridXMin Pixal value
                StartY = GridXMin + (AlphaDelYstart / AlphaMaxPixalDel)
                ' The first point passed to DrawLine is (StartY, EndY) and the second is (StartX,
                ' EndX). Screen y grows downward, so a larger CD gives a smaller y.
                EndY = YMin - (CDDelXstart / CDMaxPixalDel)

                StartX = GridXMin + (AlphaDelYEnd / AlphaMaxPixalDel)
                EndX = YMin - (CDDelXend / CDMaxPixalDel)

                ' Only Mach indices 0 to 25 have a pen. A curve is drawn only when column 1 of its
                ' row in dgvAdvWingCd equals 1, so a Mach row past 25 is never plotted.
                Select Case MachVal
                    Case 0
                        If dgvAdvWingCd.Item(1, 0).Value = 1 Then G.DrawLine(Pen_0, StartY, EndY, StartX, EndX)
                    Case 1
                        If dgvAdvWingCd.Item(1, 1).Value = 1 Then G.DrawLine(Pen_1, StartY, EndY, StartX, EndX)
                    Case 2
                        If dgvAdvWingCd.Item(1, 2).Value = 1 Then G.DrawLine(Pen_2, StartY, EndY, StartX, EndX)
                    Case 3
                        If dgvAdvWingCd.Item(1, 3).Value = 1 Then G.DrawLine(Pen_3, StartY, EndY, StartX, EndX)
                    Case 4
                        If dgvAdvWingCd.Item(1, 4).Value = 1 Then G.DrawLine(Pen_4, StartY, EndY, StartX, EndX)
                    Case 5
                        If dgvAdvWingCd.Item(1, 5).Value = 1 Then G.DrawLine(Pen_5, StartY, EndY, StartX, EndX)
                    Case 6
                        If dgvAdvWingCd.Item(1, 6).Value = 1 Then G.DrawLine(Pen_6, StartY, EndY, StartX, EndX)
                    Case 7
                        If dgvAdvWingCd.Item(1, 7).Value = 1 Then G.DrawLine(Pen_7, StartY, EndY, StartX, EndX)
                    Case 8
                        If dgvAdvWingCd.Item(1, 8).Value = 1 Then G.DrawLine(Pen_8, StartY, EndY, StartX, EndX)
                    Case 9
                        If dgvAdvWingCd.Item(1, 9).Value = 1 Then G.DrawLine(Pen_9, StartY, EndY, StartX, EndX)
                    Case 10
                        If dgvAdvWingCd.Item(1, 10).Value = 1 Then G.DrawLine(Pen_10, StartY, EndY, StartX, EndX)
                    Case 11
                        If dgvAdvWingCd.Item(1, 11).Value = 1 Then G.DrawLine(Pen_11, StartY, EndY, StartX, EndX)
                    Case 12
                        If dgvAdvWingCd.Item(1, 12).Value = 1 Then G.DrawLine(Pen_12, StartY, EndY, StartX, EndX)
                    Case 13
                        If dgvAdvWingCd.Item(1, 13).Value = 1 Then G.DrawLine(Pen_13, StartY, EndY, StartX, EndX)
                    Case 14
                        If dgvAdvWingCd.Item(1, 14).Value = 1 Then G.DrawLine(Pen_14, StartY, EndY, StartX, EndX)
                    Case 15
                        If dgvAdvWingCd.Item(1, 15).Value = 1 Then G.DrawLine(Pen_15, StartY, EndY, StartX, EndX)
                    Case 16
                        If dgvAdvWingCd.Item(1, 16).Value = 1 Then G.DrawLine(Pen_16, StartY, EndY, StartX, EndX)
                    Case 17
                        If dgvAdvWingCd.Item(1, 17).Value = 1 Then G.DrawLine(Pen_17, StartY, EndY, StartX, EndX)
                    Case 18
                        If dgvAdvWingCd.Item(1, 18).Value = 1 Then G.DrawLine(Pen_18, StartY, EndY, StartX, EndX)
                    Case 19
                        If dgvAdvWingCd.Item(1, 19).Value = 1 Then G.DrawLine(Pen_19, StartY, EndY, StartX, EndX)
                    Case 20
                        If dgvAdvWingCd.Item(1, 20).Value = 1 Then G.DrawLine(Pen_20, StartY, EndY, StartX, EndX)
                    Case 21
                        If dgvAdvWingCd.Item(1, 21).Value = 1 Then G.DrawLine(Pen_21, StartY, EndY, StartX, EndX)
                    Case 22
                        If dgvAdvWingCd.Item(1, 22).Value = 1 Then G.DrawLine(Pen_22, StartY, EndY, StartX, EndX)
                    Case 23
                        If dgvAdvWingCd.Item(1, 23).Value = 1 Then G.DrawLine(Pen_23, StartY, EndY, StartX, EndX)
                    Case 24
                        If dgvAdvWingCd.Item(1, 24).Value = 1 Then G.DrawLine(Pen_24, StartY, EndY, StartX, EndX)
                    Case 25
                        If dgvAdvWingCd.Item(1, 25).Value = 1 Then G.DrawLine(Pen_25, StartY, EndY, StartX, EndX)
                End Select
            Next AlphaVal
        Next MachVal


        ' This is the middle of the grid: (920 - 80) / 2 + 80 = 500.
        XLine = ((GridXMax - GridXMin) / 2) + GridXMin

        tmpString = lblAircraft.Text
        ' Names are cut to 20 characters, and the cut name is also used in the saved file name.
        If tmpString.Length > 20 Then
            tmpString = Mid(tmpString, 1, 20)
        End If

        AcName = tmpString
        textSize = tmpString.Length
        ' The text width is estimated as font size times character count, so the centering is
        ' approximate. For "AFM CD vs AOA" this gives 500 - 14 * 13 / 2 = 409.
        TextLayout = (XLine - tmpFont2.Size * textSize / 2)
        G.DrawString(AcName, tmpFont2, Brushes.Black, TextLayout, AdvLineMin - 50)

        tmpString = "AFM CD vs AOA"
        textSize = tmpString.Length
        TextLayout = (XLine - tmpFont2.Size * textSize / 2)
        G.DrawString(tmpString, tmpFont2, Brushes.Black, TextLayout, AdvLineMin - 30)

        tmpString = "AOA"
        textSize = tmpString.Length
        TextLayout = (XLine - tmpFont2.Size * textSize / 2)
        G.DrawString(tmpString, tmpFont2, Brushes.Black, TextLayout, GridYMin + 18)

        G.DrawString("CD", tmpFont2, Brushes.Black, GridXMin - 60, GridYMin - 20 - (GridYMin - AdvLineMin) / 2)

        G.DrawString("Mach", tmpFont2, Brushes.Black, GridXMax + 20, AdvLineMin)
        G.DrawString("Created by Flight Model Manager (" & Date.Today & ")", fntLegenda, Brushes.Black, 5, BitMapOutage.Height - 20)

        '########################################################################
        '##################      Draw Legend            #########################
        '########################################################################

        For msgCount = 0 To AdvWingMach.Length - 1
            ' Mach values are shown with one decimal place.
            AlphaLegenda = Format(AdvWingMach(msgCount), "0.0")

            ' Legend rows are 20 px apart, starting at AdvLineMin + 20. The text is written for
            ' every Mach value, but a pen swatch exists only for indices 0 to 25.
            G.DrawString(AlphaLegenda, tmpFont2, Brushes.Black, GridXMax + 20, AdvLineMin + 20 + msgCount * 20)

            StartY = GridXMax + 60
            StartX = GridXMax + 100
            ' Each swatch is two parallel 40 px lines, 2 px apart, running from GridXMax + 60 to
            ' GridXMax + 100, 10 px below the top of its label.
            EndY = AdvLineMin + 30 + msgCount * 20
            EndX = EndY
            Select Case msgCount
                Case Is = 0
                    G.DrawLine(Pen_0, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_0, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 1
                    G.DrawLine(Pen_1, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_1, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 2
                    G.DrawLine(Pen_2, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_2, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 3
                    G.DrawLine(Pen_3, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_3, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 4
                    G.DrawLine(Pen_4, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_4, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 5
                    G.DrawLine(Pen_5, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_5, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 6
                    G.DrawLine(Pen_6, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_6, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 7
                    G.DrawLine(Pen_7, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_7, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 8
                    G.DrawLine(Pen_8, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_8, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 9
                    G.DrawLine(Pen_9, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_9, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 10
                    G.DrawLine(Pen_10, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_10, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 11
                    G.DrawLine(Pen_11, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_11, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 12
                    G.DrawLine(Pen_12, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_12, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 13
                    G.DrawLine(Pen_13, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_13, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 14
                    G.DrawLine(Pen_14, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_14, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 15
                    G.DrawLine(Pen_15, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_15, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 16
                    G.DrawLine(Pen_16, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_16, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 17
                    G.DrawLine(Pen_17, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_17, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 18
                    G.DrawLine(Pen_18, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_18, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 19
                    G.DrawLine(Pen_19, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_19, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 20
                    G.DrawLine(Pen_20, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_20, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 21
                    G.DrawLine(Pen_21, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_21, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 22
                    G.DrawLine(Pen_22, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_22, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 23
                    G.DrawLine(Pen_23, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_23, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 24
                    G.DrawLine(Pen_24, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_24, StartY, EndY + 2, StartX, EndX + 2)
                Case Is = 25
                    G.DrawLine(Pen_25, StartY, EndY, StartX, EndX)
                    G.DrawLine(Pen_25, StartY, EndY + 2, StartX, EndX + 2)
            End Select
            '--- End Object Selection

        Next msgCount

        G.Dispose()
        fntLegenda.Dispose()
        tmpFont1.Dispose()
        tmpFont.Dispose()
        tmpFont2.Dispose()
        tmpFont3.Dispose()

        ' The picture box keeps this bitmap as its background, and the same bitmap is the one
        ' saved below.
        Dim OldImage As Image = picAdvCd.BackgroundImage
        picAdvCd.BackgroundImage = BitMapOutage
        If OldImage IsNot Nothing AndAlso OldImage IsNot objGraphCd.BackgroundImage Then OldImage.Dispose()

        If SavePic = True Then
            ' The file goes into ProgramPath with the truncated aircraft name and a fixed suffix.
            Percorso = ProgramPath & "\" & String.Join("_", AcName.Split(IO.Path.GetInvalidFileNameChars())) & "_AFM_CDvsAOA.jpg"
            BitMapOutage.Save(Percorso, Imaging.ImageFormat.Jpeg)
        End If

    End Sub

#End Region

End Class
