' Draws the afterburner fuel flow against Mach chart onto an 800 by 1380 bitmap, shows it through
' SetChartImage in picFF_AB, and can also save it as a JPEG. DrawFF_AB first builds pixel
' positions for a fixed grid running from Mach 0 to 2.4 across and from 0 to 100000 lb/h upward.
' It draws the major lines and the optional fine lines, then writes hard-coded axis labels at the
' stored major positions. It then reads each altitude row of dgvFuelFlow3, pairs neighbouring fuel
' flow cells with ThrustMach entries, and draws one segment per pair in that row's pen when the
' row's flag cell equals 1. Last, it adds the titles and an altitude legend built from ThrustAlt,
' and releases the Graphics and fonts it created.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Environment
Imports F4Utils
Imports F4Utils.Terrain
Imports Un4seen.Bass

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    'Thrust chart

#Region "DECLARATIONS"

    ' Pens used to draw the grid and the chart lines.

#End Region

    ''' <summary>
    ''' SavePic only decides whether the finished bitmap is also written to disk; the chart is set
    ''' on screen either way. The method reads form state (dgvFuelFlow3, ThrustMach, ThrustNrMach,
    ''' ThrustNrAlt, ThrustAlt, blnCLFineGrid, lblAircraft, BlackPen, GrayPen and Pen_0 to Pen_25),
    ''' so these must be filled before it is called.
    ''' </summary>
    Private Sub DrawFF_AB(ByVal SavePic As Boolean)
        'General purpose drawing
        Const StepDivisor As Integer = 520 'grid height in pixels
        ' Left edge of the grid in pixels. Mach positions are measured from it, and the Y labels
        ' are placed 35 to 47 px to its left.
        Const intStartX As Integer = 140
        ' Top of the grid. It is known only after the Y tick positions are built, and it is 130
        ' with the current bitmap height.
        Dim intStartY As Integer
        Dim intLinePos, intEndY, intEndX As Integer

        Dim intTickNrX As Object
        Dim intTickNrY As Object
        Dim intTickCtX As Integer
        ' These counters are reused by the grid, plot and legend loops, and each loop resets the
        ' counters it needs before it starts.
        Dim intCtX, intLtX, intCtY As Integer

        Dim aryTickX() As Integer
        Dim aryTickY() As Integer
        Dim aryX() As Double
        Dim aryY() As Double

        'Aircraft name, at most 20 characters
        Dim FMLabel As String

        Dim TickStep As Object 'grid tick spacing
        ' YScale and XScale are used by dividing: pixel offset = data value / scale.
        Dim YScale As Double 'FuelFlow per pixel
        Dim XScale As Double 'Mach per pixel
        Dim FF0 As Double 'FuelFlow at first Mach
        Dim FF1 As Double 'FuelFlow at second Mach
        Dim MachX0, MachX1 As Double
        'Labelling
        Dim LabelX As Integer
        ' These are reused twice: first as the end points of each plotted segment, then as the end
        ' points of each legend stroke.
        Dim LabelX1, LabelY1, LabelX2, LabelY2 As Integer
        Dim LabelText As String
        Dim LabelLength As Integer


        'Fonts
        Dim readFont8 As Font = New System.Drawing.Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular)
        Dim readFont10 As Font = New System.Drawing.Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        Dim readFont10b As Font = New System.Drawing.Font(FontFamily.GenericSerif, 10, FontStyle.Bold)
        Dim readFontTitle As Font = New System.Drawing.Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        Dim readFontLarge As Font = New System.Drawing.Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)

        'Create the Drawing surface
        Dim bmpSketch As Bitmap = New Bitmap(800, 1380, Imaging.PixelFormat.Format32bppPArgb) '<- Best quality
        ' All drawing below goes to this Graphics on bmpSketch. Both exit paths dispose it.
        Dim grSketch As Graphics = Graphics.FromImage(bmpSketch)

        'Quality settings
        grSketch.Clear(Color.White)
        grSketch.InterpolationMode = InterpolationMode.HighQualityBicubic

        'Are we 'drawing' an empty grid?
        If dgvFuelFlow3.Rows.Count = 0 Then
            ' With no rows there is nothing to plot, so the plain white bitmap is shown and the
            ' Graphics and fonts are released before leaving. No grid or labels are drawn in this
            ' case.
            SetChartImage(picFF_AB, bmpSketch, objGraphFF3)
            grSketch.Dispose()
            readFont8.Dispose()
            readFont10.Dispose()
            readFont10b.Dispose()
            readFontTitle.Dispose()
            readFontLarge.Dispose()
            Exit Sub
        End If

