' Draws the advanced wing CD table as a chart of CD against AOA, with one polyline per Mach row,
' on a 1200 by 800 bitmap, gives the bitmap to the form's chart picture box, and can also write it
' out as a JPEG. The largest value in AdvWingCd selects one of three vertical scales (up to 1, up
' to 2, up to 2.9). That choice fixes the row count, the row spacing, the CD tick labels and the
' CD-to-pixel factor, and all four must stay in step. Grid pixel positions are built first in
' ArrayX and ArrayY, and the major lines are copied into AlphaPxlAxis and CDPxlAxis for labelling.
' The data lines and the legend are drawn last so they sit on top. Column 1 of dgvAdvWingCd
' decides which Mach curves appear, while the legend lists every entry of AdvWingMach.
Imports FlightModelManager.Module1
Imports F4Utils.Classes
Imports System.Math
Imports System.Drawing.Drawing2D

Partial Public Class fclsMain
    Inherits Form

#Region "Graphs"
    ''' <summary>
    ''' Rebuilds the whole chart from scratch on every call and keeps nothing between calls. With
    ''' SavePic True the finished bitmap is also written to disk, under a name built from the first
    ''' 20 characters of lblAircraft.Text.
    ''' </summary>
    Private Sub DrawAdvCd(ByVal SavePic As Boolean)

        Dim AcName As String

        Dim AlphaOld As Double
        Dim AlphaAct As Double
        Dim CDOld As Double
        Dim CDAct As Double
        Dim CdBitmap As Bitmap
        Dim CentreX As Integer
        Dim TextLength As Integer
        ' Holds a Double inside an Object, so the arithmetic that uses it is late bound. Each
        ' result assigned to an Integer such as XPos or YPos is rounded at that point.
        Dim LineDist As Object

        Dim G As Graphics
        Dim StepDivisor As Integer
        Dim CDMax As Single
        Dim ArrayY() As Integer
        Dim gridcounter As Integer
        Dim MajorIndex As Integer
        Dim counter As Integer
        Dim ColumnCount As Object
        Dim RowCount As Object
        Dim GridXMin As Integer
        Dim GridYMin As Integer
        Dim GridXMax As Integer
        Dim TextX As Integer
        Dim CDValue As Single
        Dim fntBold As Font
        Dim fntTitle As Font
        Dim fntLarge As Font
        Dim LabelText As String
        Dim fntValues As Font
        Dim fntCopyright As Font
        Dim GridYMax As Integer
        Dim ArrayX() As Integer
        Dim XPos As Integer
        Dim X1 As Integer
        Dim X2 As Integer
        ' CD units per vertical pixel. It is set from the chosen scale so that the top grid row
        ' equals the scale maximum.
        Dim CDPerPixel As Double
        Dim YPos As Integer
        Dim Y1 As Integer
        Dim Y2 As Integer
        ' Degrees per horizontal pixel. The 120 degree span from -30 to 90 over 840 px gives 1/7.
        Dim AlphaPerPixel As Double
        Dim MachLegend As String
        Dim PicPath As String

        Dim CDPxlAxis() As Double
        Dim AlphaPxlAxis() As Double

        Dim AlphaShift1 As Double
        Dim AlphaShift2 As Double

        fntCopyright = New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular)
        fntValues = New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        fntBold = New Font(FontFamily.GenericSerif, 10, FontStyle.Bold)
        fntTitle = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        fntLarge = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)

        ' The bitmap is cleared to white right after this, so areas that are never painted come
        ' out white rather than transparent.
        CdBitmap = New Bitmap(1200, 800, Imaging.PixelFormat.Format32bppPArgb)
        G = Graphics.FromImage(CdBitmap)
        G.Clear(Color.White)

        G.InterpolationMode = InterpolationMode.HighQualityBicubic

        ' Seeding from the first cell keeps CDMax a real table value even when every entry is zero
        ' or negative. The scan bounds come from the lengths of AdvWingAlpha and AdvWingMach, and
        ' Mach is the first index of AdvWingCd.
        CDMax = AdvWingCd(0, 0)

        For i = 0 To AdvWingAlpha.Length - 1
            For j = 0 To AdvWingMach.Length - 1
                CDValue = AdvWingCd(j, i)
                If CDValue > CDMax Then
                    CDMax = CDValue
                End If
            Next j
        Next i

        ' The bottom-left corner of the grid is (80, 750). GridYMax and GridXMax are only starting
        ' values here; they are replaced later by the last row and column actually laid out.
        StepDivisor = 180
        GridYMax = 50
        GridXMin = 80
        GridYMin = CdBitmap.Height - 50
        GridXMax = CdBitmap.Width - 50
        ' 121 columns at 7 px apart span 840 px, from 80 to 920. With 5 columns per major line,
        ' that covers -30 to 90 degrees in 5 degree steps.
        ColumnCount = 30 + 91
        ' A maximum of exactly 1 takes the smallest scale and exactly 2 the middle one. Each row
        ' count is a multiple of 5 plus one, so the last row falls on a major line.
        If CDMax <= 1 Then
            RowCount = 51
        ElseIf CDMax > 1 And CDMax <= 2 Then
            RowCount = 101
        Else
            RowCount = 146
        End If

        ' ReDim takes upper bounds, so ArrayX has 122 slots, but only indices 0 to 120 are filled.
        ' ArrayY likewise has one slot beyond the rows it fills.
        ReDim ArrayX(ColumnCount)
        ReDim ArrayY(RowCount)

        '##########################################################
        '###################  X-Axis Up to down ###################
        '##########################################################

        LineDist = (CdBitmap.Height * 0.4) / StepDivisor

        ' Column 0 sits exactly on the left edge. The loop below fills columns 1 to ColumnCount -
        ' 1.
        ArrayX(0) = GridXMin
        counter = 1
        ' XPos is an Integer, so each 4 * LineDist step (about 7.11 px) is rounded on assignment.
        ' 80 + 7.11 becomes 87, and 87 + 7.11 becomes 94, so every column ends up exactly 7 px
        ' wide and ArrayX(k) = 80 + 7 * k.
        XPos = GridXMin + (4 * LineDist)
        Do While counter <> ColumnCount
            ArrayX(counter) = XPos
            XPos = XPos + (4 * LineDist)
            counter = counter + 1
        Loop


        '##########################################################
        '###################  Y-Axis Left -Right###################
        '##########################################################

        ' Above a CD of 2, 145 rows of 7 px would run past the top of the bitmap. A step of
        ' 800 * 0.4 / 320 = 1 puts the rows 4 px apart, so the top row lands at 750 - 145 * 4 = 170.
        If CDMax > 2 Then LineDist = (CdBitmap.Height * 0.4) / 320
        ' Rows are laid out upward from the baseline at 750. With the 7.11 px step, YPos rounds
        ' 742.89 to 743 and 735.89 to 736, so row k sits at 750 - 7k. That puts the top row of 51
        ' rows at 400 and of 101 rows at 50.
        YPos = GridYMin
        counter = 0
        Do While counter <> RowCount
            ArrayY(counter) = YPos
            YPos = YPos - (4 * LineDist)
            counter = counter + 1
        Loop
        '################ Line GridYMax Pixel #####################
        GridYMax = ArrayY(counter - 1)

        ' 121 columns give 25 major lines, and 51, 101 or 146 rows give 10, 20 or 29. The sizes here
        ' leave room for these counts.
        ReDim AlphaPxlAxis(((ColumnCount / 5) + 2))
        ReDim CDPxlAxis(((RowCount / 5) + 2))

        '############# Draw background X Axis All ###################
        gridcounter = 5
        MajorIndex = 0
        counter = 0
        ' gridcounter starts at 5, so column 0 becomes the first major line, followed by every
        ' fifth column. This gives AlphaPxlAxis(k) = 80 + 35k, up to index 24 at 920.
        Do While counter <> ColumnCount
            If gridcounter = 5 Then
                AlphaPxlAxis(MajorIndex) = ArrayX(counter)
                ' Vertical lines run from the top row down to the baseline, so GridYMax must
                ' already hold the y of the last row.
                G.DrawLine(BlackPen, ArrayX(counter), GridYMax, ArrayX(counter), GridYMin)
                MajorIndex = MajorIndex + 1
                gridcounter = 0
            ElseIf blnCLFineGrid = True Then
                G.DrawLine(GrayPen, ArrayX(counter), GridYMax, ArrayX(counter), GridYMin)
            End If
            gridcounter = gridcounter + 1
            counter = counter + 1
        Loop

        '####### Draw and coordinates X Alpha AxisY ###########
        GridXMax = ArrayX(counter - 1)

        ' From here on GridXMax is 920, the x of column 120. The horizontal lines, the title
        ' centring and the legend position all depend on it.
        MajorIndex = 0
        ' Unlike the column loop, this counter starts at 0. Row 0 is therefore not stored as a
        ' major line, and CDPxlAxis(0) is row 5. The baseline is drawn on its own after the loop,
        ' and the tick labels place 0.0 at GridYMin directly.
        gridcounter = 0
        counter = 0
        Do While counter <> RowCount
            If gridcounter = 5 Then
                CDPxlAxis(MajorIndex) = ArrayY(counter)
                G.DrawLine(BlackPen, GridXMin, ArrayY(counter), GridXMax, ArrayY(counter))
                MajorIndex = MajorIndex + 1
                gridcounter = 0
            ElseIf blnCLFineGrid = True Then
                G.DrawLine(GrayPen, GridXMin, ArrayY(counter), GridXMax, ArrayY(counter))
            End If
            gridcounter = gridcounter + 1
            counter = counter + 1
        Loop

        '######### Draw and coordinates Y Alpha AxisX ###########
        G.DrawLine(BlackPen, GridXMin, GridYMin, GridXMax, GridYMin)

        '########   Draw Linear Scale X Axis Alpha ########
        G.DrawString("-30", fntValues, Brushes.Black, GridXMin - 10, GridYMin + 5)
        ' Labels sit 5 px below the baseline and 10 px left of their line. Index k of AlphaPxlAxis
        ' stands for -30 + 5k degrees, so index 6 is 0 and index 24 is 90. The -30 label uses
        ' GridXMin, which equals AlphaPxlAxis(0).
        G.DrawString("-25", fntValues, Brushes.Black, AlphaPxlAxis(1) - 10, GridYMin + 5)
        G.DrawString("-20", fntValues, Brushes.Black, AlphaPxlAxis(2) - 10, GridYMin + 5)
        G.DrawString("-15", fntValues, Brushes.Black, AlphaPxlAxis(3) - 10, GridYMin + 5)
        G.DrawString("-10", fntValues, Brushes.Black, AlphaPxlAxis(4) - 10, GridYMin + 5)
        G.DrawString("-5", fntValues, Brushes.Black, AlphaPxlAxis(5) - 10, GridYMin + 5)
        G.DrawString("0", fntValues, Brushes.Black, AlphaPxlAxis(6) - 10, GridYMin + 5)
        G.DrawString("5", fntValues, Brushes.Black, AlphaPxlAxis(7) - 10, GridYMin + 5)
        G.DrawString("10", fntValues, Brushes.Black, AlphaPxlAxis(8) - 10, GridYMin + 5)
        G.DrawString("15", fntValues, Brushes.Black, AlphaPxlAxis(9) - 10, GridYMin + 5)
        G.DrawString("20", fntValues, Brushes.Black, AlphaPxlAxis(10) - 10, GridYMin + 5)
        G.DrawString("25", fntValues, Brushes.Black, AlphaPxlAxis(11) - 10, GridYMin + 5)
        G.DrawString("30", fntValues, Brushes.Black, AlphaPxlAxis(12) - 10, GridYMin + 5)
        G.DrawString("35", fntValues, Brushes.Black, AlphaPxlAxis(13) - 10, GridYMin + 5)
        G.DrawString("40", fntValues, Brushes.Black, AlphaPxlAxis(14) - 10, GridYMin + 5)
        G.DrawString("45", fntValues, Brushes.Black, AlphaPxlAxis(15) - 10, GridYMin + 5)
        G.DrawString("50", fntValues, Brushes.Black, AlphaPxlAxis(16) - 10, GridYMin + 5)
        G.DrawString("55", fntValues, Brushes.Black, AlphaPxlAxis(17) - 10, GridYMin + 5)
        G.DrawString("60", fntValues, Brushes.Black, AlphaPxlAxis(18) - 10, GridYMin + 5)
        G.DrawString("65", fntValues, Brushes.Black, AlphaPxlAxis(19) - 10, GridYMin + 5)
        G.DrawString("70", fntValues, Brushes.Black, AlphaPxlAxis(20) - 10, GridYMin + 5)
        G.DrawString("75", fntValues, Brushes.Black, AlphaPxlAxis(21) - 10, GridYMin + 5)
        G.DrawString("80", fntValues, Brushes.Black, AlphaPxlAxis(22) - 10, GridYMin + 5)
        G.DrawString("85", fntValues, Brushes.Black, AlphaPxlAxis(23) - 10, GridYMin + 5)
        G.DrawString("90", fntValues, Brushes.Black, AlphaPxlAxis(24) - 10, GridYMin + 5)

        '##########################################################
        '##############  CD ticks, steps according ################
        '##############  to plotted CD ticks ######################
        '##########################################################

        If CDMax <= 1 Then
            ' Each branch writes one label per stored major row. CDPxlAxis(9), (19) and (28) are
            ' the last entries filled for 51, 101 and 146 rows.
            G.DrawString("0.0", fntValues, Brushes.Black, GridXMin - 25, GridYMin - 5)
            G.DrawString("0.1", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(0) - 5)
            G.DrawString("0.2", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(1) - 5)
            G.DrawString("0.3", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(2) - 5)
            G.DrawString("0.4", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(3) - 5)
            G.DrawString("0.5", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(4) - 5)
            G.DrawString("0.6", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(5) - 5)
            G.DrawString("0.7", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(6) - 5)
            G.DrawString("0.8", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(7) - 5)
            G.DrawString("0.9", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(8) - 5)
            G.DrawString("1.0", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(9) - 5)

        ElseIf CDMax > 1 And CDMax <= 2 Then
            ' With 101 rows at 7 px, major lines are 35 px apart, so 1.0 lands at y 400 and 2.0 at
            ' y 50, the top row.
            G.DrawString("0.0", fntValues, Brushes.Black, GridXMin - 25, GridYMin - 5)
            G.DrawString("0.1", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(0) - 5)
            G.DrawString("0.2", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(1) - 5)
            G.DrawString("0.3", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(2) - 5)
            G.DrawString("0.4", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(3) - 5)
            G.DrawString("0.5", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(4) - 5)
            G.DrawString("0.6", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(5) - 5)
            G.DrawString("0.7", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(6) - 5)
            G.DrawString("0.8", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(7) - 5)
            G.DrawString("0.9", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(8) - 5)
            G.DrawString("1.0", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(9) - 5)
            G.DrawString("1.1", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(10) - 5)
            G.DrawString("1.2", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(11) - 5)
            G.DrawString("1.3", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(12) - 5)
            G.DrawString("1.4", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(13) - 5)
            G.DrawString("1.5", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(14) - 5)
            G.DrawString("1.6", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(15) - 5)
            G.DrawString("1.7", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(16) - 5)
            G.DrawString("1.8", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(17) - 5)
            G.DrawString("1.9", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(18) - 5)
            G.DrawString("2.0", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(19) - 5)

        Else
            ' With 146 rows at 4 px, major lines are 20 px apart, so 0.1 sits at 730 and 2.9 at
            ' 170, the top row.
            G.DrawString("0.0", fntValues, Brushes.Black, GridXMin - 25, GridYMin - 5)
            G.DrawString("0.1", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(0) - 5)
            G.DrawString("0.2", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(1) - 5)
            G.DrawString("0.3", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(2) - 5)
            G.DrawString("0.4", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(3) - 5)
            G.DrawString("0.5", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(4) - 5)
            G.DrawString("0.6", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(5) - 5)
            G.DrawString("0.7", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(6) - 5)
            G.DrawString("0.8", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(7) - 5)
            G.DrawString("0.9", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(8) - 5)
            G.DrawString("1.0", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(9) - 5)
            G.DrawString("1.1", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(10) - 5)
            G.DrawString("1.2", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(11) - 5)
            G.DrawString("1.3", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(12) - 5)
            G.DrawString("1.4", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(13) - 5)
            G.DrawString("1.5", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(14) - 5)
            G.DrawString("1.6", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(15) - 5)
            G.DrawString("1.7", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(16) - 5)
            G.DrawString("1.8", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(17) - 5)
            G.DrawString("1.9", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(18) - 5)
            G.DrawString("2.0", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(19) - 5)
            G.DrawString("2.1", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(20) - 5)
            G.DrawString("2.2", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(21) - 5)
            G.DrawString("2.3", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(22) - 5)
            G.DrawString("2.4", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(23) - 5)
            G.DrawString("2.5", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(24) - 5)
            G.DrawString("2.6", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(25) - 5)
            G.DrawString("2.7", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(26) - 5)
            G.DrawString("2.8", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(27) - 5)
            G.DrawString("2.9", fntValues, Brushes.Black, GridXMin - 25, CDPxlAxis(28) - 5)
        End If

        '########################################################################
        '##################   CD To Y Pixel Mapping    ##########################
        '########################################################################

        If CDMax <= 1 Then
            ' The top row, GridYMax, stands for the largest CD on the scale. With 51 rows it is
            ' 750 - 50 * 7 = 400, so CD 0.5 maps to 750 - 0.5 * 350 = 575, the line labelled 0.5.
            CDPerPixel = 1 / (GridYMin - GridYMax)
        ElseIf CDMax > 1 And CDMax <= 2 Then
            ' Here the top row is at 50, so CDPerPixel = 2 / 700, and CD 1.0 maps to 750 - 350 =
            ' 400, the line labelled 1.0.
            CDPerPixel = 2 / (GridYMin - GridYMax)
        Else
            ' 2.9 / 580 = 0.005, so each 0.1 of CD spans 20 px, matching the 4 px rows. Values
            ' above the scale maximum are not clipped and are drawn above the top row.
            CDPerPixel = 2.9 / (GridYMin - GridYMax)
        End If

        ' 120 degrees over 920 - 80 = 840 px. Dividing an angle by this value therefore multiplies
        ' it by 7.
        AlphaPerPixel = 120 / (GridXMax - GridXMin)

        ' These loop bounds come from AdvWingNrMach and AdvWingNrAlpha, not from the array lengths
        ' used to find CDMax. Each curve is drawn as straight segments between neighbouring alpha
        ' points, so the inner loop stops one short of the last point.
        For MachVal = 0 To AdvWingNrMach - 1

            For AlphaVal = 0 To AdvWingNrAlpha - 2
                '################   CD Mapping Pixel     ####################
                CDOld = AdvWingCd(MachVal, AlphaVal)
                ' Each pass reads both ends of its segment. The end of one segment is the start of
                ' the next, so the curve is continuous.
                CDAct = AdvWingCd(MachVal, AlphaVal + 1)
                '######################### In Degrees  ##########################

                AlphaOld = AdvWingAlpha(AlphaVal)
                AlphaAct = AdvWingAlpha(AlphaVal + 1)

                'Here the starting point is calculated for every line. The Starting 
                'point is the previoulys ending point
                ' Adding 30 moves the -30 degree left edge of the scale to zero pixels from
                ' GridXMin, so angles below -30 land left of the grid.
                AlphaShift1 = AlphaOld + 30
                AlphaShift2 = AlphaAct + 30

                '### Convert Degree to Pixel: GridXMin is known and (AlphaShift1 / AlphaPerPixel) add the same
                '### amount of pixel to GridXMin Pixal value
                X1 = GridXMin + (AlphaShift1 / AlphaPerPixel)
                ' The first point passed to DrawLine is (X1, Y1) and the second is (X2,
                ' Y2). Screen y grows downward, so a larger CD gives a smaller y.
                Y1 = GridYMin - (CDOld / CDPerPixel)

                ' Example: alpha 10 gives a shift of 40, and 40 / (1/7) = 280, so X is 360, the
                ' line labelled 10. The Double results are rounded when assigned to the Integer
                ' coordinates.
                X2 = GridXMin + (AlphaShift2 / AlphaPerPixel)
                Y2 = GridYMin - (CDAct / CDPerPixel)

                ' Each Mach row has its own pen and its own switch in column 1 of dgvAdvWingCd, at
                ' row MachVal. The segment is drawn only when that cell's value equals 1. Mach
                ' indices above 25 match no case, so they are never drawn.
                Select Case MachVal
                    Case 0
                        If dgvAdvWingCd.Item(1, 0).Value = 1 Then G.DrawLine(Pen_0, X1, Y1, X2, Y2)
                    Case 1
                        If dgvAdvWingCd.Item(1, 1).Value = 1 Then G.DrawLine(Pen_1, X1, Y1, X2, Y2)
                    Case 2
                        If dgvAdvWingCd.Item(1, 2).Value = 1 Then G.DrawLine(Pen_2, X1, Y1, X2, Y2)
                    Case 3
                        If dgvAdvWingCd.Item(1, 3).Value = 1 Then G.DrawLine(Pen_3, X1, Y1, X2, Y2)
                    Case 4
                        If dgvAdvWingCd.Item(1, 4).Value = 1 Then G.DrawLine(Pen_4, X1, Y1, X2, Y2)
                    Case 5
                        If dgvAdvWingCd.Item(1, 5).Value = 1 Then G.DrawLine(Pen_5, X1, Y1, X2, Y2)
                    Case 6
                        If dgvAdvWingCd.Item(1, 6).Value = 1 Then G.DrawLine(Pen_6, X1, Y1, X2, Y2)
                    Case 7
                        If dgvAdvWingCd.Item(1, 7).Value = 1 Then G.DrawLine(Pen_7, X1, Y1, X2, Y2)
                    Case 8
                        If dgvAdvWingCd.Item(1, 8).Value = 1 Then G.DrawLine(Pen_8, X1, Y1, X2, Y2)
                    Case 9
                        If dgvAdvWingCd.Item(1, 9).Value = 1 Then G.DrawLine(Pen_9, X1, Y1, X2, Y2)
                    Case 10
                        If dgvAdvWingCd.Item(1, 10).Value = 1 Then G.DrawLine(Pen_10, X1, Y1, X2, Y2)
                    Case 11
                        If dgvAdvWingCd.Item(1, 11).Value = 1 Then G.DrawLine(Pen_11, X1, Y1, X2, Y2)
                    Case 12
                        If dgvAdvWingCd.Item(1, 12).Value = 1 Then G.DrawLine(Pen_12, X1, Y1, X2, Y2)
                    Case 13
                        If dgvAdvWingCd.Item(1, 13).Value = 1 Then G.DrawLine(Pen_13, X1, Y1, X2, Y2)
                    Case 14
                        If dgvAdvWingCd.Item(1, 14).Value = 1 Then G.DrawLine(Pen_14, X1, Y1, X2, Y2)
                    Case 15
                        If dgvAdvWingCd.Item(1, 15).Value = 1 Then G.DrawLine(Pen_15, X1, Y1, X2, Y2)
                    Case 16
                        If dgvAdvWingCd.Item(1, 16).Value = 1 Then G.DrawLine(Pen_16, X1, Y1, X2, Y2)
                    Case 17
                        If dgvAdvWingCd.Item(1, 17).Value = 1 Then G.DrawLine(Pen_17, X1, Y1, X2, Y2)
                    Case 18
                        If dgvAdvWingCd.Item(1, 18).Value = 1 Then G.DrawLine(Pen_18, X1, Y1, X2, Y2)
                    Case 19
                        If dgvAdvWingCd.Item(1, 19).Value = 1 Then G.DrawLine(Pen_19, X1, Y1, X2, Y2)
                    Case 20
                        If dgvAdvWingCd.Item(1, 20).Value = 1 Then G.DrawLine(Pen_20, X1, Y1, X2, Y2)
                    Case 21
                        If dgvAdvWingCd.Item(1, 21).Value = 1 Then G.DrawLine(Pen_21, X1, Y1, X2, Y2)
                    Case 22
                        If dgvAdvWingCd.Item(1, 22).Value = 1 Then G.DrawLine(Pen_22, X1, Y1, X2, Y2)
                    Case 23
                        If dgvAdvWingCd.Item(1, 23).Value = 1 Then G.DrawLine(Pen_23, X1, Y1, X2, Y2)
                    Case 24
                        If dgvAdvWingCd.Item(1, 24).Value = 1 Then G.DrawLine(Pen_24, X1, Y1, X2, Y2)
                    Case 25
                        If dgvAdvWingCd.Item(1, 25).Value = 1 Then G.DrawLine(Pen_25, X1, Y1, X2, Y2)
                End Select
            Next AlphaVal
        Next MachVal


        ' CentreX works out to 500, halfway across the grid.
        CentreX = ((GridXMax - GridXMin) / 2) + GridXMin

        LabelText = lblAircraft.Text
        ' Names longer than 20 characters are cut to the first 20. The shortened name is also the
        ' one used for the saved file.
        If LabelText.Length > 20 Then
            LabelText = Mid(LabelText, 1, 20)
        End If

        AcName = LabelText
        TextLength = LabelText.Length
        ' The centring treats each character as fntTitle.Size, 14 units, wide instead of measuring
        ' the text. For a 20-character name, TextX = 500 - 14 * 20 / 2 = 360.
        TextX = (CentreX - fntTitle.Size * TextLength / 2)
        ' Both title lines are placed relative to GridYMax, so they follow the top of the grid: at
        ' 350 and 370 on the 0 to 1 scale, and at 0 and 20 on the 0 to 2 scale.
        G.DrawString(AcName, fntTitle, Brushes.Black, TextX, GridYMax - 50)

        LabelText = "AFM CD vs AOA"
        TextLength = LabelText.Length
        TextX = (CentreX - fntTitle.Size * TextLength / 2)
        G.DrawString(LabelText, fntTitle, Brushes.Black, TextX, GridYMax - 30)

        LabelText = "AOA"
        TextLength = LabelText.Length
        TextX = (CentreX - fntTitle.Size * TextLength / 2)
        ' The axis title sits 18 px below the baseline, under the alpha tick labels drawn at +5.
        G.DrawString(LabelText, fntTitle, Brushes.Black, TextX, GridYMin + 18)

        ' Placed 60 px left of the grid, 20 px above the vertical midpoint of the grid.
        G.DrawString("CD", fntTitle, Brushes.Black, GridXMin - 60, GridYMin - 20 - (GridYMin - GridYMax) / 2)

        ' The Mach header is the first line of the legend column, which starts 20 px right of the
        ' grid at the height of its top row.
        G.DrawString("Mach", fntTitle, Brushes.Black, GridXMax + 20, GridYMax)
        ' Today's date is joined in by string concatenation, so its text form comes from that
        ' conversion, not from a fixed pattern.
        G.DrawString("Created by Flight Model Manager (" & Date.Today & ")", fntCopyright, Brushes.Black, 5, CdBitmap.Height - 20)

        '########################################################################
        '##################      Draw Legend            #########################
        '########################################################################

        For LegendIndex = 0 To AdvWingMach.Length - 1
            ' The "0.0" format keeps a single decimal, so two Mach values that differ only in the
            ' second decimal get the same legend text.
            MachLegend = Format(AdvWingMach(LegendIndex), "0.0")

            ' Legend rows are 20 px apart, starting at GridYMax + 20. The text is written for
            ' every Mach value, but a pen swatch exists only for indices 0 to 25.
            G.DrawString(MachLegend, fntTitle, Brushes.Black, GridXMax + 20, GridYMax + 20 + LegendIndex * 20)

            ' The swatch is a 40 px stroke from 60 to 100 px right of the grid. It is drawn twice,
            ' 2 px apart, to look thicker, and sits 10 px below the top of its text row.
            X1 = GridXMax + 60
            X2 = GridXMax + 100
            Y1 = GridYMax + 30 + LegendIndex * 20
            Y2 = Y1
            ' The legend does not read the dgvAdvWingCd switches. Every listed Mach value with a
            ' pen gets a swatch, whether or not its curve was drawn.
            Select Case LegendIndex
                Case Is = 0
                    G.DrawLine(Pen_0, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_0, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 1
                    G.DrawLine(Pen_1, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_1, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 2
                    G.DrawLine(Pen_2, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_2, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 3
                    G.DrawLine(Pen_3, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_3, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 4
                    G.DrawLine(Pen_4, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_4, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 5
                    G.DrawLine(Pen_5, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_5, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 6
                    G.DrawLine(Pen_6, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_6, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 7
                    G.DrawLine(Pen_7, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_7, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 8
                    G.DrawLine(Pen_8, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_8, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 9
                    G.DrawLine(Pen_9, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_9, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 10
                    G.DrawLine(Pen_10, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_10, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 11
                    G.DrawLine(Pen_11, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_11, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 12
                    G.DrawLine(Pen_12, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_12, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 13
                    G.DrawLine(Pen_13, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_13, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 14
                    G.DrawLine(Pen_14, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_14, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 15
                    G.DrawLine(Pen_15, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_15, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 16
                    G.DrawLine(Pen_16, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_16, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 17
                    G.DrawLine(Pen_17, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_17, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 18
                    G.DrawLine(Pen_18, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_18, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 19
                    G.DrawLine(Pen_19, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_19, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 20
                    G.DrawLine(Pen_20, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_20, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 21
                    G.DrawLine(Pen_21, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_21, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 22
                    G.DrawLine(Pen_22, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_22, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 23
                    G.DrawLine(Pen_23, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_23, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 24
                    G.DrawLine(Pen_24, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_24, X1, Y1 + 2, X2, Y2 + 2)
                Case Is = 25
                    G.DrawLine(Pen_25, X1, Y1, X2, Y2)
                    G.DrawLine(Pen_25, X1, Y1 + 2, X2, Y2 + 2)
            End Select
            '--- End Object Selection

        Next LegendIndex

        ' The Graphics and the fonts are released once drawing is finished. CdBitmap is kept,
        ' because it is passed to SetChartImage and may be saved afterwards.
        G.Dispose()
        fntCopyright.Dispose()
        fntValues.Dispose()
        fntBold.Dispose()
        fntTitle.Dispose()
        fntLarge.Dispose()

        SetChartImage(picAdvCd, CdBitmap, objGraphCd)

        If SavePic = True Then
            ' The file name comes from AcName, the aircraft label cut to 20 characters, plus the
            ' fixed suffix, so aircraft whose labels share their first 20 characters end up with
            ' the same name.
            PicPath = ProgramFile(AcName, "_AFM_CDvsAOA.jpg")
            CdBitmap.Save(PicPath, Imaging.ImageFormat.Jpeg)
        End If

    End Sub

#End Region

End Class
