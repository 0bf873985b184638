' Renders a lift-versus-angle-of-attack chart as a 1200x800 bitmap. It draws a grid with axis
' labels, then one line series per Mach row of the dgvLift grid, then titles and a Mach legend.
' The finished bitmap goes to SetChartImage and can also be saved as a JPEG. The order of steps
' matters: the grid pass fixes the pixel arrays and redefines minY and maxX, and the labels, scale
' factors, curves and legend all read those results. The method also reads form state it does not
' own: WingNrMach, WingNrAlpha, WingAlpha, WingMach, blnCLFineGrid, dgvLift and the shared pens.
Imports System.Math
Imports FlightModelManager.ParseData
Imports Bass.Net
Imports System.Drawing

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the whole chart from the current grid contents on each call; when SavePic is True
    ''' the same bitmap is also written to disk after it is displayed.
    ''' </summary>
    Private Sub DrawLift(ByVal SavePic As Boolean)

        ' draw the diagram
        Dim copyrightFont, boldFont, titleFont, largeFont As Font
        Dim valueFont As Font

        ' All five fonts are disposed near the end of the method, after the last DrawString that
        ' could use them.
        copyrightFont = New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular)
        valueFont = New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        boldFont = New Font(FontFamily.GenericSerif, 10, FontStyle.Bold)
        titleFont = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        largeFont = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)

        ' Every pixel position below assumes this 1200x800 size, because maxY, maxX, gridStep and
        ' the footer all derive from Height and Width.
        Dim bmpLift As New Bitmap(1200, 800, Imaging.PixelFormat.Format32bppPArgb)
        Dim g As Graphics = Graphics.FromImage(bmpLift)
        g.Clear(Color.White)
        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

        'min ypos, min xpos, max ypos, max xpos
        Dim minY As Integer = 200
        ' zeroX is the left plot edge in pixels, and it is where an angle of -30 lands after the
        ' +30 shift applied to each data point.
        Dim zeroX = 100

        Dim maxY As Integer = bmpLift.Height - 50
        Dim maxX As Integer = bmpLift.Width - 50

        ' Both counts are typed Object, so arithmetic on them, as in the ReDim bounds below, is
        ' late-bound; xPos gets slots 0 to 121 and yPos gets slots 0 to 139.
        Dim nhgridlines As Object = 121
        Dim nvgridlines As Object = 139
        Dim xPos(nhgridlines) As Integer
        Dim yPos(nvgridlines) As Integer

        Dim i, ip, ipt As Integer
        Dim gridStep As Double
        Dim xmax, ymax As Double
        Dim xLbl(), yLbl() As Double

        xmax = 120
        ymax = 230000

        ' gridStep = (800 * 0.4 - 50) / 200 = 1.35, so each grid step is 4 * 1.35 = 5.4 px. Storing
        ' into the Integer arrays rounds every step to 5 px, giving xPos(i) = 100 + 5i and yPos(i)
        ' = 750 - 5i.
        gridStep = (bmpLift.Height * 0.4 - 50) / (minY)
        xPos(0) = zeroX

        ' Fills xPos(1) to xPos(120) at 5 px steps, so the rightmost filled column is 100 + 600 =
        ' 700.
        For i = 1 To nhgridlines - 1
            xPos(i) = xPos(i - 1) + 4 * (gridStep)
        Next

        ip = maxY
        ' Fills yPos(0) = 750 at the bottom up to yPos(138) = 750 - 690 = 60 at the top.
        For i = 0 To nvgridlines - 1
            yPos(i) = ip
            ip = ip - 4 * (gridStep)
        Next

        ' After the loop i is 139, so this reads yPos(138) = 60; minY changes here from the 200
        ' used in gridStep to the actual top edge of the grid.
        minY = yPos(i - 1)


        ' The bounds 121/5+2 and 139/5+2 convert to 26 and 30; the loops below fill only xLbl(0 to
        ' 24) and yLbl(0 to 22).
        ReDim xLbl(nhgridlines / 5 + 2), yLbl(Nvgridlines / 5 + 2)

        ' ipt starts at 5 so that column i = 0 is already a major line; the majors then fall at i
        ' = 0, 5, ..., 120, giving xLbl(k) = 100 + 25k and 25 black columns.
        ipt = 5
        ip = 0
        For i = 0 To nhgridlines - 1
            If ipt = 5 Then
                xLbl(ip) = xPos(i)
                g.DrawLine(BlackPen, xPos(i), minY, xPos(i), maxY)
                ip = ip + 1
                ipt = 0
            Else
                ' Columns between the majors are drawn in gray only when the fine grid option is
                ' on; otherwise they are left blank.
                If blnCLFineGrid Then
                    g.DrawLine(GrayPen, xPos(i), minY, xPos(i), maxY)
                End If
            End If
            ipt = ipt + 1
        Next
        ' The loop exits with i = 121, so maxX becomes xPos(120) = 700, the right edge used by the
        ' horizontal lines, the x scale and the legend.
        maxX = xPos(i - 1)

        ip = 0
        ' Here ipt starts at 0, so the first major row is i = 6 rather than 0; majors fall at i =
        ' 6, 12, ..., 138, giving yLbl(k) = 720 - 30k with yLbl(22) = 60 = minY. The bottom row at
        ' 750 is drawn by the axis line that follows.
        ipt = 0
        For i = 0 To nvgridlines - 1
            If ipt = 6 Then
                yLbl(ip) = yPos(i)
                g.DrawLine(BlackPen, zeroX, yPos(i), maxX, yPos(i))
                ip = ip + 1
                ipt = 0
            Else
                If blnCLFineGrid Then
                    g.DrawLine(GrayPen, zeroX, yPos(i), maxX, yPos(i))
                End If
            End If
            ipt = ipt + 1
        Next

        'Draw the y=0 axis darker
        g.DrawLine(BlackPen, zeroX, maxY, maxX, maxY)

        'draw the x axis
        g.DrawString("-30", valueFont, Brushes.Black, zeroX - 10, maxY + 5)
        ' xLbl(k) is labelled -30 + 5k degrees, so labels land 25 px apart, or 5 px per degree.
        ' Negative labels shift 10 px left and the others shift 5 px, to roughly center the text
        ' under the line.
        g.DrawString("-25", valueFont, Brushes.Black, xLbl(1) - 10, maxY + 5)
        g.DrawString("-20", valueFont, Brushes.Black, xLbl(2) - 10, maxY + 5)
        g.DrawString("-15", valueFont, Brushes.Black, xLbl(3) - 10, maxY + 5)
        g.DrawString("-10", valueFont, Brushes.Black, xLbl(4) - 10, maxY + 5)
        g.DrawString("-5", valueFont, Brushes.Black, xLbl(5) - 10, maxY + 5)
        g.DrawString("0", valueFont, Brushes.Black, xLbl(6) - 5, maxY + 5)
        g.DrawString("5", valueFont, Brushes.Black, xLbl(7) - 5, maxY + 5)
        g.DrawString("10", valueFont, Brushes.Black, xLbl(8) - 5, maxY + 5)
        g.DrawString("15", valueFont, Brushes.Black, xLbl(9) - 5, maxY + 5)
        g.DrawString("20", valueFont, Brushes.Black, xLbl(10) - 5, maxY + 5)
        g.DrawString("25", valueFont, Brushes.Black, xLbl(11) - 5, maxY + 5)
        g.DrawString("30", valueFont, Brushes.Black, xLbl(12) - 5, maxY + 5)
        g.DrawString("35", valueFont, Brushes.Black, xLbl(13) - 5, maxY + 5)
        g.DrawString("40", valueFont, Brushes.Black, xLbl(14) - 5, maxY + 5)
        g.DrawString("45", valueFont, Brushes.Black, xLbl(15) - 5, maxY + 5)
        g.DrawString("50", valueFont, Brushes.Black, xLbl(16) - 5, maxY + 5)
        g.DrawString("55", valueFont, Brushes.Black, xLbl(17) - 5, maxY + 5)
        g.DrawString("60", valueFont, Brushes.Black, xLbl(18) - 5, maxY + 5)
        g.DrawString("65", valueFont, Brushes.Black, xLbl(19) - 5, maxY + 5)
        g.DrawString("70", valueFont, Brushes.Black, xLbl(20) - 5, maxY + 5)
        g.DrawString("75", valueFont, Brushes.Black, xLbl(21) - 5, maxY + 5)
        g.DrawString("80", valueFont, Brushes.Black, xLbl(22) - 5, maxY + 5)
        g.DrawString("85", valueFont, Brushes.Black, xLbl(23) - 5, maxY + 5)
        g.DrawString("90", valueFont, Brushes.Black, xLbl(24) - 5, maxY + 5)

        'draw the y axis
        g.DrawString("0", valueFont, Brushes.Black, zeroX - 30, maxY - 5)
        ' yLbl(k) is labelled (k+1)*10. With scaley of about 333.3 lift units per pixel, each 30
        ' px step is 10000 units, so these labels read in thousands.
        g.DrawString("10", valueFont, Brushes.Black, zeroX - 30, yLbl(0) - 5)
        g.DrawString("20", valueFont, Brushes.Black, zeroX - 30, yLbl(1) - 5)
        g.DrawString("30", valueFont, Brushes.Black, zeroX - 30, yLbl(2) - 5)
        g.DrawString("40", valueFont, Brushes.Black, zeroX - 30, yLbl(3) - 5)
        g.DrawString("50", valueFont, Brushes.Black, zeroX - 30, yLbl(4) - 5)
        g.DrawString("60", valueFont, Brushes.Black, zeroX - 30, yLbl(5) - 5)
        g.DrawString("70", valueFont, Brushes.Black, zeroX - 30, yLbl(6) - 5)
        g.DrawString("80", valueFont, Brushes.Black, zeroX - 25, yLbl(7) - 5)
        g.DrawString("90", valueFont, Brushes.Black, zeroX - 25, yLbl(8) - 5)
        g.DrawString("100", valueFont, Brushes.Black, zeroX - 25, yLbl(9) - 5)
        g.DrawString("110", valueFont, Brushes.Black, zeroX - 25, yLbl(10) - 5)
        g.DrawString("120", valueFont, Brushes.Black, zeroX - 25, yLbl(11) - 5)
        g.DrawString("130", valueFont, Brushes.Black, zeroX - 25, yLbl(12) - 5)
        g.DrawString("140", valueFont, Brushes.Black, zeroX - 25, yLbl(13) - 5)
        g.DrawString("150", valueFont, Brushes.Black, zeroX - 25, yLbl(14) - 5)
        g.DrawString("160", valueFont, Brushes.Black, zeroX - 25, yLbl(15) - 5)
        g.DrawString("170", valueFont, Brushes.Black, zeroX - 25, yLbl(16) - 5)
        g.DrawString("180", valueFont, Brushes.Black, zeroX - 25, yLbl(17) - 5)
        g.DrawString("190", valueFont, Brushes.Black, zeroX - 25, yLbl(18) - 5)
        g.DrawString("200", valueFont, Brushes.Black, zeroX - 25, yLbl(19) - 5)
        g.DrawString("210", valueFont, Brushes.Black, zeroX - 25, yLbl(20) - 5)
        g.DrawString("220", valueFont, Brushes.Black, zeroX - 25, yLbl(21) - 5)
        g.DrawString("230", valueFont, Brushes.Black, zeroX - 25, yLbl(22) - 5)


        'Calculate the scale factors
        Dim scaley As Double = (ymax / (maxY - minY))
        Dim scalex As Double = (xmax / (maxX - zeroX))

        Dim lift1 As Double
        Dim lift2 As Double
        Dim xl As Double
        Dim xh As Double

        '-- Cycles through the entire grid
        Dim j, k As Integer
        ' Each row j is one Mach curve, and k walks adjacent angle pairs, so a row of WingNrAlpha
        ' points draws WingNrAlpha - 1 segments. Lift for angle index k sits in column k + 2, so
        ' each segment reads columns k + 2 and k + 3.
        For j = 0 To WingNrMach - 1
            For k = 0 To WingNrAlpha - 2
                Dim c1 As String = dgvLift.Rows(j).Cells(k + 2).Value
                lift1 = Convert.ToDouble(c1)
                Dim c2 As String = dgvLift.Rows(j).Cells(k + 3).Value
                lift2 = Convert.ToDouble(c2)

                xl = WingAlpha(k)
                xh = WingAlpha(k + 1)

                '-- translate the current cell to it's own start point
                '-- based on the the applicable start values

                xl = xl + 30.0
                xh = xh + 30.0

                ' For example, angle 10 with lift 50000 gives x = 100 + 40 / 0.2 = 300 and y = 750
                ' - 50000 / 333.3 = 600. The Double results are rounded into Integer, and points
                ' outside -30 to 90 or 0 to 230000 land off the grid, since nothing clips them.
                Dim xllPos As Integer = xPos(0) + xl / scalex
                Dim yllPos As Integer = maxY - lift1 / scaley

                Dim xlhPos As Integer = xPos(0) + xh / scalex
                Dim ylhPos As Integer = maxY - lift2 / scaley

                ' The DataGridView indexer takes (column, row), so dgvLift(1, j) is row j's column
                ' 1, and the segment is drawn only when it equals 1. Each row has its own pen, and
                ' a row index above 25 matches no case and draws nothing.
                Select Case j
                    Case 0
                        If dgvLift(1, 0).Value = 1 Then g.DrawLine(Pen_0, xllPos, yllPos, xlhPos, ylhPos)
                    Case 1
                        If dgvLift(1, 1).Value = 1 Then g.DrawLine(Pen_1, xllPos, yllPos, xlhPos, ylhPos)
                    Case 2
                        If dgvLift(1, 2).Value = 1 Then g.DrawLine(Pen_2, xllPos, yllPos, xlhPos, ylhPos)
                    Case 3
                        If dgvLift(1, 3).Value = 1 Then g.DrawLine(Pen_3, xllPos, yllPos, xlhPos, ylhPos)
                    Case 4
                        If dgvLift(1, 4).Value = 1 Then g.DrawLine(Pen_4, xllPos, yllPos, xlhPos, ylhPos)
                    Case 5
                        If dgvLift(1, 5).Value = 1 Then g.DrawLine(Pen_5, xllPos, yllPos, xlhPos, ylhPos)
                    Case 6
                        If dgvLift(1, 6).Value = 1 Then g.DrawLine(Pen_6, xllPos, yllPos, xlhPos, ylhPos)
                    Case 7
                        If dgvLift(1, 7).Value = 1 Then g.DrawLine(Pen_7, xllPos, yllPos, xlhPos, ylhPos)
                    Case 8
                        If dgvLift(1, 8).Value = 1 Then g.DrawLine(Pen_8, xllPos, yllPos, xlhPos, ylhPos)
                    Case 9
                        If dgvLift(1, 9).Value = 1 Then g.DrawLine(Pen_9, xllPos, yllPos, xlhPos, ylhPos)
                    Case 10
                        If dgvLift(1, 10).Value = 1 Then g.DrawLine(Pen_10, xllPos, yllPos, xlhPos, ylhPos)
                    Case 11
                        If dgvLift(1, 11).Value = 1 Then g.DrawLine(Pen_11, xllPos, yllPos, xlhPos, ylhPos)
                    Case 12
                        If dgvLift(1, 12).Value = 1 Then g.DrawLine(Pen_12, xllPos, yllPos, xlhPos, ylhPos)
                    Case 13
                        If dgvLift(1, 13).Value = 1 Then g.DrawLine(Pen_13, xllPos, yllPos, xlhPos, ylhPos)
                    Case 14
                        If dgvLift(1, 14).Value = 1 Then g.DrawLine(Pen_14, xllPos, yllPos, xlhPos, ylhPos)
                    Case 15
                        If dgvLift(1, 15).Value = 1 Then g.DrawLine(Pen_15, xllPos, yllPos, xlhPos, ylhPos)
                    Case 16
                        If dgvLift(1, 16).Value = 1 Then g.DrawLine(Pen_16, xllPos, yllPos, xlhPos, ylhPos)
                    Case 17
                        If dgvLift(1, 17).Value = 1 Then g.DrawLine(Pen_17, xllPos, yllPos, xlhPos, ylhPos)
                    Case 18
                        If dgvLift(1, 18).Value = 1 Then g.DrawLine(Pen_18, xllPos, yllPos, xlhPos, ylhPos)
                    Case 19
                        If dgvLift(1, 19).Value = 1 Then g.DrawLine(Pen_19, xllPos, yllPos, xlhPos, ylhPos)
                    Case 20
                        If dgvLift(1, 20).Value = 1 Then g.DrawLine(Pen_20, xllPos, yllPos, xlhPos, ylhPos)
                    Case 21
                        If dgvLift(1, 21).Value = 1 Then g.DrawLine(Pen_21, xllPos, yllPos, xlhPos, ylhPos)
                    Case 22
                        If dgvLift(1, 22).Value = 1 Then g.DrawLine(Pen_22, xllPos, yllPos, xlhPos, ylhPos)
                    Case 23
                        If dgvLift(1, 23).Value = 1 Then g.DrawLine(Pen_23, xllPos, yllPos, xlhPos, ylhPos)
                    Case 24
                        If dgvLift(1, 24).Value = 1 Then g.DrawLine(Pen_24, xllPos, yllPos, xlhPos, ylhPos)
                    Case 25
                        If dgvLift(1, 25).Value = 1 Then g.DrawLine(Pen_25, xllPos, yllPos, xlhPos, ylhPos)
                End Select

            Next
        Next

        Dim titlex As Integer

        'Title
        Dim labelText As String = lblAircraft.Text
        ' The text is cut to at most 20 characters; s keeps this value and is later used for the
        ' saved file name.
        If labelText.Length > 20 Then labelText = Mid$(labelText, 1, 20)

        ' titlex = (700 - 100) / 2 + 100 = 400, the horizontal center of the plot.
        titlex = (maxX - zeroX) / 2 + zeroX

        Dim s As String
        Dim Length As Integer
        Dim StartX As Integer

        s = labelText
        Length = labelText.Length
        ' The font size serves as a rough width per character; for example, "Lift vs AOA" has 11
        ' characters and starts at 400 - 14 * 11 / 2 = 323.
        StartX = titlex - titleFont.Size * Length / 2
        ' minY - 50 = 10, and the subtitle at minY - 30 = 30, so both titles sit above the grid
        ' top at 60.
        g.DrawString(s, titleFont, Brushes.Black, StartX, minY - 50)

        'Sub title
        labelText = "Lift vs AOA"
        Length = labelText.Length
        StartX = titlex - titleFont.Size * Length / 2
        g.DrawString(labelText, titleFont, Brushes.Black, StartX, minY - 30)

        '--"AOA" centered string
        labelText = "AOA"
        Length = labelText.Length
        StartX = titlex - titleFont.Size * Length / 2
        g.DrawString(labelText, titleFont, Brushes.Black, StartX, maxY + 18)

        '-- "Lift" on the left
        g.DrawString("Lift", titleFont, Brushes.Black, zeroX - 60, maxY - 20 - (maxY - minY) / 2)

        '-- "Mach" on the right
        g.DrawString("Mach", titleFont, Brushes.Black, maxX + 20, minY)

        ' The footer sits 20 px above the bottom edge; Date.Today is converted to text with the
        ' current culture's date format.
        g.DrawString("Created by Flight Model Manager (" & Date.Today & ")", copyrightFont, Brushes.Black, 5, bmpLift.Height - 20)
        '-- draw the mach legends
        Dim machIndex As Integer
        ' Rows here come from WingMach.Length, while the curves use WingNrMach, so the two loops
        ' can differ in count. Each Mach value is printed at y = 80 + 20m, with a swatch from x
        ' 760 to 800 ten px lower. The swatch is drawn twice, 2 px apart, for a thicker sample,
        ' using the same pen index as curve row m so the colors match.
        For machIndex = 0 To WingMach.Length - 1
            Dim machText As String = Format(WingMach(machIndex), "0.0")
            g.DrawString(machText, titleFont, Brushes.Black, maxX + 20, minY + 20 + machIndex * 20)

            Dim xllPos As Integer = maxX + 60
            Dim xlhPos As Integer = maxX + 100
            Dim yllPos As Integer = minY + 30 + machIndex * 20
            Dim ylhPos As Integer = yllPos
            Select Case machIndex
                Case 0
                    g.DrawLine(Pen_0, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_0, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 1
                    g.DrawLine(Pen_1, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_1, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 2
                    g.DrawLine(Pen_2, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_2, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 3
                    g.DrawLine(Pen_3, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_3, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 4
                    g.DrawLine(Pen_4, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_4, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 5
                    g.DrawLine(Pen_5, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_5, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 6
                    g.DrawLine(Pen_6, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_6, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 7
                    g.DrawLine(Pen_7, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_7, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 8
                    g.DrawLine(Pen_8, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_8, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 9
                    g.DrawLine(Pen_9, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_9, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 10
                    g.DrawLine(Pen_10, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_10, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 11
                    g.DrawLine(Pen_11, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_11, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 12
                    g.DrawLine(Pen_12, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_12, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 13
                    g.DrawLine(Pen_13, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_13, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 14
                    g.DrawLine(Pen_14, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_14, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 15
                    g.DrawLine(Pen_15, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_15, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 16
                    g.DrawLine(Pen_16, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_16, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 17
                    g.DrawLine(Pen_17, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_17, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 18
                    g.DrawLine(Pen_18, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_18, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 19
                    g.DrawLine(Pen_19, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_19, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 20
                    g.DrawLine(Pen_20, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_20, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 21
                    g.DrawLine(Pen_21, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_21, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 22
                    g.DrawLine(Pen_22, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_22, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 23
                    g.DrawLine(Pen_23, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_23, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 24
                    g.DrawLine(Pen_24, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_24, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
                Case 25
                    g.DrawLine(Pen_25, xllPos, yllPos, xlhPos, ylhPos)
                    g.DrawLine(Pen_25, xllPos, yllPos + 2, xlhPos, ylhPos + 2)
            End Select
        Next

        ' The Graphics and fonts are released here, but the bitmap is not, because it is handed to
        ' SetChartImage and may still be saved below.
        g.Dispose()
        copyrightFont.Dispose()
        valueFont.Dispose()
        boldFont.Dispose()
        titleFont.Dispose()
        largeFont.Dispose()

        ' Display happens before the optional save, so a failed save comes after the chart has
        ' already been shown.
        SetChartImage(picLift, bmpLift, objGraphLift)
        ' The file goes to ProgramPath and is named from the truncated aircraft text. Characters
        ' not allowed in file names are replaced with underscores.
        If SavePic Then bmpLift.Save(ProgramFile(s, "_Lift.jpg"), System.Drawing.Imaging.ImageFormat.Jpeg)
    End Sub

End Class
