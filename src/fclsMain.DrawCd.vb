' Draws a chart of wing drag coefficient against angle of attack onto a 1200 by 800 bitmap, with
' one coloured curve per Mach row and a Mach legend on the right. The largest value in WingCd
' picks one of three vertical scales, topping out at 1.0, 2.0 or 2.9. The grid pixel positions in
' GridX and GridY are built first. The major-line loops then copy every fifth position into MajorX
' and MajorY, and the hard-coded axis labels index those arrays, so this order must stay. The
' curves are read from the dgvWingCd grid rather than WingCd. The finished bitmap goes to
' SetChartImage and, on request, is saved as a JPEG.
Option Strict Off
Option Explicit On
Imports System.Drawing.Drawing2D
Imports System.Drawing.Color

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form
#Region "DrawingRoutines"


    ''' <summary>
    ''' Draws the drag coefficient
    ''' </summary>
    Private Sub DrawCd(ByVal SavePic As Boolean)
        ' Cd1 and Cd2 with Alpha1 and Alpha2 are the two ends of one straight segment of a Mach
        ' curve. ShiftX1 and ShiftX2 are those alphas moved so that -30 degrees becomes 0.
        Dim Cd1, Cd2 As Double
        Dim Alpha1, Alpha2, ShiftX1, ShiftX2 As Double
        ' MajorX and MajorY hold the pixel positions of the major grid lines only, and the axis
        ' labels are placed from them by index.
        Dim MajorY() As Double
        Dim MajorX() As Double
        Dim CdBitmap As Bitmap
        Dim PicPath As String
        Dim StepCount, MapIndex, CentreX As Integer
        Dim GridY() As Integer
        Dim i, j As Integer
        ' GridStep, AlphaSteps and CdSteps are Object, so the arithmetic on them is late-bound
        ' under Option Strict Off. Storing a result in an Integer variable rounds it.
        Dim GridStep As Object
        Dim StepDivisor As Integer
        Dim MaxCd, CdValue As Single
        Dim creator As Graphics
        Dim PlotTop As Integer
        Dim GridX() As Integer
        Dim ZeroLineY As Integer
        Dim PlotBottom As Integer
        Dim PlotLeft As Integer
        Dim PlotRight As Integer
        Dim AlphaSteps As Object
        Dim CdSteps As Object
        Dim LineNr, LineX, LineY As Integer
        Dim X1, Y1, X2, Y2 As Integer
        Dim TextX As Integer
        Dim AlphaPerPixel As Double
        Dim CdPerPixel As Double
        Dim MachNr, AlphaNr, LegendNr As Integer
        Dim MachText, LabelText As String
        Dim ScaleFont As Font
        Dim ValueFont As Font
        Dim TitleFont As Font
        Dim AircraftName As String
        Dim MachFont As Font
        Dim TextLength As Integer
        Dim CopyrightFont As Font


        CopyrightFont = New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular)
        ValueFont = New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        ScaleFont = New Font(FontFamily.GenericSerif, 10, FontStyle.Bold)
        TitleFont = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        MachFont = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)

        ' Every layout number below comes from this fixed 1200 by 800 size, through Height and
        ' Width.
        CdBitmap = New Bitmap(1200, 800, Imaging.PixelFormat.Format32bppPArgb)
        creator = Graphics.FromImage(CdBitmap)
        ' A new bitmap starts fully transparent. Clearing it to white gives the chart an opaque
        ' background, which is also what the JPEG save writes out.
        creator.Clear(White)
        creator.InterpolationMode =
          Drawing2D.InterpolationMode.HighQualityBicubic

        'Find the maximum drag coefficient
        MaxCd = WingCd(0, 0)

        ' WingCd is indexed as (Mach, Alpha) and needs at least the element (0, 0). MaxCd only
        ' chooses the scale. The plotted values are read from dgvWingCd further down.
        For j = 0 To WingAlpha.Length - 1
            For i = 0 To WingMach.Length - 1
                CdValue = WingCd(i, j)
                If CdValue > MaxCd Then MaxCd = CdValue
            Next i
        Next j


        ' initialize the scaling used in this picture
        StepDivisor = 180
        ' This value is replaced by the topmost horizontal grid line once GridY has been filled.
        PlotTop = 50

        PlotLeft = 80
        ' PlotBottom is the zero line for CD and the bottom of the grid (750). ZeroLineY is set equal to it
        ' below.
        PlotBottom = CdBitmap.Height - 50
        PlotRight = CdBitmap.Width - 50
        AlphaSteps = 121

        'Determine the scaling of Y
        If MaxCd <= 1 Then
            ' CdSteps is the number of horizontal grid positions. 51 gives 50 steps of 7 px, so
            ' the plot is 350 px tall; larger drag ranges get a taller grid.
            CdSteps = 51
        ElseIf MaxCd > 1 And MaxCd <= 2 Then
            ' With 101 positions at 7 px each, the grid is 700 px tall, so the top line lands at
            ' 750 - 700 = 50.
            CdSteps = 101
        Else
            ' Any MaxCd above 2 takes this branch. The grid step is shrunk later so that the 145
            ' rows still fit.
            CdSteps = 146
        End If

        ' ReDim sizes are upper bounds, so GridX has 122 slots and GridY has CdSteps + 1 slots.
        ReDim GridX(AlphaSteps)
        ReDim GridY(CdSteps)

        'draw reference lines
        ZeroLineY = PlotBottom
        ' GridStep is 800 * 0.4 / 180, about 1.778, so 4 * GridStep is about 7.11 px. LineX and LineY
        ' are Integer, so each step rounds and drops the fraction, and every grid step ends up
        ' exactly 7 px. For example, 80 + 7.11 stores 87, then 87 + 7.11 stores 94.
        GridStep = CdBitmap.Height * 0.4 / StepDivisor

        'New X values
        GridX(0) = PlotLeft
        LineNr = 1
        ' GridX(0) is set directly to PlotLeft, so the loop begins at index 1 with the first step
        ' already added.
        LineX = PlotLeft + 4 * GridStep

        ' This fills GridX(1) to GridX(120), giving 121 vertical positions from 80 to 80 + 120
        ' * 7 = 920. Those cover alpha -30 to 90 at one degree per step.
        While LineNr <> AlphaSteps
            GridX(LineNr) = LineX
            LineX = LineX + 4 * GridStep
            LineNr = LineNr + 1
        End While

        'New Y values
        ' Above a CD of 2, 145 rows of 7 px would run past the top of the bitmap. A step of
        ' 800 * 0.4 / 320 = 1 puts the rows 4 px apart, so the top row lands at 750 - 145 * 4 = 170.
        If MaxCd > 2 Then GridStep = CdBitmap.Height * 0.4 / 320
        ' GridY(0) is the zero line. Higher indices move up the picture, so their pixel y gets
        ' smaller.
        LineY = PlotBottom
        LineNr = 0
        While LineNr <> CdSteps
            GridY(LineNr) = LineY
            LineY = LineY - 4 * GridStep
            LineNr = LineNr + 1
        End While
        ' PlotTop is the topmost horizontal grid line and the top of the plot. With CdSteps = 51
        ' it is 750 - 50 * 7 = 400.
        PlotTop = GridY(LineNr - 1)

        'Labels

        ReDim MajorX(AlphaSteps / 5 + 2)
        ' Each upper bound is a Double converted to Integer. MajorX gets 121 / 5 + 2 = 26.2, which
        ' becomes 26, and only 0 to 24 are filled. MajorY gets 12, 22 or 31 for CdSteps 51, 101 or
        ' 146, and 0 to 9, 0 to 19 or 0 to 28 are filled.
        ReDim MajorY(CdSteps / 5 + 2)

        'Lines
        StepCount = 5
        MapIndex = 0
        LineNr = 0
        While LineNr <> AlphaSteps
            If StepCount = 5 Then
                MajorX(MapIndex) = GridX(LineNr)
                creator.DrawLine(BlackPen, GridX(LineNr), PlotTop, GridX(LineNr), PlotBottom)
                MapIndex = MapIndex + 1
                StepCount = 0
            Else
                ' Major lines are always drawn. The gray minor lines between them appear only when
                ' blnCLFineGrid is set.
                If blnCLFineGrid = True Then
                    creator.DrawLine(GrayPen, GridX(LineNr), PlotTop, GridX(LineNr), PlotBottom)
                End If
            End If

            StepCount = StepCount + 1
            LineNr = LineNr + 1
        End While

        ' PlotRight is moved from width - 50 to the last vertical grid line (920). The horizontal lines,
        ' the x scale and the legend all hang off this value.
        PlotRight = GridX(LineNr - 1)
        MapIndex = 0
        ' StepCount starts at 0 here, so the first major horizontal line is 5 steps above the zero line
        ' and lands in MajorY(0). The zero line itself is drawn separately at ZeroLineY.
        StepCount = 0
        LineNr = 0
        While LineNr <> CdSteps
            If StepCount = 5 Then
                ' Here MajorY(k) = GridY(5 * (k + 1)). Each major gap is 5 rows, which is 35 px
                ' with the 7 px step or 20 px with the 4 px step, and stands for 0.1 CD on every
                ' scale.
                MajorY(MapIndex) = GridY(LineNr)
                creator.DrawLine(BlackPen, PlotLeft, GridY(LineNr), PlotRight, GridY(LineNr))
                MapIndex = MapIndex + 1
                StepCount = 0
            Else
                ' With the fine grid on, row 0 also gets a gray line, and the black zero line
                ' drawn after this loop covers it.
                If blnCLFineGrid = True Then
                    creator.DrawLine(GrayPen, PlotLeft, GridY(LineNr), PlotRight, GridY(LineNr))
                End If
            End If

            StepCount = StepCount + 1
            LineNr = LineNr + 1
        End While

        'Draw zero line
        creator.DrawLine(BlackPen, PlotLeft, ZeroLineY, PlotRight, ZeroLineY)

        'Draw Alpha-Values
        creator.DrawString("-30", ValueFont, Brushes.Black, CSng(PlotLeft - 10), CSng(PlotBottom + 5))
        ' Each label is shifted 10 px left of its line so it sits roughly centred below it. The
        ' "-30" label uses PlotLeft, which is the same position as MajorX(0).
        creator.DrawString("-25", ValueFont, Brushes.Black, CSng(MajorX(1) - 10), CSng(PlotBottom + 5))
        creator.DrawString("-20", ValueFont, Brushes.Black, CSng(MajorX(2) - 10), CSng(PlotBottom + 5))
        creator.DrawString("-15", ValueFont, Brushes.Black, CSng(MajorX(3) - 10), CSng(PlotBottom + 5))
        creator.DrawString("-10", ValueFont, Brushes.Black, CSng(MajorX(4) - 10), CSng(PlotBottom + 5))
        creator.DrawString("-5", ValueFont, Brushes.Black, CSng(MajorX(5) - 10), CSng(PlotBottom + 5))
        creator.DrawString("0", ValueFont, Brushes.Black, CSng(MajorX(6) - 10), CSng(PlotBottom + 5))
        creator.DrawString("5", ValueFont, Brushes.Black, CSng(MajorX(7) - 10), CSng(PlotBottom + 5))
        creator.DrawString("10", ValueFont, Brushes.Black, CSng(MajorX(8) - 10), CSng(PlotBottom + 5))
        creator.DrawString("15", ValueFont, Brushes.Black, CSng(MajorX(9) - 10), CSng(PlotBottom + 5))
        creator.DrawString("20", ValueFont, Brushes.Black, CSng(MajorX(10) - 10), CSng(PlotBottom + 5))
        creator.DrawString("25", ValueFont, Brushes.Black, CSng(MajorX(11) - 10), CSng(PlotBottom + 5))
        creator.DrawString("30", ValueFont, Brushes.Black, CSng(MajorX(12) - 10), CSng(PlotBottom + 5))
        creator.DrawString("35", ValueFont, Brushes.Black, CSng(MajorX(13) - 10), CSng(PlotBottom + 5))
        creator.DrawString("40", ValueFont, Brushes.Black, CSng(MajorX(14) - 10), CSng(PlotBottom + 5))
        creator.DrawString("45", ValueFont, Brushes.Black, CSng(MajorX(15) - 10), CSng(PlotBottom + 5))
        creator.DrawString("50", ValueFont, Brushes.Black, CSng(MajorX(16) - 10), CSng(PlotBottom + 5))
        creator.DrawString("55", ValueFont, Brushes.Black, CSng(MajorX(17) - 10), CSng(PlotBottom + 5))
        creator.DrawString("60", ValueFont, Brushes.Black, CSng(MajorX(18) - 10), CSng(PlotBottom + 5))
        creator.DrawString("65", ValueFont, Brushes.Black, CSng(MajorX(19) - 10), CSng(PlotBottom + 5))
        creator.DrawString("70", ValueFont, Brushes.Black, CSng(MajorX(20) - 10), CSng(PlotBottom + 5))
        creator.DrawString("75", ValueFont, Brushes.Black, CSng(MajorX(21) - 10), CSng(PlotBottom + 5))
        creator.DrawString("80", ValueFont, Brushes.Black, CSng(MajorX(22) - 10), CSng(PlotBottom + 5))
        creator.DrawString("85", ValueFont, Brushes.Black, CSng(MajorX(23) - 10), CSng(PlotBottom + 5))
        creator.DrawString("90", ValueFont, Brushes.Black, CSng(MajorX(24) - 10), CSng(PlotBottom + 5))

        ' Draw CD values
        If MaxCd <= 1 Then
            ' The "0.0" label sits on the zero line, and MajorY(k) is the k-th major line above it.
            creator.DrawString("0.0", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(PlotBottom - 5))
            creator.DrawString("0.1", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(0) - 5))
            creator.DrawString("0.2", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(1) - 5))
            creator.DrawString("0.3", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(2) - 5))
            creator.DrawString("0.4", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(3) - 5))
            creator.DrawString("0.5", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(4) - 5))
            creator.DrawString("0.6", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(5) - 5))
            creator.DrawString("0.7", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(6) - 5))
            creator.DrawString("0.8", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(7) - 5))
            creator.DrawString("0.9", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(8) - 5))
            creator.DrawString("1.0", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(9) - 5))
        ElseIf MaxCd > 1 And MaxCd <= 2 Then
            ' On this scale the major lines run from MajorY(0) to MajorY(19), so the "2.0" label
            ' sits on PlotTop, which is 50.
            creator.DrawString("0.0", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(PlotBottom - 5))
            creator.DrawString("0.1", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(0) - 5))
            creator.DrawString("0.2", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(1) - 5))
            creator.DrawString("0.3", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(2) - 5))
            creator.DrawString("0.4", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(3) - 5))
            creator.DrawString("0.5", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(4) - 5))
            creator.DrawString("0.6", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(5) - 5))
            creator.DrawString("0.7", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(6) - 5))
            creator.DrawString("0.8", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(7) - 5))
            creator.DrawString("0.9", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(8) - 5))
            creator.DrawString("1.0", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(9) - 5))
            creator.DrawString("1.1", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(10) - 5))
            creator.DrawString("1.2", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(11) - 5))
            creator.DrawString("1.3", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(12) - 5))
            creator.DrawString("1.4", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(13) - 5))
            creator.DrawString("1.5", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(14) - 5))
            creator.DrawString("1.6", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(15) - 5))
            creator.DrawString("1.7", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(16) - 5))
            creator.DrawString("1.8", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(17) - 5))
            creator.DrawString("1.9", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(18) - 5))
            creator.DrawString("2.0", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(19) - 5))
        Else
            ' This branch covers every MaxCd above 2. MajorY(28) is GridY(145) = 170, the grid
            ' top, and it carries the "2.9" label.
            creator.DrawString("0.0", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(PlotBottom - 5))
            creator.DrawString("0.1", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(0) - 5))
            creator.DrawString("0.2", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(1) - 5))
            creator.DrawString("0.3", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(2) - 5))
            creator.DrawString("0.4", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(3) - 5))
            creator.DrawString("0.5", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(4) - 5))
            creator.DrawString("0.6", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(5) - 5))
            creator.DrawString("0.7", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(6) - 5))
            creator.DrawString("0.8", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(7) - 5))
            creator.DrawString("0.9", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(8) - 5))
            creator.DrawString("1.0", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(9) - 5))
            creator.DrawString("1.1", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(10) - 5))
            creator.DrawString("1.2", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(11) - 5))
            creator.DrawString("1.3", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(12) - 5))
            creator.DrawString("1.4", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(13) - 5))
            creator.DrawString("1.5", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(14) - 5))
            creator.DrawString("1.6", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(15) - 5))
            creator.DrawString("1.7", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(16) - 5))
            creator.DrawString("1.8", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(17) - 5))
            creator.DrawString("1.9", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(18) - 5))
            creator.DrawString("2.0", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(19) - 5))
            creator.DrawString("2.1", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(20) - 5))
            creator.DrawString("2.2", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(21) - 5))
            creator.DrawString("2.3", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(22) - 5))
            creator.DrawString("2.4", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(23) - 5))
            creator.DrawString("2.5", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(24) - 5))
            creator.DrawString("2.6", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(25) - 5))
            creator.DrawString("2.7", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(26) - 5))
            creator.DrawString("2.8", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(27) - 5))
            creator.DrawString("2.9", ValueFont, Brushes.Black, CSng(PlotLeft - 25), CSng(MajorY(28) - 5))
        End If

        'scaling of Y-axis
        If MaxCd <= 1 Then
            ' CdPerPixel is CD per pixel, chosen so that the grid top (PlotTop) stands for 1.0, 2.0 or
            ' 2.9. With PlotTop 400 it is 1 / 350, so CD 0.2 plots at 750 - 70 = 680.
            CdPerPixel = 1.0# / (ZeroLineY - PlotTop)
        ElseIf MaxCd > 1 And MaxCd <= 2 Then
            ' This gives 2 / (750 - 50) = 2 / 700 CD per pixel, so 0.1 CD spans 35 px, matching
            ' one major gap.
            CdPerPixel = 2.0# / (ZeroLineY - PlotTop)
        Else
            ' This gives 2.9 / (750 - 170) = 0.005 CD per pixel, so 0.1 CD spans 20 px, five rows
            ' of 4 px. For example, CD 1.5 plots at 750 - 300 = 450.
            CdPerPixel = 2.9 / (ZeroLineY - PlotTop)
        End If

        'scale of x-axis
        AlphaPerPixel = 120.0# / (PlotRight - PlotLeft)

        'Draw drag coefficient
        For MachNr = 0 To WingNrMach - 1
            ' AlphaPerPixel is 120 / (920 - 80) = 1/7 degree per pixel, so one degree is 7 px and
            ' matches the grid step. Each pass joins alpha point AlphaNr to AlphaNr + 1, so
            ' WingNrAlpha points give WingNrAlpha - 1 segments. Fewer than two points draw
            ' nothing.
            For AlphaNr = 0 To WingNrAlpha - 2

                ' Each grid row is one Mach number. The CD values start in column 2, one column
                ' per entry of WingAlpha, so the segment reads column AlphaNr + 2 and the column
                ' after it.
                Cd1 = CDbl(dgvWingCd.Rows(MachNr).Cells(AlphaNr + 2).Value)
                Cd2 = CDbl(dgvWingCd.Rows(MachNr).Cells(AlphaNr + 3).Value)
                Alpha1 = WingAlpha(AlphaNr)
                Alpha2 = WingAlpha(AlphaNr + 1)

                ' Adding 30 makes alpha -30 map to PlotLeft, since the x axis begins at -30
                ' degrees.
                ShiftX1 = Alpha1 + 30
                ShiftX2 = Alpha2 + 30

                ' Example: alpha 0 gives 80 + 30 * 7 = 290, which is MajorX(6), the "0" label.
                X1 = PlotLeft + ShiftX1 / AlphaPerPixel
                ' Storing the result in Integer rounds it to whole pixels. A negative CD gives a y
                ' below the zero line.
                Y1 = ZeroLineY - Cd1 / CdPerPixel
                X2 = PlotLeft + ShiftX2 / AlphaPerPixel
                Y2 = ZeroLineY - Cd2 / CdPerPixel

                ' The DataGridView indexer takes (column, row), so column 1 of row MachNr must
                ' hold 1 for that curve to be drawn. Rows 0 to 25 each have their own pen, the
                ' same one the legend uses. Rows from 26 up have no Case and draw nothing.
                Select Case MachNr

                    Case 0
                        If dgvWingCd(1, 0).Value = 1 Then
                            creator.DrawLine(Pen_0, X1, Y1, X2, Y2)
                        End If

                    Case 1
                        If dgvWingCd(1, 1).Value = 1 Then
                            creator.DrawLine(Pen_1, X1, Y1, X2, Y2)
                        End If

                    Case 2
                        If dgvWingCd(1, 2).Value = 1 Then
                            creator.DrawLine(Pen_2, X1, Y1, X2, Y2)
                        End If

                    Case 3
                        If dgvWingCd(1, 3).Value = 1 Then
                            creator.DrawLine(Pen_3, X1, Y1, X2, Y2)
                        End If

                    Case 4
                        If dgvWingCd(1, 4).Value = 1 Then
                            creator.DrawLine(Pen_4, X1, Y1, X2, Y2)
                        End If

                    Case 5
                        If dgvWingCd(1, 5).Value = 1 Then
                            creator.DrawLine(Pen_5, X1, Y1, X2, Y2)
                        End If

                    Case 6
                        If dgvWingCd(1, 6).Value = 1 Then
                            creator.DrawLine(Pen_6, X1, Y1, X2, Y2)
                        End If

                    Case 7
                        If dgvWingCd(1, 7).Value = 1 Then
                            creator.DrawLine(Pen_7, X1, Y1, X2, Y2)
                        End If

                    Case 8
                        If dgvWingCd(1, 8).Value = 1 Then
                            creator.DrawLine(Pen_8, X1, Y1, X2, Y2)
                        End If

                    Case 9
                        If dgvWingCd(1, 9).Value = 1 Then
                            creator.DrawLine(Pen_9, X1, Y1, X2, Y2)
                        End If

                    Case 10
                        If dgvWingCd(1, 10).Value = 1 Then
                            creator.DrawLine(Pen_10, X1, Y1, X2, Y2)
                        End If

                    Case 11
                        If dgvWingCd(1, 11).Value = 1 Then
                            creator.DrawLine(Pen_11, X1, Y1, X2, Y2)
                        End If

                    Case 12
                        If dgvWingCd(1, 12).Value = 1 Then
                            creator.DrawLine(Pen_12, X1, Y1, X2, Y2)
                        End If

                    Case 13
                        If dgvWingCd(1, 13).Value = 1 Then
                            creator.DrawLine(Pen_13, X1, Y1, X2, Y2)
                        End If

                    Case 14
                        If dgvWingCd(1, 14).Value = 1 Then
                            creator.DrawLine(Pen_14, X1, Y1, X2, Y2)
                        End If

                    Case 15
                        If dgvWingCd(1, 15).Value = 1 Then
                            creator.DrawLine(Pen_15, X1, Y1, X2, Y2)
                        End If

                    Case 16
                        If dgvWingCd(1, 16).Value = 1 Then
                            creator.DrawLine(Pen_16, X1, Y1, X2, Y2)
                        End If

                    Case 17
                        If dgvWingCd(1, 17).Value = 1 Then
                            creator.DrawLine(Pen_17, X1, Y1, X2, Y2)
                        End If

                    Case 18
                        If dgvWingCd(1, 18).Value = 1 Then
                            creator.DrawLine(Pen_18, X1, Y1, X2, Y2)
                        End If

                    Case 19
                        If dgvWingCd(1, 19).Value = 1 Then
                            creator.DrawLine(Pen_19, X1, Y1, X2, Y2)
                        End If

                    Case 20
                        If dgvWingCd(1, 20).Value = 1 Then
                            creator.DrawLine(Pen_20, X1, Y1, X2, Y2)
                        End If

                    Case 21
                        If dgvWingCd(1, 21).Value = 1 Then
                            creator.DrawLine(Pen_21, X1, Y1, X2, Y2)
                        End If

                    Case 22
                        If dgvWingCd(1, 22).Value = 1 Then
                            creator.DrawLine(Pen_22, X1, Y1, X2, Y2)
                        End If

                    Case 23
                        If dgvWingCd(1, 23).Value = 1 Then
                            creator.DrawLine(Pen_23, X1, Y1, X2, Y2)
                        End If

                    Case 24
                        If dgvWingCd(1, 24).Value = 1 Then
                            creator.DrawLine(Pen_24, X1, Y1, X2, Y2)
                        End If

                    Case 25
                        If dgvWingCd(1, 25).Value = 1 Then
                            creator.DrawLine(Pen_25, X1, Y1, X2, Y2)
                        End If

                End Select
            Next AlphaNr
        Next MachNr


        'create Scale
        CentreX = (PlotRight - PlotLeft) / 2 + PlotLeft

        ' The aircraft name is cut to 20 characters. The shortened name is used both for the title
        ' and for the saved file name.
        LabelText = lblAircraft.Text
        If LabelText.Length > 20 Then
            LabelText = Mid(LabelText, 1, 20)
        End If

        AircraftName = LabelText

        TextLength = LabelText.Length
        ' Each character is taken as roughly one font size wide to centre the text on CentreX. For
        ' example, "CD vs AOA" is 9 * 14 / 2 = 63 px left of CentreX = 500.
        TextX = CInt(CentreX - TitleFont.Size * TextLength / 2)
        creator.DrawString(AircraftName, TitleFont, Brushes.Black, CSng(TextX), CSng(PlotTop - 50))

        LabelText = "CD vs AOA"
        TextLength = LabelText.Length
        TextX = CInt(CentreX - TitleFont.Size * TextLength / 2)
        creator.DrawString(LabelText, TitleFont, Brushes.Black, CSng(TextX), CSng(PlotTop - 30))

        'create label
        LabelText = "AOA"
        TextLength = LabelText.Length
        TextX = CInt(CentreX - TitleFont.Size * TextLength / 2)
        creator.DrawString(LabelText, TitleFont, Brushes.Black, CSng(TextX), CSng(PlotBottom + 18))

        ' "CD" is placed 60 px left of the plot and about halfway up it. With PlotTop 400 its y is
        ' 750 - 20 - 175 = 555.
        creator.DrawString("CD", TitleFont, Brushes.Black, CSng(PlotLeft - 60), CSng(PlotBottom - 20 - (PlotBottom - PlotTop) / 2))
        creator.DrawString("Mach", TitleFont, Brushes.Black, CSng(PlotRight + 20), CSng(PlotTop))
        ' The footer sits 20 px above the bottom edge at x 5. The date is turned into text by
        ' string concatenation.
        creator.DrawString("Created by Flight Model Manager (" & DateTime.Today & ")", CopyrightFont, Brushes.Black, CSng(5), CSng(CdBitmap.Height - 20))

        'draw the MACH-values
        For LegendNr = 0 To WingMach.Length - 1
            ' The "0.00" format always gives two decimals, so 0.8 is shown as "0.80".
            MachText = Format(WingMach(LegendNr), "0.00")
            ' Legend rows are 20 px apart, starting just below the "Mach" heading at PlotTop.
            creator.DrawString(MachText, TitleFont, Brushes.Black, CSng(PlotRight + 20), CSng(PlotTop + 20 + LegendNr * 20))
            ' Each legend sample is a 40 px line from x 980 to 1020, right of the Mach text, which
            ' starts at 940.
            X1 = PlotRight + 60
            X2 = PlotRight + 100

            ' The sample line is 10 px below the top of its Mach text, so it lines up with the
            ' text rather than its top edge.
            Y1 = PlotTop + 30 + LegendNr * 20
            Y2 = Y1


            ' The legend loops over WingMach.Length, while the curves loop over WingNrMach.
            ' Entries from 26 up get Mach text but no sample line.
            Select Case LegendNr

                Case 0

                    creator.DrawLine(Pen_0, X1, Y1, X2, Y2)
                    ' The second line, 2 px lower, thickens the sample so its colour is easier to
                    ' see.
                    creator.DrawLine(Pen_0, X1, Y1 + 2, X2, Y2 + 2)
                Case 1
                    creator.DrawLine(Pen_1, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_1, X1, Y1 + 2, X2, Y2 + 2)
                Case 2

                    creator.DrawLine(Pen_2, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_2, X1, Y1 + 2, X2, Y2 + 2)
                Case 3

                    creator.DrawLine(Pen_3, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_3, X1, Y1 + 2, X2, Y2 + 2)
                Case 4

                    creator.DrawLine(Pen_4, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_4, X1, Y1 + 2, X2, Y2 + 2)
                Case 5
                    creator.DrawLine(Pen_5, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_5, X1, Y1 + 2, X2, Y2 + 2)
                Case 6

                    creator.DrawLine(Pen_6, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_6, X1, Y1 + 2, X2, Y2 + 2)
                Case 7

                    creator.DrawLine(Pen_7, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_7, X1, Y1 + 2, X2, Y2 + 2)
                Case 8

                    creator.DrawLine(Pen_8, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_8, X1, Y1 + 2, X2, Y2 + 2)
                Case 9

                    creator.DrawLine(Pen_9, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_9, X1, Y1 + 2, X2, Y2 + 2)
                Case 10

                    creator.DrawLine(Pen_10, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_10, X1, Y1 + 2, X2, Y2 + 2)
                Case 11

                    creator.DrawLine(Pen_11, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_11, X1, Y1 + 2, X2, Y2 + 2)
                Case 12

                    creator.DrawLine(Pen_12, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_12, X1, Y1 + 2, X2, Y2 + 2)
                Case 13

                    creator.DrawLine(Pen_13, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_13, X1, Y1 + 2, X2, Y2 + 2)
                Case 14

                    creator.DrawLine(Pen_14, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_14, X1, Y1 + 2, X2, Y2 + 2)
                Case 15

                    creator.DrawLine(Pen_15, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_15, X1, Y1 + 2, X2, Y2 + 2)
                Case 16

                    creator.DrawLine(Pen_16, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_16, X1, Y1 + 2, X2, Y2 + 2)
                Case 17

                    creator.DrawLine(Pen_17, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_17, X1, Y1 + 2, X2, Y2 + 2)
                Case 18

                    creator.DrawLine(Pen_18, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_18, X1, Y1 + 2, X2, Y2 + 2)
                Case 19

                    creator.DrawLine(Pen_19, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_19, X1, Y1 + 2, X2, Y2 + 2)
                Case 20

                    creator.DrawLine(Pen_20, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_20, X1, Y1 + 2, X2, Y2 + 2)
                Case 21

                    creator.DrawLine(Pen_21, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_21, X1, Y1 + 2, X2, Y2 + 2)
                Case 22

                    creator.DrawLine(Pen_22, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_22, X1, Y1 + 2, X2, Y2 + 2)
                Case 23

                    creator.DrawLine(Pen_23, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_23, X1, Y1 + 2, X2, Y2 + 2)
                Case 24

                    creator.DrawLine(Pen_24, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_24, X1, Y1 + 2, X2, Y2 + 2)
                Case 25

                    creator.DrawLine(Pen_25, X1, Y1, X2, Y2)
                    creator.DrawLine(Pen_25, X1, Y1 + 2, X2, Y2 + 2)

            End Select

        Next LegendNr

        ' The bitmap is handed on here and is not disposed in this method. The save below reads
        ' the same bitmap afterwards.
        SetChartImage(picCd, CdBitmap, objGraphCd)


        If SavePic = True Then
            ' The path comes from the shortened aircraft name with the suffix "_CDvsAOA.jpg", and
            ' the image is written in JPEG format.
            PicPath = ProgramFile(AircraftName, "_CDvsAOA.jpg")
            CdBitmap.Save(PicPath, System.Drawing.Imaging.ImageFormat.Jpeg)
        End If

        ' Only the Graphics object and the fonts created in this method are disposed. The bitmap
        ' stays alive because it was passed to SetChartImage.
        creator.Dispose()
        CopyrightFont.Dispose()
        ValueFont.Dispose()
        ScaleFont.Dispose()
        TitleFont.Dispose()
        MachFont.Dispose()

    End Sub

#End Region

End Class