#Region "DRAW LABELLED GRID"
        ' intEndY = 1330 is the bottom of the grid and the zero fuel flow line.
        intEndY = bmpSketch.Height - 50
        intEndX = bmpSketch.Width - 50


        '<<< GRID DIMENSIONING >>>'

        intTickNrX = 121
        ' There are 121 vertical ticks (indexes 0 to 120) and 301 horizontal ticks (indexes 0 to
        ' 300). The loops below stop when their counter reaches these totals.
        intTickNrY = 301

        ' ReDim takes upper bounds of 121 and 301, so each array keeps one slot past the last tick
        ' that gets filled.
        ReDim aryTickX(intTickNrX)
        ReDim aryTickY(intTickNrY)

        'Compute AxisX grid positions (vertical Mach lines)
        ' TickStep is 502 / 520, about 0.965, so 4 * TickStep is about 3.86 px. intLinePos is an Integer, though, and
        ' each sum is rounded, so every step lands exactly 4 px further on: 140, 144 ... 620.
        ' Changing the bitmap height changes this step and moves every grid position with it.
        TickStep = (bmpSketch.Height * 0.4 - 50) / StepDivisor

        ' Index 0 is the left edge itself. The loop fills indexes 1 to 120 and ends at 140 + 120 *
        ' 4 = 620.
        aryTickX(0) = intStartX
        intTickCtX = 1
        intLinePos = intStartX + 4 * TickStep
        Do While intTickCtX <> intTickNrX
            aryTickX(intTickCtX) = intLinePos
            intLinePos = intLinePos + 4 * TickStep
            intTickCtX = intTickCtX + 1
        Loop

        'Compute AxisY grid positions (horizontal FuelFlow lines)
        intLinePos = intEndY

        ' Y positions run upward from the bottom line. Index 0 is 1330 and each index is 4 px
        ' higher, so index 300 is 1330 - 1200 = 130.
        intTickCtX = 0
        Do While intTickCtX <> intTickNrY
            aryTickY(intTickCtX) = intLinePos

            intLinePos = intLinePos - 4 * TickStep
            intTickCtX = intTickCtX + 1
        Loop

        ' intTickCtX is now 301, so this takes the last tick, 130, as the grid top. The vertical
        ' lines drawn next run from it down to intEndY.
        intStartY = aryTickY(intTickCtX - 1)

        'Label positions for both axes
        ReDim aryX(intTickNrX / 5 + 2)
        ' The bounds come to 121 / 5 + 2 = 26.2 and 301 / 5 + 2 = 62.2, which become 26 and 62.
        ' The major-line loops fill only indexes 0 to 24 and 0 to 49.
        ReDim aryY(intTickNrY / 5 + 2)

        ' intCtX starts at 5, so the first tick (the left edge at 140) counts as a major line.
        ' After that, ticks 5, 10 ... 120 are major. This gives 25 entries, from aryX(0) = 140 to
        ' aryX(24) = 620, 20 px apart.
        intCtX = 5
        intLtX = 0
        intTickCtX = 0

        'Labelling graph'
        'Draw AxisX lines
        Do While intTickCtX <> intTickNrX

            If intCtX = 5 Then
                aryX(intLtX) = aryTickX(intTickCtX)
                grSketch.DrawLine(BlackPen, aryTickX(intTickCtX), intStartY, aryTickX(intTickCtX), intEndY)
                intLtX = intLtX + 1
                intCtX = 0
            Else
                ' Ticks between major lines are drawn in gray only when blnCLFineGrid is set;
                ' otherwise they are left blank.
                If blnCLFineGrid Then

                    'Drawing grey grid
                    grSketch.DrawLine(GrayPen, aryTickX(intTickCtX), intStartY, aryTickX(intTickCtX), intEndY)
                End If
            End If

            ' The counter is incremented after a reset as well, so the next major line comes
            ' exactly 5 ticks later.
            intCtX = intCtX + 1
            intTickCtX = intTickCtX + 1
        Loop

        ' intEndX becomes 620, the right edge of the grid and the position of Mach 2.4. This replaces
        ' the 750 set above.
        intEndX = aryTickX(intTickCtX - 1)

        'Draw AxisY lines
        intLtX = 0
        ' Here the counter starts at 0 and the test is for 6. Index 0, the bottom line, is
        ' therefore not major, which is why the zero axis is drawn in black separately below.
        ' Major lines fall on indexes 6, 12 ... 300, giving aryY(k) = 1330 - 24 * (k + 1), from
        ' 1306 up to aryY(49) = 130.
        intCtX = 0
        intTickCtX = 0
        Do While intTickCtX <> intTickNrY

            If intCtX = 6 Then
                aryY(intLtX) = aryTickY(intTickCtX)
                ' Horizontal lines run from intStartX to intEndX, which now holds 620, so they end
                ' at the last Mach line.
                grSketch.DrawLine(BlackPen, intStartX, aryTickY(intTickCtX), intEndX, aryTickY(intTickCtX))
                intLtX = intLtX + 1
                intCtX = 0
            Else
                If blnCLFineGrid Then
                    'Drawing grey grid
                    grSketch.DrawLine(GrayPen, intStartX, aryTickY(intTickCtX), intEndX, aryTickY(intTickCtX))
                End If
            End If
            intCtX = intCtX + 1
            intTickCtX = intTickCtX + 1
        Loop

        'Drawing zero axis for AxisY
        grSketch.DrawLine(BlackPen, intStartX, intEndY, intEndX, intEndY)

        'LABELLING GRAPH
        grSketch.DrawString("0.0", readFont10, Brushes.Black, intStartX - 5, intEndY + 5)
        ' Each label is fixed text placed at every second major line, aryX(2 * k) for Mach 0.2 *
        ' k. The labels stay correct only while Mach 2.4 spans intEndX - intStartX.
        grSketch.DrawString("0.2", readFont10, Brushes.Black, aryX(2) - 5, intEndY + 5)
        grSketch.DrawString("0.4", readFont10, Brushes.Black, aryX(4) - 5, intEndY + 5)
        grSketch.DrawString("0.6", readFont10, Brushes.Black, aryX(6) - 5, intEndY + 5)
        grSketch.DrawString("0.8", readFont10, Brushes.Black, aryX(8) - 5, intEndY + 5)
        grSketch.DrawString("1.0", readFont10, Brushes.Black, aryX(10) - 5, intEndY + 5)
        grSketch.DrawString("1.2", readFont10, Brushes.Black, aryX(12) - 5, intEndY + 5)
        grSketch.DrawString("1.4", readFont10, Brushes.Black, aryX(14) - 5, intEndY + 5)
        grSketch.DrawString("1.6", readFont10, Brushes.Black, aryX(16) - 5, intEndY + 5)
        grSketch.DrawString("1.8", readFont10, Brushes.Black, aryX(18) - 5, intEndY + 5)
        grSketch.DrawString("2.0", readFont10, Brushes.Black, aryX(20) - 5, intEndY + 5)
        grSketch.DrawString("2.2", readFont10, Brushes.Black, aryX(22) - 5, intEndY + 5)
        grSketch.DrawString("2.4", readFont10, Brushes.Black, aryX(24) - 5, intEndY + 5)

        grSketch.DrawString("0", readFont10, Brushes.Black, intStartX - 10, intEndY - 5)
        ' The label at aryY(k) reads 2000 * (k + 1). The text is raised 5 px to centre it on its
        ' line. Because the strings are fixed, changing the 100000 top or the 6-tick spacing means
        ' changing every one of them.
        grSketch.DrawString("2000", readFont10, Brushes.Black, intStartX - 35, aryY(0) - 5)
        grSketch.DrawString("4000", readFont10, Brushes.Black, intStartX - 35, aryY(1) - 5)
        grSketch.DrawString("6000", readFont10, Brushes.Black, intStartX - 35, aryY(2) - 5)
        grSketch.DrawString("8000", readFont10, Brushes.Black, intStartX - 35, aryY(3) - 5)
        ' Five-digit labels start 42 px left of the grid and the six-digit one starts 47 px left,
        ' so the ends of the numbers line up near the axis.
        grSketch.DrawString("10000", readFont10, Brushes.Black, intStartX - 42, aryY(4) - 5)
        grSketch.DrawString("12000", readFont10, Brushes.Black, intStartX - 42, aryY(5) - 5)
        grSketch.DrawString("14000", readFont10, Brushes.Black, intStartX - 42, aryY(6) - 5)
        grSketch.DrawString("16000", readFont10, Brushes.Black, intStartX - 42, aryY(7) - 5)
        grSketch.DrawString("18000", readFont10, Brushes.Black, intStartX - 42, aryY(8) - 5)
        grSketch.DrawString("20000", readFont10, Brushes.Black, intStartX - 42, aryY(9) - 5)
        grSketch.DrawString("22000", readFont10, Brushes.Black, intStartX - 42, aryY(10) - 5)
        grSketch.DrawString("24000", readFont10, Brushes.Black, intStartX - 42, aryY(11) - 5)
        grSketch.DrawString("26000", readFont10, Brushes.Black, intStartX - 42, aryY(12) - 5)
        grSketch.DrawString("28000", readFont10, Brushes.Black, intStartX - 42, aryY(13) - 5)
        grSketch.DrawString("30000", readFont10, Brushes.Black, intStartX - 42, aryY(14) - 5)
        grSketch.DrawString("32000", readFont10, Brushes.Black, intStartX - 42, aryY(15) - 5)
        grSketch.DrawString("34000", readFont10, Brushes.Black, intStartX - 42, aryY(16) - 5)
        grSketch.DrawString("36000", readFont10, Brushes.Black, intStartX - 42, aryY(17) - 5)
        grSketch.DrawString("38000", readFont10, Brushes.Black, intStartX - 42, aryY(18) - 5)
        grSketch.DrawString("40000", readFont10, Brushes.Black, intStartX - 42, aryY(19) - 5)
        grSketch.DrawString("42000", readFont10, Brushes.Black, intStartX - 42, aryY(20) - 5)
        grSketch.DrawString("44000", readFont10, Brushes.Black, intStartX - 42, aryY(21) - 5)
        grSketch.DrawString("46000", readFont10, Brushes.Black, intStartX - 42, aryY(22) - 5)
        grSketch.DrawString("48000", readFont10, Brushes.Black, intStartX - 42, aryY(23) - 5)
        grSketch.DrawString("50000", readFont10, Brushes.Black, intStartX - 42, aryY(24) - 5)
        grSketch.DrawString("52000", readFont10, Brushes.Black, intStartX - 42, aryY(25) - 5)
        grSketch.DrawString("54000", readFont10, Brushes.Black, intStartX - 42, aryY(26) - 5)
        grSketch.DrawString("56000", readFont10, Brushes.Black, intStartX - 42, aryY(27) - 5)
        grSketch.DrawString("58000", readFont10, Brushes.Black, intStartX - 42, aryY(28) - 5)
        grSketch.DrawString("60000", readFont10, Brushes.Black, intStartX - 42, aryY(29) - 5)
        grSketch.DrawString("62000", readFont10, Brushes.Black, intStartX - 42, aryY(30) - 5)
        grSketch.DrawString("64000", readFont10, Brushes.Black, intStartX - 42, aryY(31) - 5)
        grSketch.DrawString("66000", readFont10, Brushes.Black, intStartX - 42, aryY(32) - 5)
        grSketch.DrawString("68000", readFont10, Brushes.Black, intStartX - 42, aryY(33) - 5)
        grSketch.DrawString("70000", readFont10, Brushes.Black, intStartX - 42, aryY(34) - 5)
        grSketch.DrawString("72000", readFont10, Brushes.Black, intStartX - 42, aryY(35) - 5)
        grSketch.DrawString("74000", readFont10, Brushes.Black, intStartX - 42, aryY(36) - 5)
        grSketch.DrawString("76000", readFont10, Brushes.Black, intStartX - 42, aryY(37) - 5)
        grSketch.DrawString("78000", readFont10, Brushes.Black, intStartX - 42, aryY(38) - 5)
        grSketch.DrawString("80000", readFont10, Brushes.Black, intStartX - 42, aryY(39) - 5)
        grSketch.DrawString("82000", readFont10, Brushes.Black, intStartX - 42, aryY(40) - 5)
        grSketch.DrawString("84000", readFont10, Brushes.Black, intStartX - 42, aryY(41) - 5)
        grSketch.DrawString("86000", readFont10, Brushes.Black, intStartX - 42, aryY(42) - 5)
        grSketch.DrawString("88000", readFont10, Brushes.Black, intStartX - 42, aryY(43) - 5)
        grSketch.DrawString("90000", readFont10, Brushes.Black, intStartX - 42, aryY(44) - 5)
        grSketch.DrawString("92000", readFont10, Brushes.Black, intStartX - 42, aryY(45) - 5)
        grSketch.DrawString("94000", readFont10, Brushes.Black, intStartX - 42, aryY(46) - 5)
        grSketch.DrawString("96000", readFont10, Brushes.Black, intStartX - 42, aryY(47) - 5)
        grSketch.DrawString("98000", readFont10, Brushes.Black, intStartX - 42, aryY(48) - 5)
        ' 100000 sits at aryY(49) = 130, the top grid line, and matches the 100000 used for YScale
        ' below.
        grSketch.DrawString("100000", readFont10, Brushes.Black, intStartX - 47, aryY(49) - 5)

        '<< PLOTTING DATA ON GRID >>' 
        'The unit of measure used is lb per hour per pixel
        YScale = 100000 / (intEndY - intStartY)
        'The unit of measure is mach per pixel
        XScale = 2.4 / (intEndX - intStartX)
        ' The grid is 1200 px tall and 480 px wide, so YScale is 100000 / 1200, about 83.3 lb/h
        ' per pixel, and XScale is 2.4 / 480 = 0.005 Mach per pixel. This matches the fixed axis
        ' labels: 24 px per 2000 lb/h and 20 px per 0.1 Mach.
        For intCtY = 0 To ThrustNrAlt - 1
            ' Each row is one altitude and is drawn as ThrustNrMach - 1 joined segments, where
            ' segment i links Mach column i to column i + 1. The grid must have at least
            ' ThrustNrAlt rows, with fuel flow cells 2 to ThrustNrMach + 1 in each row.
            For intCtX = 0 To ThrustNrMach - 2

                ' Fuel flow values start at cell 2, so Mach index i maps to cell i + 2. Each cell
                ' value is turned into a String before conversion.
                LabelText = dgvFuelFlow3.Rows(intCtY).Cells(intCtX + 2).Value
                FF0 = Convert.ToDouble(LabelText)
                LabelText = dgvFuelFlow3.Rows(intCtY).Cells(intCtX + 3).Value
                FF1 = Convert.ToDouble(LabelText)

                ' ThrustMach(i) supplies the Mach value for fuel flow cell i + 2, so it needs at
                ' least ThrustNrMach entries.
                MachX0 = ThrustMach(intCtX)
                MachX1 = ThrustMach(intCtX + 1)

                ' Pixel X is the left edge plus Mach divided by 0.005 Mach per pixel. For example,
                ' Mach 0.9 gives 140 + 180 = 320. The Double result is rounded when it is stored
                ' in the Integer.
                LabelX1 = intStartX + (MachX0 / XScale)
                ' Y grows downward, so fuel flow is measured up from the bottom line. For example,
                ' 12000 lb/h gives 1330 - 12000 / 83.33 = 1330 - 144 = 1186. Nothing here limits
                ' the values, so fuel flow above 100000 or Mach above 2.4 lands outside the grid
                ' edges.
                LabelY1 = intEndY - (FF0 / YScale)

                LabelX2 = intStartX + (MachX1 / XScale)
                LabelY2 = intEndY - (FF1 / YScale)

                ' The row index picks both the pen and the flag. Column 1 of the same row
                ' (DataGridView indexes by column, then row) must equal 1 for the segment to be
                ' drawn. Rows past 25 fall to Case Else and are never plotted.
                Select Case intCtY
                    Case 0
                        If dgvFuelFlow3(1, 0).Value = 1 Then
                            grSketch.DrawLine(Pen_0, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 1
                        If dgvFuelFlow3(1, 1).Value = 1 Then
                            grSketch.DrawLine(Pen_1, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 2
                        If dgvFuelFlow3(1, 2).Value = 1 Then
                            grSketch.DrawLine(Pen_2, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 3
                        If dgvFuelFlow3(1, 3).Value = 1 Then
                            grSketch.DrawLine(Pen_3, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 4
                        If dgvFuelFlow3(1, 4).Value = 1 Then
                            grSketch.DrawLine(Pen_4, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 5
                        If dgvFuelFlow3(1, 5).Value = 1 Then
                            grSketch.DrawLine(Pen_5, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 6
                        If dgvFuelFlow3(1, 6).Value = 1 Then
                            grSketch.DrawLine(Pen_6, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 7
                        If dgvFuelFlow3(1, 7).Value = 1 Then
                            grSketch.DrawLine(Pen_7, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 8
                        If dgvFuelFlow3(1, 8).Value = 1 Then
                            grSketch.DrawLine(Pen_8, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 9
                        If dgvFuelFlow3(1, 9).Value = 1 Then
                            grSketch.DrawLine(Pen_9, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 10
                        If dgvFuelFlow3(1, 10).Value = 1 Then
                            grSketch.DrawLine(Pen_10, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 11
                        If dgvFuelFlow3(1, 11).Value = 1 Then
                            grSketch.DrawLine(Pen_11, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 12
                        If dgvFuelFlow3(1, 12).Value = 1 Then
                            grSketch.DrawLine(Pen_12, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 13
                        If dgvFuelFlow3(1, 13).Value = 1 Then
                            grSketch.DrawLine(Pen_13, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 14
                        If dgvFuelFlow3(1, 14).Value = 1 Then
                            grSketch.DrawLine(Pen_14, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 15
                        If dgvFuelFlow3(1, 15).Value = 1 Then
                            grSketch.DrawLine(Pen_15, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 16
                        If dgvFuelFlow3(1, 16).Value = 1 Then
                            grSketch.DrawLine(Pen_16, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 17
                        If dgvFuelFlow3(1, 17).Value = 1 Then
                            grSketch.DrawLine(Pen_17, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 18
                        If dgvFuelFlow3(1, 18).Value = 1 Then
                            grSketch.DrawLine(Pen_18, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 19
                        If dgvFuelFlow3(1, 19).Value = 1 Then
                            grSketch.DrawLine(Pen_19, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 20
                        If dgvFuelFlow3(1, 20).Value = 1 Then
                            grSketch.DrawLine(Pen_20, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 21
                        If dgvFuelFlow3(1, 21).Value = 1 Then
                            grSketch.DrawLine(Pen_21, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 22
                        If dgvFuelFlow3(1, 22).Value = 1 Then
                            grSketch.DrawLine(Pen_22, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 23
                        If dgvFuelFlow3(1, 23).Value = 1 Then
                            grSketch.DrawLine(Pen_23, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 24
                        If dgvFuelFlow3(1, 24).Value = 1 Then
                            grSketch.DrawLine(Pen_24, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case 25
                        If dgvFuelFlow3(1, 25).Value = 1 Then
                            grSketch.DrawLine(Pen_25, LabelX1, LabelY1, LabelX2, LabelY2)
                        End If
                    Case Else
                End Select
            Next intCtX
        Next intCtY

        'HEADER
        Dim intHeaderTextX As Integer = ((intEndX - intStartX) / 2 + intStartX)

        'How long should FMLabel be?
        FMLabel = lblAircraft.Text
        ' Names longer than 20 characters are cut to their first 20 (Mid counts from 1). The same
        ' cut name is used for the saved file name.
        If FMLabel.Length > 20 Then FMLabel = Mid(FMLabel, 1, 20)

        'Start the graph Text
        'Measuring string size
        LabelText = FMLabel
        LabelLength = LabelText.Length

        'AIRCRAFT NAME
        LabelX = intHeaderTextX - (readFontTitle.Size * LabelLength / 2)
        ' LabelX estimates the text width as font size times character count and moves half of it
        ' left of the grid centre, 380. A 20-character name starts at 380 - 14 * 20 / 2 = 240. The
        ' title sits 60 px above the grid top, at y = 70.
        grSketch.DrawString(LabelText, readFontTitle, Brushes.Black, LabelX, intStartY - 60)

        'What graph is it
        LabelText = "AB FuelFlow vs Mach"
        LabelLength = LabelText.Length

        ' This subtitle and the Mach caption below are centred with fixed offsets rather than
        ' measured widths, so changing their text or font needs these offsets adjusted by hand.
        LabelX = intHeaderTextX - 80
        grSketch.DrawString(LabelText, readFontTitle, Brushes.Black, LabelX, intStartY - 30)

        'Mach header
        LabelText = "Mach"
        LabelLength = LabelText.Length

        LabelX = intHeaderTextX - 20
        ' The Mach caption goes 18 px below the zero line, under the Mach numbers written at
        ' intEndY + 5.
        grSketch.DrawString(LabelText, readFontTitle, Brushes.Black, LabelX, intEndY + 18)

        'FuelFlow Text
        grSketch.DrawString("FuelFlow", readFontTitle, Brushes.Black, intStartX - 130, intEndY - 20 - (intEndY - intStartY) / 2)
        ' The two caption lines sit 20 px apart around the vertical middle of the grid (1330 - 600
        ' = 730), starting at x = 10, which is 130 px left of the grid.
        grSketch.DrawString("lbs/hour", readFontTitle, Brushes.Black, intStartX - 130, intEndY - (intEndY - intStartY) / 2)

        'Altitude Text
        grSketch.DrawString("Alt", readFontTitle, Brushes.Black, 630, intStartY)

        'Creator
        grSketch.DrawString("Created by Flight Model Manager (" & Date.Today & ")", readFont8, Brushes.Black, 5, bmpSketch.Height - 20)

        '----------------------
        'Drawing ruler
        For intCtY = 0 To ThrustAlt.Length - 1
            ' Each ThrustAlt entry gets a text row at x = 630, just right of the 620 grid edge,
            ' starting 20 px below the grid top and 20 px apart. The count here comes from
            ' ThrustAlt.Length, not from the ThrustNrAlt used when plotting.
            grSketch.DrawString(ThrustAlt(intCtY), readFontTitle, Brushes.Black, 630, intStartY + 20 + (intCtY * 20))

            ' The sample stroke spans x = 690 to 730, to the right of the altitude text.
            LabelX1 = 690
            LabelX2 = 730

            ' The stroke sits 10 px below the top of its text row, so row 0 is at 130 + 30 = 160.
            LabelY1 = intStartY + 30 + (intCtY * 20)
            LabelY2 = LabelY1

            ' Every legend row gets its pen sample whatever its column 1 flag says, so hidden rows
            ' still appear here. Entries past 25 get text but no stroke.
            Select Case intCtY
                Case 0
                    grSketch.DrawLine(Pen_0, LabelX1, LabelY1, LabelX2, LabelY2)
                    ' A second stroke 2 px lower makes each legend swatch thicker than a single
                    ' chart line.
                    grSketch.DrawLine(Pen_0, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 1
                    grSketch.DrawLine(Pen_1, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_1, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 2
                    grSketch.DrawLine(Pen_2, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_2, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 3
                    grSketch.DrawLine(Pen_3, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_3, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 4
                    grSketch.DrawLine(Pen_4, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_4, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 5
                    grSketch.DrawLine(Pen_5, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_5, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 6
                    grSketch.DrawLine(Pen_6, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_6, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 7
                    grSketch.DrawLine(Pen_7, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_7, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 8
                    grSketch.DrawLine(Pen_8, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_8, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 9
                    grSketch.DrawLine(Pen_9, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_9, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 10
                    grSketch.DrawLine(Pen_10, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_10, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 11
                    grSketch.DrawLine(Pen_11, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_11, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 12
                    grSketch.DrawLine(Pen_12, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_12, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 13
                    grSketch.DrawLine(Pen_13, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_13, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 14
                    grSketch.DrawLine(Pen_14, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_14, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 15
                    grSketch.DrawLine(Pen_15, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_15, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 16
                    grSketch.DrawLine(Pen_16, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_16, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 17
                    grSketch.DrawLine(Pen_17, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_17, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 18
                    grSketch.DrawLine(Pen_18, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_18, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 19
                    grSketch.DrawLine(Pen_19, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_19, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 20
                    grSketch.DrawLine(Pen_20, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_20, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 21
                    grSketch.DrawLine(Pen_21, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_21, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 22
                    grSketch.DrawLine(Pen_22, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_22, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 23
                    grSketch.DrawLine(Pen_23, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_23, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 24
                    grSketch.DrawLine(Pen_24, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_24, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case 25
                    grSketch.DrawLine(Pen_25, LabelX1, LabelY1, LabelX2, LabelY2)
                    grSketch.DrawLine(Pen_25, LabelX1, LabelY1 + 2, LabelX2, LabelY2 + 2)
                Case Else
            End Select
        Next intCtY

        ' bmpSketch is passed to SetChartImage with objGraphFF3 and is not disposed in this
        ' method. The same bitmap is saved below, so it has to stay usable after this call.
        SetChartImage(picFF_AB, bmpSketch, objGraphFF3)

        'Saving picture
        '************
        If SavePic = True Then
            Dim savePath As String
            ' The save runs after all drawing is done, so the file holds the same image that was
            ' just set on screen.
            savePath = ProgramFile(FMLabel, "_AB_FFvsMach.jpg")

            ' JPEG stores no alpha, so the 32bpp premultiplied bitmap is written as plain colour
            ' over its white background.
            bmpSketch.Save(savePath, System.Drawing.Imaging.ImageFormat.Jpeg)
        End If

        ' This is the same clean-up as the empty-grid exit: the Graphics and the five fonts are
        ' released, but the bitmap is not.
        grSketch.Dispose()
        readFont8.Dispose()
        readFont10.Dispose()
        readFont10b.Dispose()
        readFontTitle.Dispose()
        readFontLarge.Dispose()
#End Region
    End Sub

End Class
