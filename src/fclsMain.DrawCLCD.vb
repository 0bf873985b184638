' Renders a CL-versus-CD chart onto a 1280×800 bitmap from the dgvWingCd and dgvWingCl tables. It
' first builds a 5 px grid of vertical and horizontal lines, draws the major lines and the axis
' labels, then plots each row of the two tables as a polyline across the data columns. The grid
' arrays are computed before anything else is drawn because the label positions, the scale factors
' and the legend are all read from them. Each row has its own pen and is drawn only when its flag
' cell equals 1, and a legend of the WingMach values sits to the right of the plot. The finished
' bitmap goes to SetChartImage and, when SavePic is True, is also saved as a JPEG.
Imports System.Drawing.Drawing2D

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    '****************** EXTERNAL DATA COLLECTION *********************

#Region "picWingCLvsCD Pens"
#End Region

    ''' <summary>
    ''' SavePic only controls the final JPEG write; the chart is always rebuilt and passed to
    ''' SetChartImage. The method reads blnCLFineGrid, WingNrMach, WingNrAlpha, WingMach and
    ''' lblAircraft.Text from the form.
    ''' </summary>
    Private Sub DrawCLCD(ByVal SavePic As Boolean)
        Dim AircraftName As String
        Dim XMajorGrid() As Double
        Dim YMajorGrid() As Double
        Dim bmp As Bitmap
        Dim Gr As Graphics
        Dim Cd As Double
        Dim CdNext As Double
        Dim Cl As Double
        Dim ClNext As Double
        Dim X1, X2 As Double
        Dim Y1, Y2 As Double
        Dim XPix1, XPix2 As Integer
        Dim YPix1, YPix2 As Integer
        Dim MapIndex As Integer
        Dim i As Integer
        Dim PlotBottom, PlotRight As Integer

        'Define Font
        Dim CopyrightFont As New Font(FontFamily.GenericSansSerif, 8 _
                                       , FontStyle.Regular)

        Dim ValueFont As New Font(FontFamily.GenericSansSerif, 10 _
                                       , FontStyle.Regular)

        Dim BoldFont As New Font(FontFamily.GenericSerif, 10 _
                                       , FontStyle.Bold)

        Dim TitleFont As New Font(FontFamily.GenericSansSerif, 14 _
                                       , FontStyle.Regular)

        Dim LargeFont As New Font(FontFamily.GenericSansSerif, 14 _
                                       , FontStyle.Regular)

        'Prepare bitmap
        bmp = New Bitmap(1280, 800, Imaging.PixelFormat.Format32bppPArgb)
        ' All drawing goes onto the bitmap through this Graphics object, not onto the screen; the
        ' white clear is also the background of any saved JPEG.
        Gr = Graphics.FromImage(bmp)
        Gr.Clear(Color.White)
        Gr.InterpolationMode = InterpolationMode.HighQualityBicubic

        Dim StepDivisor As Integer = 240
        ' PlotTop starts at 50 but is replaced by the top horizontal grid line (60) once the grid
        ' is built.
        Dim PlotTop As Integer = 50
        Dim PlotLeft As Integer = 100

        PlotBottom = bmp.Height - 50
        ' PlotRight is only provisional here; it is replaced by the last vertical grid line once the grid
        ' is built.
        PlotRight = bmp.Width - 50

        ' 146 vertical lines at 5 px from x = 100 give the 725 px width, and 139 horizontal lines
        ' give the 690 px height. Both counts are held as Object, so the arithmetic that uses
        ' them, such as the division by 5 below, is late bound and yields Double.
        Dim NrXGridLines As Object = 146
        Dim NrYGridLines As Object = 139

        ' The arrays have upper bounds of 146 and 139, one past the last index each loop fills, so
        ' their final slot is never written and stays 0.
        Dim XGridLines(CType(NrXGridLines, Integer)) As Integer
        Dim YGridLines(CType(NrYGridLines, Integer)) As Integer
        Dim MajorGridCounter As Integer
        Dim GridStep As Object
        Dim GridLineCounter As Integer

        ' GridStep = 800 * 0.4 / 240 ≈ 1.333, so 4 * GridStep ≈ 5.333. Because i is an Integer,
        ' each sum is rounded back (100 + 5.333 → 105, 105 + 5.333 → 110), so the lines land on
        ' whole 5 px steps: x = 100, 105, …, 825. Changing StepDivisor or the bitmap height moves
        ' every position derived from this grid.
        GridStep = bmp.Height * 0.4 / StepDivisor
        XGridLines(0) = PlotLeft
        GridLineCounter = 1
        i = (PlotLeft + 4 * GridStep)
        ' The loop stops when the counter equals the count, so index 0 (set before the loop) plus
        ' 145 more fills indices 0 to 145.
        Do While GridLineCounter <> NrXGridLines
            XGridLines(GridLineCounter) = i
            i = i + 4 * GridStep
            GridLineCounter = GridLineCounter + 1
        Loop

        ' Horizontal lines run upward from PlotBottom = 750 in the same 5 px steps, down to 750 - 138 * 5
        ' = 60.
        i = PlotBottom
        ' Unlike the X loop, index 0 is filled inside the loop, so YGridLines(0) is PlotBottom
        ' itself (750).
        GridLineCounter = 0
        Do While GridLineCounter <> NrYGridLines
            YGridLines(GridLineCounter) = i
            ' The same rounding applies here: 750 − 5.333 → 745, so the lines step by 5 px.
            i = i - 4 * GridStep
            GridLineCounter = GridLineCounter + 1
        Loop

        ' After the loop GridLineCounter is 139, so PlotTop becomes YGridLines(138) = 60. This
        ' must happen before the vertical lines are drawn, because they run up to PlotTop.
        PlotTop = YGridLines(GridLineCounter - 1)
        ' Major arrays: 146 / 5 + 2 = 31.2 gives an upper bound of 31, and 139 / 5 + 2 = 29.8
        ' gives 30. The loops fill X indices 0 to 29 and Y indices 0 to 22, and the remaining
        ' slots stay 0.
        ReDim XMajorGrid(NrXGridLines / 5 + 2)
        ReDim YMajorGrid(NrYGridLines / 5 + 2)

        MajorGridCounter = 5
        MapIndex = 0
        GridLineCounter = 0
        Do While GridLineCounter <> NrXGridLines

            If MajorGridCounter = 5 Then
                XMajorGrid(MapIndex) = XGridLines(GridLineCounter) ' Horizontal Major divisions
                Gr.DrawLine(BlackPen, XGridLines(GridLineCounter), PlotTop, XGridLines(GridLineCounter), PlotBottom)
                MapIndex = MapIndex + 1
                MajorGridCounter = 0
            Else
                ' Minor lines are drawn only when blnCLFineGrid is True. Major positions are
                ' recorded either way, so the labels and scaling do not depend on the flag.
                If blnCLFineGrid = True Then
                    Gr.DrawLine(GrayPen, XGridLines(GridLineCounter), PlotTop, XGridLines(GridLineCounter), PlotBottom)
                End If
            End If

            MajorGridCounter = MajorGridCounter + 1
            GridLineCounter = GridLineCounter + 1
        Loop

        ' PlotRight becomes 825, the right edge of the plot. The space to its right is left for the Mach
        ' legend.
        PlotRight = XGridLines(GridLineCounter - 1) ' Max Horizontal Scale Value

        ' MapIndex is reused here as the fill index for YMajorGrid.
        MapIndex = 0

        'loop for vertical major grid lines
        MajorGridCounter = 0
        GridLineCounter = 0
        ' Because the counter starts at 0 and the test is for 6, the first major line is index 6
        ' (y = 720), then 12, …, 138. So YMajorGrid(k) = 750 − 30(k + 1), 23 entries from 720 to
        ' 60. Index 0, the bottom edge, is only ever a minor line.
        Do While GridLineCounter <> NrYGridLines
            If MajorGridCounter = 6 Then
                YMajorGrid(MapIndex) = YGridLines(GridLineCounter) ' Vertical Major divisions
                ' Horizontal lines end at PlotRight, so it must already hold 825 from the vertical
                ' pass.
                Gr.DrawLine(BlackPen, PlotLeft, YGridLines(GridLineCounter), PlotRight, YGridLines(GridLineCounter))
                MapIndex = MapIndex + 1
                MajorGridCounter = 0
            Else
                If blnCLFineGrid = True Then
                    Gr.DrawLine(GrayPen, PlotLeft, YGridLines(GridLineCounter), PlotRight, YGridLines(GridLineCounter))
                End If
            End If
            MajorGridCounter = MajorGridCounter + 1
            GridLineCounter = GridLineCounter + 1
        Loop

        ' Draws the bottom axis at PlotBottom, which the loop above leaves out.
        Gr.DrawLine(BlackPen, PlotLeft, PlotBottom, PlotRight, PlotBottom)
        ' Labels sit 5 px below the axis and 5 px left of their line so they roughly centre on it.
        Gr.DrawString("0", ValueFont, Brushes.Black, PlotLeft - 5, PlotBottom + 5)

        ' XMajorGrid(k) is labelled k / 10, so these 29 labels mark CD 0.1 to 2.9 at x = 125 to
        ' 825.
        Gr.DrawString("0.1", ValueFont, Brushes.Black, XMajorGrid(1) - 5, PlotBottom + 5)
        Gr.DrawString("0.2", ValueFont, Brushes.Black, XMajorGrid(2) - 5, PlotBottom + 5)
        Gr.DrawString("0.3", ValueFont, Brushes.Black, XMajorGrid(3) - 5, PlotBottom + 5)
        Gr.DrawString("0.4", ValueFont, Brushes.Black, XMajorGrid(4) - 5, PlotBottom + 5)
        Gr.DrawString("0.5", ValueFont, Brushes.Black, XMajorGrid(5) - 5, PlotBottom + 5)
        Gr.DrawString("0.6", ValueFont, Brushes.Black, XMajorGrid(6) - 5, PlotBottom + 5)
        Gr.DrawString("0.7", ValueFont, Brushes.Black, XMajorGrid(7) - 5, PlotBottom + 5)
        Gr.DrawString("0.8", ValueFont, Brushes.Black, XMajorGrid(8) - 5, PlotBottom + 5)
        Gr.DrawString("0.9", ValueFont, Brushes.Black, XMajorGrid(9) - 5, PlotBottom + 5)
        Gr.DrawString("1.0", ValueFont, Brushes.Black, XMajorGrid(10) - 5, PlotBottom + 5)
        Gr.DrawString("1.1", ValueFont, Brushes.Black, XMajorGrid(11) - 5, PlotBottom + 5)
        Gr.DrawString("1.2", ValueFont, Brushes.Black, XMajorGrid(12) - 5, PlotBottom + 5)
        Gr.DrawString("1.3", ValueFont, Brushes.Black, XMajorGrid(13) - 5, PlotBottom + 5)
        Gr.DrawString("1.4", ValueFont, Brushes.Black, XMajorGrid(14) - 5, PlotBottom + 5)
        Gr.DrawString("1.5", ValueFont, Brushes.Black, XMajorGrid(15) - 5, PlotBottom + 5)
        Gr.DrawString("1.6", ValueFont, Brushes.Black, XMajorGrid(16) - 5, PlotBottom + 5)
        Gr.DrawString("1.7", ValueFont, Brushes.Black, XMajorGrid(17) - 5, PlotBottom + 5)
        Gr.DrawString("1.8", ValueFont, Brushes.Black, XMajorGrid(18) - 5, PlotBottom + 5)
        Gr.DrawString("1.9", ValueFont, Brushes.Black, XMajorGrid(19) - 5, PlotBottom + 5)
        Gr.DrawString("2.0", ValueFont, Brushes.Black, XMajorGrid(20) - 5, PlotBottom + 5)
        Gr.DrawString("2.1", ValueFont, Brushes.Black, XMajorGrid(21) - 5, PlotBottom + 5)
        Gr.DrawString("2.2", ValueFont, Brushes.Black, XMajorGrid(22) - 5, PlotBottom + 5)
        Gr.DrawString("2.3", ValueFont, Brushes.Black, XMajorGrid(23) - 5, PlotBottom + 5)
        Gr.DrawString("2.4", ValueFont, Brushes.Black, XMajorGrid(24) - 5, PlotBottom + 5)
        Gr.DrawString("2.5", ValueFont, Brushes.Black, XMajorGrid(25) - 5, PlotBottom + 5)
        Gr.DrawString("2.6", ValueFont, Brushes.Black, XMajorGrid(26) - 5, PlotBottom + 5)
        Gr.DrawString("2.7", ValueFont, Brushes.Black, XMajorGrid(27) - 5, PlotBottom + 5)
        Gr.DrawString("2.8", ValueFont, Brushes.Black, XMajorGrid(28) - 5, PlotBottom + 5)
        Gr.DrawString("2.9", ValueFont, Brushes.Black, XMajorGrid(29) - 5, PlotBottom + 5)


        ' "-1.6" marks the bottom edge at 750, then YMajorGrid(k) is labelled −1.4 + 0.2k, up to
        ' 3.0 at YMajorGrid(22) = 60. Negative labels start 5 px further left (x = 70 rather than
        ' 75) to make room for the minus sign.
        Gr.DrawString("-1.6", ValueFont, Brushes.Black, PlotLeft - 30, PlotBottom - 5)
        Gr.DrawString("-1.4", ValueFont, Brushes.Black, PlotLeft - 30, YMajorGrid(0) - 5)
        Gr.DrawString("-1.2", ValueFont, Brushes.Black, PlotLeft - 30, YMajorGrid(1) - 5)
        Gr.DrawString("-1.0", ValueFont, Brushes.Black, PlotLeft - 30, YMajorGrid(2) - 5)
        Gr.DrawString("-0.8", ValueFont, Brushes.Black, PlotLeft - 30, YMajorGrid(3) - 5)
        Gr.DrawString("-0.6", ValueFont, Brushes.Black, PlotLeft - 30, YMajorGrid(4) - 5)
        Gr.DrawString("-0.4", ValueFont, Brushes.Black, PlotLeft - 30, YMajorGrid(5) - 5)
        Gr.DrawString("-0.2", ValueFont, Brushes.Black, PlotLeft - 30, YMajorGrid(6) - 5)
        Gr.DrawString("0.0", ValueFont, Brushes.Black, PlotLeft - 25, YMajorGrid(7) - 5)
        Gr.DrawString("0.2", ValueFont, Brushes.Black, PlotLeft - 25, YMajorGrid(8) - 5)
        Gr.DrawString("0.4", ValueFont, Brushes.Black, PlotLeft - 25, YMajorGrid(9) - 5)
        Gr.DrawString("0.6", ValueFont, Brushes.Black, PlotLeft - 25, YMajorGrid(10) - 5)
        Gr.DrawString("0.8", ValueFont, Brushes.Black, PlotLeft - 25, YMajorGrid(11) - 5)
        Gr.DrawString("1.0", ValueFont, Brushes.Black, PlotLeft - 25, YMajorGrid(12) - 5)
        Gr.DrawString("1.2", ValueFont, Brushes.Black, PlotLeft - 25, YMajorGrid(13) - 5)
        Gr.DrawString("1.4", ValueFont, Brushes.Black, PlotLeft - 25, YMajorGrid(14) - 5)
        Gr.DrawString("1.6", ValueFont, Brushes.Black, PlotLeft - 25, YMajorGrid(15) - 5)
        Gr.DrawString("1.8", ValueFont, Brushes.Black, PlotLeft - 25, YMajorGrid(16) - 5)
        Gr.DrawString("2.0", ValueFont, Brushes.Black, PlotLeft - 25, YMajorGrid(17) - 5)
        Gr.DrawString("2.2", ValueFont, Brushes.Black, PlotLeft - 25, YMajorGrid(18) - 5)
        Gr.DrawString("2.4", ValueFont, Brushes.Black, PlotLeft - 25, YMajorGrid(19) - 5)
        Gr.DrawString("2.6", ValueFont, Brushes.Black, PlotLeft - 25, YMajorGrid(20) - 5)
        Gr.DrawString("2.8", ValueFont, Brushes.Black, PlotLeft - 25, YMajorGrid(21) - 5)
        Gr.DrawString("3.0", ValueFont, Brushes.Black, PlotLeft - 25, YMajorGrid(22) - 5)


        'loop to draw results
        Dim XScale, YScale As Double

        ' The 690 px height spans CL -1.6 to 3.0, which is 150 px per unit. Each 25 px major
        ' step is 0.1 CD, so the 725 px width spans CD 0 to 2.9, which is 250 px per unit.
        YScale = 4.6 / (PlotBottom - PlotTop)
        ' XScale = 0.1 / (125 − 100) = 0.004 CD per pixel and YScale = 4.6 / 690 ≈ 0.00667 CL per
        ' pixel. Both are units per pixel, so the pixel conversion below divides by them.
        XScale = 0.1 / (XMajorGrid(1) - XMajorGrid(0))

        ' MajorGridCounter and GridLineCounter are reused here, as the table row index and the
        ' column offset.
        For MajorGridCounter = 0 To WingNrMach - 1
            ' Each segment joins data column j to column j + 1, so WingNrAlpha points give
            ' WingNrAlpha − 1 segments. Data starts at cell index 2, and the last cell read is
            ' WingNrAlpha + 1. With fewer than two points no segment is drawn.
            For GridLineCounter = 0 To WingNrAlpha - 2

                ' CD and CL are read from the same row and cell of the two grids, so both tables
                ' must share one row and column layout. Each cell must hold a value that CDbl can
                ' convert.
                Cd = CDbl(dgvWingCd.Rows(MajorGridCounter).Cells(GridLineCounter + 2).Value)
                CdNext = CDbl(dgvWingCd.Rows(MajorGridCounter).Cells(GridLineCounter + 3).Value)
                Cl = CDbl(dgvWingCl.Rows(MajorGridCounter).Cells(GridLineCounter + 2).Value)
                ClNext = CDbl(dgvWingCl.Rows(MajorGridCounter).Cells(GridLineCounter + 3).Value)

                X1 = Cd
                X2 = CdNext
                ' Adding 1.6 maps CL = -1.6 onto the bottom axis. Lines from values outside -1.6
                ' to 3.0, or CD above 2.9, run past the grid.
                Y1 = Cl + 1.6 '>>>> offset to center plot
                Y2 = ClNext + 1.6 '>>>> offset to center plot

                'next line is to convert into pixels to plot it
                XPix1 = PlotLeft + X1 / XScale
                ' For CD 0.5 and CL 0.4, Y1 = 2.0, so XPix1 = 100 + 0.5 / 0.004 = 225 and YPix1 =
                ' 750 − 2.0 / 0.00667 = 450. That is the grid line labelled 0.4. Assigning to
                ' Integer rounds the pixel values.
                YPix1 = PlotBottom - Y1 / YScale
                XPix2 = PlotLeft + X2 / XScale
                YPix2 = PlotBottom - Y2 / YScale

                ' The row index picks both the pen and the flag. A row's segments are drawn only
                ' when column 1 of that row in dgvWingCd equals 1 (Item takes the column first,
                ' then the row). Rows 26 and above have no case and are not drawn.
                Select Case MajorGridCounter
                    Case 0
                        If dgvWingCd.Item(1, 0).Value = 1 Then Gr.DrawLine(Pen_0, XPix1, YPix1, XPix2, YPix2)
                    Case 1
                        If dgvWingCd.Item(1, 1).Value = 1 Then Gr.DrawLine(Pen_1, XPix1, YPix1, XPix2, YPix2)
                    Case 2
                        If dgvWingCd.Item(1, 2).Value = 1 Then Gr.DrawLine(Pen_2, XPix1, YPix1, XPix2, YPix2)
                    Case 3
                        If dgvWingCd.Item(1, 3).Value = 1 Then Gr.DrawLine(Pen_3, XPix1, YPix1, XPix2, YPix2)
                    Case 4
                        If dgvWingCd.Item(1, 4).Value = 1 Then Gr.DrawLine(Pen_4, XPix1, YPix1, XPix2, YPix2)
                    Case 5
                        If dgvWingCd.Item(1, 5).Value = 1 Then Gr.DrawLine(Pen_5, XPix1, YPix1, XPix2, YPix2)
                    Case 6
                        If dgvWingCd.Item(1, 6).Value = 1 Then Gr.DrawLine(Pen_6, XPix1, YPix1, XPix2, YPix2)
                    Case 7
                        If dgvWingCd.Item(1, 7).Value = 1 Then Gr.DrawLine(Pen_7, XPix1, YPix1, XPix2, YPix2)
                    Case 8
                        If dgvWingCd.Item(1, 8).Value = 1 Then Gr.DrawLine(Pen_8, XPix1, YPix1, XPix2, YPix2)
                    Case 9
                        If dgvWingCd.Item(1, 9).Value = 1 Then Gr.DrawLine(Pen_9, XPix1, YPix1, XPix2, YPix2)
                    Case 10
                        If dgvWingCd.Item(1, 10).Value = 1 Then Gr.DrawLine(Pen_10, XPix1, YPix1, XPix2, YPix2)
                    Case 11
                        If dgvWingCd.Item(1, 11).Value = 1 Then Gr.DrawLine(Pen_11, XPix1, YPix1, XPix2, YPix2)
                    Case 12
                        If dgvWingCd.Item(1, 12).Value = 1 Then Gr.DrawLine(Pen_12, XPix1, YPix1, XPix2, YPix2)
                    Case 13
                        If dgvWingCd.Item(1, 13).Value = 1 Then Gr.DrawLine(Pen_13, XPix1, YPix1, XPix2, YPix2)
                    Case 14
                        If dgvWingCd.Item(1, 14).Value = 1 Then Gr.DrawLine(Pen_14, XPix1, YPix1, XPix2, YPix2)
                    Case 15
                        If dgvWingCd.Item(1, 15).Value = 1 Then Gr.DrawLine(Pen_15, XPix1, YPix1, XPix2, YPix2)
                    Case 16
                        If dgvWingCd.Item(1, 16).Value = 1 Then Gr.DrawLine(Pen_16, XPix1, YPix1, XPix2, YPix2)
                    Case 17
                        If dgvWingCd.Item(1, 17).Value = 1 Then Gr.DrawLine(Pen_17, XPix1, YPix1, XPix2, YPix2)
                    Case 18
                        If dgvWingCd.Item(1, 18).Value = 1 Then Gr.DrawLine(Pen_18, XPix1, YPix1, XPix2, YPix2)
                    Case 19
                        If dgvWingCd.Item(1, 19).Value = 1 Then Gr.DrawLine(Pen_19, XPix1, YPix1, XPix2, YPix2)
                    Case 20
                        If dgvWingCd.Item(1, 20).Value = 1 Then Gr.DrawLine(Pen_20, XPix1, YPix1, XPix2, YPix2)
                    Case 21
                        If dgvWingCd.Item(1, 21).Value = 1 Then Gr.DrawLine(Pen_21, XPix1, YPix1, XPix2, YPix2)
                    Case 22
                        If dgvWingCd.Item(1, 22).Value = 1 Then Gr.DrawLine(Pen_22, XPix1, YPix1, XPix2, YPix2)
                    Case 23
                        If dgvWingCd.Item(1, 23).Value = 1 Then Gr.DrawLine(Pen_23, XPix1, YPix1, XPix2, YPix2)
                    Case 24
                        If dgvWingCd.Item(1, 24).Value = 1 Then Gr.DrawLine(Pen_24, XPix1, YPix1, XPix2, YPix2)
                    Case 25
                        If dgvWingCd.Item(1, 25).Value = 1 Then Gr.DrawLine(Pen_25, XPix1, YPix1, XPix2, YPix2)
                End Select

            Next GridLineCounter
        Next MajorGridCounter

        'Define Title
        Dim TextLen As Integer
        Dim XPos As Integer

        ' i is reused as the horizontal centre of the plot: (825 − 100) / 2 + 100 = 462.5, stored
        ' as 462.
        i = (PlotRight - PlotLeft) / 2 + PlotLeft

        AircraftName = lblAircraft.Text
        ' Names longer than 20 characters are cut to their first 20, and the shortened name is
        ' also passed to ProgramFile for the saved file.
        If AircraftName.Length > 20 Then AircraftName = Mid(AircraftName, 1, 20)
        Dim LabelText As String = AircraftName

        TextLen = LabelText.Length
        ' Centring treats the font size (14) as the width of one character, so a 20-character
        ' title starts 140 px left of 462, at x = 322. Real glyph widths differ, so titles are
        ' only roughly centred.
        XPos = i - TitleFont.Size * TextLen / 2
        ' The name is drawn at y = PlotTop − 50 = 10 and the subtitle at 30, both above the plot
        ' top at 60.
        Gr.DrawString(LabelText, TitleFont, Brushes.Black, XPos, PlotTop - 50)

        LabelText = "CL vs CD"
        TextLen = LabelText.Length
        XPos = i - TitleFont.Size * TextLen / 2
        Gr.DrawString(LabelText, TitleFont, Brushes.Black, XPos, PlotTop - 30)

        LabelText = "CD"
        TextLen = LabelText.Length
        XPos = i - TitleFont.Size * TextLen / 2
        ' For "CD", XPos = 462 − 14 = 448 and the text sits at y = 768, below the x-axis labels at
        ' 755.
        Gr.DrawString(LabelText, TitleFont, Brushes.Black, XPos, PlotBottom + 18)

        ' "CL" is drawn at x = 40 and roughly mid-height: 750 − 20 − 345 = 385.
        Gr.DrawString("CL", TitleFont, Brushes.Black, PlotLeft - 60, PlotBottom - 20 - (PlotBottom - PlotTop) / 2)
        ' The "Mach" heading sits at x = 845, level with the plot top, and the legend rows start
        ' 20 px below it.
        Gr.DrawString("Mach", TitleFont, Brushes.Black, PlotRight + 20, PlotTop)

        'signature
        Gr.DrawString("Created by Flight Model Manager (" + Today + ")", CopyrightFont, Brushes.Black, 5, CSng(bmp.Height - 20))

        'draw legend
        For i = 0 To WingMach.Length - 1
            ' There is one legend row per WingMach entry, spaced 20 px apart: text at y = 80 + 20i
            ' and a 40 px swatch from x = 885 to 925 at y = 90 + 20i. Legend rows do not read the
            ' flag column, so rows hidden in the plot still appear here.
            LabelText = Format(WingMach(i), "0.00")
            Gr.DrawString(LabelText, TitleFont, Brushes.Black, PlotRight + 20, (PlotTop + 20) + i * 20)
            XPix1 = PlotRight + 60
            XPix2 = PlotRight + 100
            YPix1 = (PlotTop + 30) + i * 20
            YPix2 = YPix1

            Select Case i
                Case 0
                    Gr.DrawLine(Pen_0, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_0, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 1
                    Gr.DrawLine(Pen_1, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_1, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 2
                    Gr.DrawLine(Pen_2, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_2, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 3
                    Gr.DrawLine(Pen_3, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_3, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 4
                    Gr.DrawLine(Pen_4, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_4, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 5
                    Gr.DrawLine(Pen_5, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_5, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 6
                    Gr.DrawLine(Pen_6, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_6, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 7
                    Gr.DrawLine(Pen_7, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_7, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 8
                    Gr.DrawLine(Pen_8, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_8, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 9
                    Gr.DrawLine(Pen_9, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_9, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 10
                    Gr.DrawLine(Pen_10, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_10, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 11
                    Gr.DrawLine(Pen_11, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_11, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 12
                    Gr.DrawLine(Pen_12, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_12, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 13
                    Gr.DrawLine(Pen_13, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_13, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 14
                    Gr.DrawLine(Pen_14, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_14, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 15
                    Gr.DrawLine(Pen_15, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_15, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 16
                    Gr.DrawLine(Pen_16, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_16, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 17
                    Gr.DrawLine(Pen_17, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_17, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 18
                    Gr.DrawLine(Pen_18, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_18, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 19
                    Gr.DrawLine(Pen_19, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_19, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 20
                    Gr.DrawLine(Pen_20, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_20, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 21
                    Gr.DrawLine(Pen_21, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_21, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 22
                    Gr.DrawLine(Pen_22, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_22, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 23
                    Gr.DrawLine(Pen_23, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_23, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 24
                    Gr.DrawLine(Pen_24, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_24, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
                Case 25
                    Gr.DrawLine(Pen_25, XPix1, YPix1, XPix2, YPix2)
                    Gr.DrawLine(Pen_25, XPix1, YPix1 + 2, XPix2, YPix2 + 2)
            End Select

        Next i

        ' The Graphics object and fonts are released once drawing ends. bmp is kept because it is
        ' handed to SetChartImage and may be saved afterwards.
        Gr.Dispose()
        CopyrightFont.Dispose()
        ValueFont.Dispose()
        BoldFont.Dispose()
        TitleFont.Dispose()
        LargeFont.Dispose()

        'put image in picturebox and save image
        SetChartImage(picClCd, bmp, objGraphClCd)

        If SavePic = True Then
            Dim FileName As String

            ' The path is built from the possibly truncated aircraft name plus the "_CLvsCD.jpg"
            ' suffix, so two names that share their first 20 characters produce the same file
            ' name.
            FileName = ProgramFile(AircraftName, "_CLvsCD.jpg")
            bmp.Save(FileName, Imaging.ImageFormat.Jpeg)
        End If

    End Sub

End Class
