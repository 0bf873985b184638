' Draws lift coefficient (CL) against angle of attack into a 1200 by 800 bitmap, as one polyline
' per Mach row of the dgvAdvWingCl grid. DrawAdvCl first builds a 5 px pixel grid for both axes.
' It then draws major grid lines and, if requested, fine ones, with fixed labels from -30 to 90 on
' x and -1.6 to 3.0 on y. Next it maps each pair of neighbouring alpha points to a line segment,
' using scale factors taken from the grid's end points. Angles come from the shared AdvWingAlpha
' array, and coefficients and a per-row show flag come from the grid. The finished bitmap goes to
' SetChartImage for picAdvCl and, if SavePic is set, is also written out as a JPEG.
Option Explicit On
Option Compare Binary

Imports System.IO
Imports System.Math
Imports Microsoft.VisualBasic.FileIO

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    '*****Declaration of variables*********************************************


    '*****Different procedures*************************************************

#Region "Draw Cl vs AoA"
    ''' <summary>
    ''' Builds the whole chart in one pass and hands it on; SavePic = True also writes the bitmap to
    ''' disk after it has been displayed.
    ''' </summary>
    Private Sub DrawAdvCl(ByVal SavePic As Boolean)                         'Display Cl vs Alpha
        Dim AircraftName As String
        Dim Alpha1 As Double, Alpha2 As Double, Cl1 As Double, Cl2 As Double
        Dim TickMarkX() As Double, TickMarkY() As Double
        Dim bmp As Bitmap

        ' intsx and intsy are reused three ways: as grid counter and tick index, then as the end
        ' point of each plotted segment, then as the end point of each legend swatch.
        Dim intsx As Integer, intsy As Integer
        Dim yCl1 As Double, yCl2 As Double

        Dim PicLeft As Integer   'Leftmargin of picture
        Dim PicTop As Integer    'Top margin of picture
        Dim StepDivisor As Integer 'Divisor of the grid spacing
        Dim xDivision As Object  'Difference of two positions on x-axis

        Dim NoValues As Object
        Dim NoValuesY As Object
        Dim cnt As Integer
        Dim CoorX() As Integer   'Coordinates in the picture
        Dim CoorY() As Integer   'Coordinates in the picture
        Dim PosX As Integer
        Dim PosY As Integer
        Dim PicRight As Integer 'Rightmargin of picture
        Dim PicBottom As Integer 'Bottommargin of picture
        Dim PicMiddle As Integer 'Horizontal center of the diagram
        Dim TextLength As Integer 'Number of characters of a title
        Dim CValue1 As String, CValue2 As String 'Aerodynamic coefficient as string
        Dim CText As String 'Text that represents the column entry
        Dim FontCopyright As Font
        Dim FontValues As Font
        Dim FontBold As Font
        FontCopyright = New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular)

        FontValues = New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        FontBold = New Font(FontFamily.GenericSerif, 10, FontStyle.Bold)
        Dim FontTitle As Font = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        Dim FontLarge As Font = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)

        ' All later layout comes from this 800 px height and the fixed margins, so changing the
        ' size changes the grid step, its rounding and every hard-coded label position.
        bmp = New Bitmap(1200, 800, Imaging.PixelFormat.Format32bppPArgb)
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.Clear(Color.White)
        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

        'Picture boundaries and scaling
        StepDivisor = 200
        ' PicTop is provisional: it sets PicBottom (750), PicRight (1150) and the grid step, and
        ' is later replaced by the top row of the y grid.
        PicTop = 50
        PicLeft = 100
        PicBottom = bmp.Height - PicTop
        PicRight = bmp.Width - PicTop

        ' With the 1200x800 bitmap, (320 - 50) / 200 = 1.35, so 4 * xDivision is a nominal 5.4 px
        ' step. StepDivisor only enters this spacing.
        xDivision = (bmp.Height * 0.4 - PicTop) / StepDivisor

        ' 121 columns at 5 px span 600 px, and 139 rows span 690 px; these Object variables make
        ' the comparisons and divisions below late bound. Each ReDim leaves one extra slot that
        ' the loops never fill or read.
        NoValues = 121
        NoValuesY = 139
        '---AoA array
        ReDim CoorX(NoValues)
        '---Cl array
        ReDim CoorY(NoValuesY)

        Dim i As Integer, k As Integer
        PosY = PicBottom
        ' Column 0 is the left edge; the first step rounds 105.4 to 105, and the loop then fills
        ' columns 1 through 120.
        CoorX(0) = PicLeft
        cnt = 1
        PosX = CInt(PicLeft + 4 * xDivision)

        Do While cnt <> NoValues
            CoorX(cnt) = PosX
            ' Each step adds 5.4 to an already rounded position, so CInt always drops the .4 and
            ' the real spacing is 5 px. This gives CoorX(n) = 100 + 5n and CoorX(120) = 700, and
            ' the labels and AlphaPerPixel below depend on that 5 px grid.
            PosX = CInt(PosX + 4 * xDivision)
            cnt = cnt + 1
        Loop

        ' Rows run upward from the bottom edge: 750 - 5.4 = 744.6 rounds up to 745, and every
        ' later step repeats the .6, so CoorY(n) = 750 - 5n and the last row CoorY(138) is 60.
        PosY = PicBottom
        cnt = 0
        Do While cnt <> NoValuesY
            CoorY(cnt) = PosY
            PosY = CInt(PosY - 4 * xDivision)
            cnt = cnt + 1
        Loop

        ' PicTop becomes 60, the real top of the grid; the vertical grid lines, ClPerPixel and all
        ' title positions use this value from here on.
        PicTop = CoorY(cnt - 1)

        'Tick marks for x-axis
        ReDim TickMarkX(NoValues / 5 + 2)

        'Tick marks for y-axis
        ReDim TickMarkY(NoValuesY / 5 + 2)
        ' intsx counts columns since the last major line and intsy indexes TickMarkX; starting
        ' intsx at 5 makes column 0 a major line.
        intsx = 5
        intsy = 0

        '---x-axis
        cnt = 0
        Do While cnt <> NoValues
            ' Every fifth column (cnt = 0, 5, ..., 120) gets a black line and is stored, so
            ' TickMarkX(j) = 100 + 25j for j = 0 to 24; the other columns get a gray line only
            ' when blnCLFineGrid is set.
            If intsx = 5 Then
                TickMarkX(intsy) = CoorX(cnt)
                g.DrawLine(BlackPen, CoorX(cnt), PicTop, CoorX(cnt), PicBottom)
                intsy = intsy + 1
                intsx = 0
            Else
                If blnCLFineGrid Then
                    g.DrawLine(GrayPen, CoorX(cnt), PicTop, CoorX(cnt), PicBottom)
                End If
            End If
            intsx = intsx + 1
            cnt = cnt + 1
        Loop
        ' PicRight becomes CoorX(120) = 700. The y-axis lines and AlphaPerPixel use this value, so
        ' this loop must run before them.
        PicRight = CoorX(cnt - 1)
        '--y-axis
        intsy = 0
        ' Here intsx starts at 0 and a major line needs 6, so row 0 is never a major line; majors
        ' fall on cnt = 6, 12, ..., 138.
        intsx = 0
        cnt = 0
        Do While cnt <> NoValuesY
            ' The result is TickMarkY(j) = 720 - 30j for j = 0 to 22, with TickMarkY(22) = 60 =
            ' PicTop.
            If intsx = 6 Then
                TickMarkY(intsy) = CoorY(cnt)
                g.DrawLine(BlackPen, PicLeft, CoorY(cnt), PicRight, CoorY(cnt))
                intsy = intsy + 1
                intsx = 0
            Else
                If blnCLFineGrid Then
                    g.DrawLine(GrayPen, PicLeft, CoorY(cnt), PicRight, CoorY(cnt))
                End If
            End If
            intsx = intsx + 1
            cnt = cnt + 1
        Loop

        ' The bottom axis is drawn on its own because the y loop treats row 0 as a minor line;
        ' without it the axis would be gray, or absent when the fine grid is off.
        g.DrawLine(BlackPen, PicLeft, PicBottom, PicRight, PicBottom)
        ' X labels are fixed text: TickMarkX(j) carries -30 + 5j degrees, 25 px per 5 degrees.
        ' Negative labels move 10 px left and the rest 5 px to roughly centre them. A new axis
        ' range needs these strings, the +30 shift and the 120 in AlphaPerPixel changed together.
        g.DrawString("-30", FontValues, Brushes.Black, PicLeft - 10, PicBottom + 5)
        g.DrawString("-25", FontValues, Brushes.Black, TickMarkX(1) - 10, PicBottom + 5)
        g.DrawString("-20", FontValues, Brushes.Black, TickMarkX(2) - 10, PicBottom + 5)
        g.DrawString("-15", FontValues, Brushes.Black, TickMarkX(3) - 10, PicBottom + 5)
        g.DrawString("-10", FontValues, Brushes.Black, TickMarkX(4) - 10, PicBottom + 5)
        g.DrawString("-5", FontValues, Brushes.Black, TickMarkX(5) - 10, PicBottom + 5)
        g.DrawString("0", FontValues, Brushes.Black, TickMarkX(6) - 5, PicBottom + 5)
        g.DrawString("5", FontValues, Brushes.Black, TickMarkX(7) - 5, PicBottom + 5)

        g.DrawString("10", FontValues, Brushes.Black, TickMarkX(8) - 5, PicBottom + 5)
        g.DrawString("15", FontValues, Brushes.Black, TickMarkX(9) - 5, PicBottom + 5)
        g.DrawString("20", FontValues, Brushes.Black, TickMarkX(10) - 5, PicBottom + 5)
        g.DrawString("25", FontValues, Brushes.Black, TickMarkX(11) - 5, PicBottom + 5)
        g.DrawString("30", FontValues, Brushes.Black, TickMarkX(12) - 5, PicBottom + 5)
        g.DrawString("35", FontValues, Brushes.Black, TickMarkX(13) - 5, PicBottom + 5)
        g.DrawString("40", FontValues, Brushes.Black, TickMarkX(14) - 5, PicBottom + 5)
        g.DrawString("45", FontValues, Brushes.Black, TickMarkX(15) - 5, PicBottom + 5)
        g.DrawString("50", FontValues, Brushes.Black, TickMarkX(16) - 5, PicBottom + 5)
        g.DrawString("55", FontValues, Brushes.Black, TickMarkX(17) - 5, PicBottom + 5)
        g.DrawString("60", FontValues, Brushes.Black, TickMarkX(18) - 5, PicBottom + 5)
        g.DrawString("65", FontValues, Brushes.Black, TickMarkX(19) - 5, PicBottom + 5)
        g.DrawString("70", FontValues, Brushes.Black, TickMarkX(20) - 5, PicBottom + 5)
        g.DrawString("75", FontValues, Brushes.Black, TickMarkX(21) - 5, PicBottom + 5)
        g.DrawString("80", FontValues, Brushes.Black, TickMarkX(22) - 5, PicBottom + 5)
        g.DrawString("85", FontValues, Brushes.Black, TickMarkX(23) - 5, PicBottom + 5)
        g.DrawString("90", FontValues, Brushes.Black, TickMarkX(24) - 5, PicBottom + 5)

        ' Y labels run from -1.6 at PicBottom to 3.0 at TickMarkY(22), 0.2 per 30 px; the -5
        ' roughly centres the text on its line, and the wider negative labels start 5 px further
        ' left.
        g.DrawString("-1.6", FontValues, Brushes.Black, PicLeft - 30, PicBottom - 5)
        g.DrawString("-1.4", FontValues, Brushes.Black, PicLeft - 30, TickMarkY(0) - 5)
        g.DrawString("-1.2", FontValues, Brushes.Black, PicLeft - 30, TickMarkY(1) - 5)
        g.DrawString("-1.0", FontValues, Brushes.Black, PicLeft - 30, TickMarkY(2) - 5)
        g.DrawString("-0.8", FontValues, Brushes.Black, PicLeft - 30, TickMarkY(3) - 5)
        g.DrawString("-0.6", FontValues, Brushes.Black, PicLeft - 30, TickMarkY(4) - 5)
        g.DrawString("-0.4", FontValues, Brushes.Black, PicLeft - 30, TickMarkY(5) - 5)
        g.DrawString("-0.2", FontValues, Brushes.Black, PicLeft - 30, TickMarkY(6) - 5)
        g.DrawString("0.0", FontValues, Brushes.Black, PicLeft - 25, TickMarkY(7) - 5)
        g.DrawString("0.2", FontValues, Brushes.Black, PicLeft - 25, TickMarkY(8) - 5)
        g.DrawString("0.4", FontValues, Brushes.Black, PicLeft - 25, TickMarkY(9) - 5)
        g.DrawString("0.6", FontValues, Brushes.Black, PicLeft - 25, TickMarkY(10) - 5)
        g.DrawString("0.8", FontValues, Brushes.Black, PicLeft - 25, TickMarkY(11) - 5)
        g.DrawString("1.0", FontValues, Brushes.Black, PicLeft - 25, TickMarkY(12) - 5)
        g.DrawString("1.2", FontValues, Brushes.Black, PicLeft - 25, TickMarkY(13) - 5)
        g.DrawString("1.4", FontValues, Brushes.Black, PicLeft - 25, TickMarkY(14) - 5)
        g.DrawString("1.6", FontValues, Brushes.Black, PicLeft - 25, TickMarkY(15) - 5)
        g.DrawString("1.8", FontValues, Brushes.Black, PicLeft - 25, TickMarkY(16) - 5)
        g.DrawString("2.0", FontValues, Brushes.Black, PicLeft - 25, TickMarkY(17) - 5)
        g.DrawString("2.2", FontValues, Brushes.Black, PicLeft - 25, TickMarkY(18) - 5)
        g.DrawString("2.4", FontValues, Brushes.Black, PicLeft - 25, TickMarkY(19) - 5)
        g.DrawString("2.6", FontValues, Brushes.Black, PicLeft - 25, TickMarkY(20) - 5)
        g.DrawString("2.8", FontValues, Brushes.Black, PicLeft - 25, TickMarkY(21) - 5)
        g.DrawString("3.0", FontValues, Brushes.Black, PicLeft - 25, TickMarkY(22) - 5)


        'Plot lines
        Dim ClPerPixel As Double, AlphaPerPixel As Double
        ' ClPerPixel = 4.6 / (750 - 60) = 4.6 / 690, i.e. 150 px per unit of CL, matching the
        ' labels; AlphaPerPixel = 120 / (700 - 100) = 0.2 degrees per pixel, matching 5 degrees
        ' per 25 px. Both are correct only after the grid loops have reset PicTop and PicRight.
        ClPerPixel = 4.6 / (PicBottom - PicTop)
        AlphaPerPixel = 120 / (PicRight - PicLeft)

        ' Each Mach row becomes AdvWingNrAlpha - 1 segments between neighbouring alpha points. The
        ' grid needs at least AdvWingNrMach rows and AdvWingNrAlpha + 2 columns, and AdvWingAlpha
        ' needs AdvWingNrAlpha entries. With fewer than two alpha points, nothing is plotted.
        For i = 0 To AdvWingNrMach - 1
            For k = 0 To AdvWingNrAlpha - 2

                'Reads Alpha and y-Value
                CValue1 = dgvAdvWingCl.Rows(i).Cells(k + 2).Value
                Cl1 = Convert.ToDouble(CValue1)
                CValue2 = dgvAdvWingCl.Rows(i).Cells(k + 3).Value
                Cl2 = Convert.ToDouble(CValue2)
                Alpha1 = AdvWingAlpha(k)
                Alpha2 = AdvWingAlpha(k + 1)
                ' Adding 1.6 and 30 moves the axis minima to zero, so the values become offsets
                ' from the bottom-left corner of the grid.
                yCl1 = Cl1 + 1.6
                yCl2 = Cl2 + 1.6
                'Change to picture units
                Alpha1 = Alpha1 + 30
                Alpha2 = Alpha2 + 30

                'Change to pixels
                PosX = CInt(PicLeft + Alpha1 / AlphaPerPixel)
                ' Example: alpha 0 and CL 1.0 give x = 100 + 30 / 0.2 = 250 (the "0" tick) and y =
                ' 750 - 2.6 * 150 = 360 (the "1.0" tick). Values outside the labelled ranges are
                ' not clamped and land outside the grid.
                PosY = CInt(PicBottom - yCl1 / ClPerPixel)
                intsx = CInt(PicLeft + Alpha2 / AlphaPerPixel)
                intsy = CInt(PicBottom - yCl2 / ClPerPixel)

                'Create individual color for each c-Value
                Select Case i
                    ' Row i uses Pen_i and is drawn only when the cell in column 1 of that row
                    ' equals 1; rows above 25 have no case, so their segments are computed but not
                    ' drawn.
                    Case 0
                        If dgvAdvWingCl(1, 0).Value = 1 Then
                            g.DrawLine(Pen_0, PosX, PosY, intsx, intsy)
                        End If
                    Case 1
                        If dgvAdvWingCl(1, 1).Value = 1 Then
                            g.DrawLine(Pen_1, PosX, PosY, intsx, intsy)
                        End If
                    Case 2
                        If dgvAdvWingCl(1, 2).Value = 1 Then
                            g.DrawLine(Pen_2, PosX, PosY, intsx, intsy)
                        End If
                    Case 3
                        If dgvAdvWingCl(1, 3).Value = 1 Then
                            g.DrawLine(Pen_3, PosX, PosY, intsx, intsy)
                        End If
                    Case 4
                        If dgvAdvWingCl(1, 4).Value = 1 Then
                            g.DrawLine(Pen_4, PosX, PosY, intsx, intsy)
                        End If
                    Case 5
                        If dgvAdvWingCl(1, 5).Value = 1 Then
                            g.DrawLine(Pen_5, PosX, PosY, intsx, intsy)
                        End If
                    Case 6
                        If dgvAdvWingCl(1, 6).Value = 1 Then
                            g.DrawLine(Pen_6, PosX, PosY, intsx, intsy)
                        End If
                    Case 7
                        If dgvAdvWingCl(1, 7).Value = 1 Then
                            g.DrawLine(Pen_7, PosX, PosY, intsx, intsy)
                        End If
                    Case 8
                        If dgvAdvWingCl(1, 8).Value = 1 Then
                            g.DrawLine(Pen_8, PosX, PosY, intsx, intsy)
                        End If
                    Case 9
                        If dgvAdvWingCl(1, 9).Value = 1 Then
                            g.DrawLine(Pen_9, PosX, PosY, intsx, intsy)
                        End If
                    Case 10
                        If dgvAdvWingCl(1, 10).Value = 1 Then
                            g.DrawLine(Pen_10, PosX, PosY, intsx, intsy)
                        End If
                    Case 11
                        If dgvAdvWingCl(1, 11).Value = 1 Then
                            g.DrawLine(Pen_11, PosX, PosY, intsx, intsy)
                        End If
                    Case 12
                        If dgvAdvWingCl(1, 12).Value = 1 Then
                            g.DrawLine(Pen_12, PosX, PosY, intsx, intsy)
                        End If
                    Case 13
                        If dgvAdvWingCl(1, 13).Value = 1 Then
                            g.DrawLine(Pen_13, PosX, PosY, intsx, intsy)
                        End If
                    Case 14
                        If dgvAdvWingCl(1, 14).Value = 1 Then
                            g.DrawLine(Pen_14, PosX, PosY, intsx, intsy)
                        End If
                    Case 15
                        If dgvAdvWingCl(1, 15).Value = 1 Then
                            g.DrawLine(Pen_15, PosX, PosY, intsx, intsy)
                        End If
                    Case 16
                        If dgvAdvWingCl(1, 16).Value = 1 Then
                            g.DrawLine(Pen_16, PosX, PosY, intsx, intsy)
                        End If
                    Case 17
                        If dgvAdvWingCl(1, 17).Value = 1 Then
                            g.DrawLine(Pen_17, PosX, PosY, intsx, intsy)
                        End If
                    Case 18
                        If dgvAdvWingCl(1, 18).Value = 1 Then
                            g.DrawLine(Pen_18, PosX, PosY, intsx, intsy)
                        End If
                    Case 19
                        If dgvAdvWingCl(1, 19).Value = 1 Then
                            g.DrawLine(Pen_19, PosX, PosY, intsx, intsy)
                        End If
                    Case 20
                        If dgvAdvWingCl(1, 20).Value = 1 Then
                            g.DrawLine(Pen_20, PosX, PosY, intsx, intsy)
                        End If
                    Case 21
                        If dgvAdvWingCl(1, 21).Value = 1 Then
                            g.DrawLine(Pen_21, PosX, PosY, intsx, intsy)
                        End If
                    Case 22
                        If dgvAdvWingCl(1, 22).Value = 1 Then
                            g.DrawLine(Pen_22, PosX, PosY, intsx, intsy)
                        End If
                    Case 23
                        If dgvAdvWingCl(1, 23).Value = 1 Then
                            g.DrawLine(Pen_23, PosX, PosY, intsx, intsy)
                        End If
                    Case 24
                        If dgvAdvWingCl(1, 24).Value = 1 Then
                            g.DrawLine(Pen_24, PosX, PosY, intsx, intsy)
                        End If
                    Case 25
                        If dgvAdvWingCl(1, 25).Value = 1 Then
                            g.DrawLine(Pen_25, PosX, PosY, intsx, intsy)
                        End If

                End Select

            Next
        Next

        'Display header(name of aircraft)
        PicMiddle = CInt((PicRight - PicLeft) / 2 + PicLeft)

        ' PicMiddle is (700 - 100) / 2 + 100 = 400. The aircraft label is cut to its first 20
        ' characters, and that truncated text also names the saved file.
        Dim LabelText As String
        LabelText = lblAircraft.Text
        If LabelText.Length > 20 Then
            LabelText = Mid(LabelText, 1, 20)
        End If
        AircraftName = LabelText
        TextLength = LabelText.Length
        ' Width is estimated at FontTitle.Size (14 px) per character. Example: "AFM CL vs AOA" has 13
        ' characters and starts 91 px left of PicMiddle (400).
        PosX = CInt(PicMiddle - FontTitle.Size * TextLength / 2)
        ' The two title lines sit 50 and 30 px above the grid top, at y = 10 and y = 30.
        g.DrawString(AircraftName, FontTitle, Brushes.Black, PosX, PicTop - 50)

        LabelText = "AFM CL vs AOA"
        TextLength = LabelText.Length
        PosX = CInt(PicMiddle - FontTitle.Size * TextLength / 2)
        g.DrawString(LabelText, FontTitle, Brushes.Black, PosX, PicTop - 30)

        LabelText = "AOA"
        TextLength = LabelText.Length
        PosX = CInt(PicMiddle - FontTitle.Size * TextLength / 2)
        ' The AOA caption goes 18 px below the axis at y = 768, under the tick labels at PicBottom
        ' + 5.
        g.DrawString(LabelText, FontTitle, Brushes.Black, PosX, PicBottom + 18)

        ' The CL caption sits 60 px left of the grid and near mid-height: 750 - 20 - 690 / 2 =
        ' 385. The Mach heading starts 20 px right of the grid, level with its top.
        g.DrawString("CL", FontTitle, Brushes.Black, PicLeft - 60, PicBottom - 20 - (PicBottom - PicTop) / 2)
        g.DrawString("Mach", FontTitle, Brushes.Black, PicRight + 20, PicTop)

        ' Date.Today is turned into text using the current culture's date format.
        g.DrawString("Created by Flight Model Manager (" & Date.Today & ")", FontCopyright,
                     Brushes.Black, 5, bmp.Height - 20)

        'Draw legend
        For i = 0 To AdvWingMach.Length - 1
            ' Legend rows step 20 px down from PicTop + 20. Each shows its Mach value with one
            ' decimal and a 40 px swatch from PicRight + 60 to PicRight + 100, drawn twice 2 px
            ' apart for a thicker stroke. The count follows AdvWingMach.Length rather than
            ' AdvWingNrMach and ignores the column-1 show flag. Entries past index 25 get text but
            ' no swatch.
            CText = Format(AdvWingMach(i), "0.0")
            g.DrawString(CText, FontTitle, Brushes.Black, PicRight + 20, PicTop + 20 + i * 20)
            PosX = PicRight + 60
            intsx = PicRight + 100
            PosY = PicTop + 30 + i * 20
            intsy = PosY
            Select Case i
                Case 0
                    g.DrawLine(Pen_0, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_0, PosX, PosY + 2, intsx, intsy + 2)
                Case 1
                    g.DrawLine(Pen_1, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_1, PosX, PosY + 2, intsx, intsy + 2)
                Case 2
                    g.DrawLine(Pen_2, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_2, PosX, PosY + 2, intsx, intsy + 2)
                Case 3
                    g.DrawLine(Pen_3, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_3, PosX, PosY + 2, intsx, intsy + 2)
                Case 4
                    g.DrawLine(Pen_4, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_4, PosX, PosY + 2, intsx, intsy + 2)
                Case 5
                    g.DrawLine(Pen_5, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_5, PosX, PosY + 2, intsx, intsy + 2)
                Case 6
                    g.DrawLine(Pen_6, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_6, PosX, PosY + 2, intsx, intsy + 2)
                Case 7
                    g.DrawLine(Pen_7, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_7, PosX, PosY + 2, intsx, intsy + 2)
                Case 8
                    g.DrawLine(Pen_8, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_8, PosX, PosY + 2, intsx, intsy + 2)
                Case 9
                    g.DrawLine(Pen_9, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_9, PosX, PosY + 2, intsx, intsy + 2)
                Case 10
                    g.DrawLine(Pen_10, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_10, PosX, PosY + 2, intsx, intsy + 2)
                Case 11
                    g.DrawLine(Pen_11, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_11, PosX, PosY + 2, intsx, intsy + 2)
                Case 12
                    g.DrawLine(Pen_12, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_12, PosX, PosY + 2, intsx, intsy + 2)
                Case 13
                    g.DrawLine(Pen_13, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_13, PosX, PosY + 2, intsx, intsy + 2)
                Case 14
                    g.DrawLine(Pen_14, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_14, PosX, PosY + 2, intsx, intsy + 2)
                Case 15
                    g.DrawLine(Pen_15, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_15, PosX, PosY + 2, intsx, intsy + 2)
                Case 16
                    g.DrawLine(Pen_16, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_16, PosX, PosY + 2, intsx, intsy + 2)
                Case 17
                    g.DrawLine(Pen_17, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_17, PosX, PosY + 2, intsx, intsy + 2)
                Case 18
                    g.DrawLine(Pen_18, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_18, PosX, PosY + 2, intsx, intsy + 2)
                Case 19
                    g.DrawLine(Pen_19, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_19, PosX, PosY + 2, intsx, intsy + 2)
                Case 20
                    g.DrawLine(Pen_20, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_20, PosX, PosY + 2, intsx, intsy + 2)
                Case 21
                    g.DrawLine(Pen_21, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_21, PosX, PosY + 2, intsx, intsy + 2)
                Case 22
                    g.DrawLine(Pen_22, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_22, PosX, PosY + 2, intsx, intsy + 2)
                Case 23
                    g.DrawLine(Pen_23, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_23, PosX, PosY + 2, intsx, intsy + 2)
                Case 24
                    g.DrawLine(Pen_24, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_24, PosX, PosY + 2, intsx, intsy + 2)
                Case 25
                    g.DrawLine(Pen_25, PosX, PosY, intsx, intsy)
                    g.DrawLine(Pen_25, PosX, PosY + 2, intsx, intsy + 2)

            End Select

        Next

        ' The Graphics object and the fonts are released here, but bmp must stay alive because
        ' SetChartImage receives it and the save below still reads it.
        g.Dispose()
        FontCopyright.Dispose()
        FontValues.Dispose()
        FontBold.Dispose()
        FontTitle.Dispose()
        FontLarge.Dispose()

        'Display Cl vs Alpha
        SetChartImage(picAdvCl, bmp, objGraphCL)
        If SavePic = True Then
            Dim SavePath As String
            ' The path comes from ProgramFile with the truncated aircraft name and a fixed suffix;
            ' the ImageFormat argument, not the extension, decides that the file is JPEG-encoded.
            SavePath = ProgramFile(AircraftName, "_AFM_CLvsAOA.jpg")
            bmp.Save(SavePath, Imaging.ImageFormat.Jpeg)
        End If

    End Sub

#End Region

End Class
