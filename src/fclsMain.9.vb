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
        Dim reversey, reversey2 As Double
        Dim Alpha1, Alpha2, ShiftX1, ShiftX2 As Double
        Dim CalcY, CalcY2 As Double
        Dim tmpY() As Double
        Dim tmpX() As Double
        Dim tmpChordPic As Bitmap
        Dim tmpChart As String
        Dim C1, C2, C3 As Integer
        Dim NewX() As Integer
        Dim i, j As Integer
        Dim ScaleX As Object
        Dim ScaleBase As Integer
        Dim ScaleY, ScaleYp As Single
        Dim creator As Graphics
        Dim center As Integer
        Dim ScaleXm() As Integer
        Dim MiY As Integer
        Dim MaY As Integer
        Dim MiX As Integer
        Dim MaX As Integer
        Dim MaX_Alpha As Object
        Dim MaX_Mach As Object
        Dim LineA, LineB, LineC As Integer
        Dim X1, Y1, X2, Y2 As Integer
        Dim TextX As Integer
        Dim ScaleXp As Double
        Dim Scaley2 As Double
        Dim MachNr, AlphaNr, LegendNr As Integer
        Dim tmpMach, tmpLine As String
        Dim ScaleFont As Font
        Dim ScaleFont2 As Font
        Dim PicFont As Font
        Dim TextString As String
        Dim TitleFont As Font
        Dim TextNr As Integer
        Dim ScaleFontMini As Font


        ScaleFontMini = New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular)
        ScaleFont2 = New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        ScaleFont = New Font(FontFamily.GenericSerif, 10, FontStyle.Bold)
        PicFont = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        TitleFont = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)

        ' All layout below is derived from this fixed 1200 x 800 size, so changing it moves every
        ' grid line and label.
        tmpChordPic = New Bitmap(1200, 800, Imaging.PixelFormat.Format32bppPArgb)
        creator = Graphics.FromImage(tmpChordPic)
        ' A new bitmap starts fully transparent. Clearing it to white gives the window and the
        ' JPEG, which has no alpha channel, a white background.
        creator.Clear(White)
        creator.InterpolationMode =
          Drawing2D.InterpolationMode.HighQualityBicubic

        'Find the maximum drag coefficient
        ScaleY = WingCd(0, 0)

        ' WingCd is indexed (Mach, alpha). The seed value WingCd(0, 0) requires at least one Mach
        ' and one alpha.
        For j = 0 To WingAlpha.Length - 1
            For i = 0 To WingMach.Length - 1
                ScaleYp = WingCd(i, j)
                If ScaleYp > ScaleY Then ScaleY = ScaleYp
            Next i
        Next j


        ' initialize the scaling used in this picture
        ScaleBase = 180
        center = 50

        MiX = 80
        ' MaY is the zero line for CD and the bottom of the grid (750). MiY is set equal to it
        ' below.
        MaY = tmpChordPic.Height - 50
        MaX = tmpChordPic.Width - 50
        MaX_Alpha = 121

        'Determine the scaling of Y
        If ScaleY <= 1 Then
            ' MaX_Mach is the number of horizontal grid positions. 51 gives 50 steps of 7 px, so
            ' the plot is 350 px tall; larger drag ranges get a taller grid.
            MaX_Mach = 51
        ElseIf ScaleY > 1 And ScaleY <= 2 Then
            MaX_Mach = 101
        Else
            MaX_Mach = 146
        End If

        ' ReDim sizes are upper bounds, so ScaleXm has 122 slots and NewX has MaX_Mach + 1 slots.
        ReDim ScaleXm(MaX_Alpha)
        ReDim NewX(MaX_Mach)

        'draw reference lines
        MiY = MaY
        ' ScaleX is 800 * 0.4 / 180, about 1.778, so 4 * ScaleX is about 7.11 px. LineB and LineC
        ' are Integer, so each step rounds and drops the fraction, and every grid step ends up
        ' exactly 7 px. For example, 80 + 7.11 stores 87, then 87 + 7.11 stores 94.
        ScaleX = tmpChordPic.Height * 0.4 / ScaleBase

        'New X values
        ScaleXm(0) = MiX
        LineA = 1
        LineB = MiX + 4 * ScaleX

        ' This fills ScaleXm(1) to ScaleXm(120), giving 121 vertical positions from 80 to 80 + 120
        ' * 7 = 920. Those cover alpha -30 to 90 at one degree per step.
        While LineA <> MaX_Alpha
            ScaleXm(LineA) = LineB
            LineB = LineB + 4 * ScaleX
            LineA = LineA + 1
        End While

        'New Y values
        LineC = MaY
        LineA = 0
        While LineA <> MaX_Mach
            NewX(LineA) = LineC
            LineC = LineC - 4 * ScaleX
            LineA = LineA + 1
        End While
        ' center is the topmost horizontal grid line and the top of the plot. With MaX_Mach = 51
        ' it is 750 - 50 * 7 = 400.
        center = NewX(LineA - 1)

        'Labels

        ReDim tmpX(MaX_Alpha / 5 + 2)
        ReDim tmpY(MaX_Mach / 5 + 2)

        'Lines
        C1 = 5
        C2 = 0
        LineA = 0
        While LineA <> MaX_Alpha
            If C1 = 5 Then
                tmpX(C2) = ScaleXm(LineA)
                creator.DrawLine(BlackPen, ScaleXm(LineA), center, ScaleXm(LineA), MaY)
                C2 = C2 + 1
                C1 = 0
            Else
                If blnCLFineGrid = True Then
                    creator.DrawLine(GrayPens, ScaleXm(LineA), center, ScaleXm(LineA), MaY)
                End If
            End If

            C1 = C1 + 1
            LineA = LineA + 1
        End While

        ' MaX is moved from width - 50 to the last vertical grid line (920). The horizontal lines,
        ' the x scale and the legend all hang off this value.
        MaX = ScaleXm(LineA - 1)
        C2 = 0
        ' C1 starts at 0 here, so the first major horizontal line is 5 steps above the zero line
        ' and lands in tmpY(0). The zero line itself is drawn separately at MiY.
        C1 = 0
        LineA = 0
        While LineA <> MaX_Mach
            If C1 = 5 Then
                tmpY(C2) = NewX(LineA)
                creator.DrawLine(BlackPen, MiX, NewX(LineA), MaX, NewX(LineA))
                C2 = C2 + 1
                C1 = 0
            Else
                If blnCLFineGrid = True Then
                    creator.DrawLine(GrayPens, MiX, NewX(LineA), MaX, NewX(LineA))
                End If
            End If

            C1 = C1 + 1
            LineA = LineA + 1
        End While

        'Draw zero line
        creator.DrawLine(BlackPen, MiX, MiY, MaX, MiY)

        'Draw Alpha-Values
        creator.DrawString("-30", ScaleFont2, Brushes.Black, CSng(MiX - 10), CSng(MaY + 5))
        ' The -10 offset roughly centres each label under its major vertical line, one label every
        ' 5 degrees.
        creator.DrawString("-25", ScaleFont2, Brushes.Black, CSng(tmpX(1) - 10), CSng(MaY + 5))
        creator.DrawString("-20", ScaleFont2, Brushes.Black, CSng(tmpX(2) - 10), CSng(MaY + 5))
        creator.DrawString("-15", ScaleFont2, Brushes.Black, CSng(tmpX(3) - 10), CSng(MaY + 5))
        creator.DrawString("-10", ScaleFont2, Brushes.Black, CSng(tmpX(4) - 10), CSng(MaY + 5))
        creator.DrawString("-5", ScaleFont2, Brushes.Black, CSng(tmpX(5) - 10), CSng(MaY + 5))
        creator.DrawString("0", ScaleFont2, Brushes.Black, CSng(tmpX(6) - 10), CSng(MaY + 5))
        creator.DrawString("5", ScaleFont2, Brushes.Black, CSng(tmpX(7) - 10), CSng(MaY + 5))
        creator.DrawString("10", ScaleFont2, Brushes.Black, CSng(tmpX(8) - 10), CSng(MaY + 5))
        creator.DrawString("15", ScaleFont2, Brushes.Black, CSng(tmpX(9) - 10), CSng(MaY + 5))
        creator.DrawString("20", ScaleFont2, Brushes.Black, CSng(tmpX(10) - 10), CSng(MaY + 5))
        creator.DrawString("25", ScaleFont2, Brushes.Black, CSng(tmpX(11) - 10), CSng(MaY + 5))
        creator.DrawString("30", ScaleFont2, Brushes.Black, CSng(tmpX(12) - 10), CSng(MaY + 5))
        creator.DrawString("35", ScaleFont2, Brushes.Black, CSng(tmpX(13) - 10), CSng(MaY + 5))
        creator.DrawString("40", ScaleFont2, Brushes.Black, CSng(tmpX(14) - 10), CSng(MaY + 5))
        creator.DrawString("45", ScaleFont2, Brushes.Black, CSng(tmpX(15) - 10), CSng(MaY + 5))
        creator.DrawString("50", ScaleFont2, Brushes.Black, CSng(tmpX(16) - 10), CSng(MaY + 5))
        creator.DrawString("55", ScaleFont2, Brushes.Black, CSng(tmpX(17) - 10), CSng(MaY + 5))
        creator.DrawString("60", ScaleFont2, Brushes.Black, CSng(tmpX(18) - 10), CSng(MaY + 5))
        creator.DrawString("65", ScaleFont2, Brushes.Black, CSng(tmpX(19) - 10), CSng(MaY + 5))
        creator.DrawString("70", ScaleFont2, Brushes.Black, CSng(tmpX(20) - 10), CSng(MaY + 5))
        creator.DrawString("75", ScaleFont2, Brushes.Black, CSng(tmpX(21) - 10), CSng(MaY + 5))
        creator.DrawString("80", ScaleFont2, Brushes.Black, CSng(tmpX(22) - 10), CSng(MaY + 5))
        creator.DrawString("85", ScaleFont2, Brushes.Black, CSng(tmpX(23) - 10), CSng(MaY + 5))
        creator.DrawString("90", ScaleFont2, Brushes.Black, CSng(tmpX(24) - 10), CSng(MaY + 5))

        ' Draw CD values
        If ScaleY <= 1 Then
            ' The "0.0" label sits on the zero line, and tmpY(k) is the k-th major line above it.
            creator.DrawString("0.0", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(MaY - 5))
            creator.DrawString("0.1", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(0) - 5))
            creator.DrawString("0.2", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(1) - 5))
            creator.DrawString("0.3", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(2) - 5))
            creator.DrawString("0.4", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(3) - 5))
            creator.DrawString("0.5", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(4) - 5))
            creator.DrawString("0.6", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(5) - 5))
            creator.DrawString("0.7", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(6) - 5))
            creator.DrawString("0.8", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(7) - 5))
            creator.DrawString("0.9", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(8) - 5))
            creator.DrawString("1.0", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(9) - 5))
        ElseIf ScaleY > 1 And ScaleY <= 2 Then
            creator.DrawString("0.0", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(MaY - 5))
            creator.DrawString("0.1", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(0) - 5))
            creator.DrawString("0.2", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(1) - 5))
            creator.DrawString("0.3", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(2) - 5))
            creator.DrawString("0.4", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(3) - 5))
            creator.DrawString("0.5", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(4) - 5))
            creator.DrawString("0.6", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(5) - 5))
            creator.DrawString("0.7", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(6) - 5))
            creator.DrawString("0.8", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(7) - 5))
            creator.DrawString("0.9", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(8) - 5))
            creator.DrawString("1.0", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(9) - 5))
            creator.DrawString("1.1", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(10) - 5))
            creator.DrawString("1.2", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(11) - 5))
            creator.DrawString("1.3", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(12) - 5))
            creator.DrawString("1.4", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(13) - 5))
            creator.DrawString("1.5", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(14) - 5))
            creator.DrawString("1.6", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(15) - 5))
            creator.DrawString("1.7", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(16) - 5))
            creator.DrawString("1.8", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(17) - 5))
            creator.DrawString("1.9", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(18) - 5))
            creator.DrawString("2.0", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(19) - 5))
        Else
            creator.DrawString("0.0", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(MaY - 5))
            creator.DrawString("0.1", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(0) - 5))
            creator.DrawString("0.2", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(1) - 5))
            creator.DrawString("0.3", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(2) - 5))
            creator.DrawString("0.4", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(3) - 5))
            creator.DrawString("0.5", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(4) - 5))
            creator.DrawString("0.6", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(5) - 5))
            creator.DrawString("0.7", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(6) - 5))
            creator.DrawString("0.8", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(7) - 5))
            creator.DrawString("0.9", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(8) - 5))
            creator.DrawString("1.0", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(9) - 5))
            creator.DrawString("1.1", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(10) - 5))
            creator.DrawString("1.2", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(11) - 5))
            creator.DrawString("1.3", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(12) - 5))
            creator.DrawString("1.4", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(13) - 5))
            creator.DrawString("1.5", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(14) - 5))
            creator.DrawString("1.6", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(15) - 5))
            creator.DrawString("1.7", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(16) - 5))
            creator.DrawString("1.8", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(17) - 5))
            creator.DrawString("1.9", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(18) - 5))
            creator.DrawString("2.0", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(19) - 5))
            creator.DrawString("2.1", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(20) - 5))
            creator.DrawString("2.2", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(21) - 5))
            creator.DrawString("2.3", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(22) - 5))
            creator.DrawString("2.4", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(23) - 5))
            creator.DrawString("2.5", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(24) - 5))
            creator.DrawString("2.6", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(25) - 5))
            creator.DrawString("2.7", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(26) - 5))
            creator.DrawString("2.8", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(27) - 5))
            creator.DrawString("2.9", ScaleFont2, Brushes.Black, CSng(MiX - 25), CSng(tmpY(28) - 5))
        End If

        'scaling of Y-axis
        If ScaleY <= 1 Then
            ' Scaley2 is CD per pixel, chosen so that the grid top (center) stands for 1.0, 2.0 or
            ' 2.9. With center 400 it is 1 / 350, so CD 0.2 plots at 750 - 70 = 680.
            Scaley2 = 1.0# / (MiY - center)
        ElseIf ScaleY > 1 And ScaleY <= 2 Then
            Scaley2 = 2.0# / (MiY - center)
        Else
            Scaley2 = 2.9 / (MiY - center)
        End If

        'scale of x-axis
        ScaleXp = 120.0# / (MaX - MiX)

        'Draw drag coefficient
        For MachNr = 0 To WingNrMach - 1
            ' Each pass draws the segment from alpha n to alpha n + 1, so the loop stops one short
            ' of the last alpha.
            For AlphaNr = 0 To WingNrAlpha - 2

                ' The axis range comes from WingCd, but the plotted values are read from the grid.
                ' The grid must hold the same numbers as WingCd for the curves to stay inside the
                ' chart.
                reversey = CDbl(dgvWingCd.Rows(MachNr).Cells(AlphaNr + 2).Value)
                reversey2 = CDbl(dgvWingCd.Rows(MachNr).Cells(AlphaNr + 3).Value)
                Alpha1 = WingAlpha(AlphaNr)
                Alpha2 = WingAlpha(AlphaNr + 1)

                CalcY = reversey
                CalcY2 = reversey2
                ' The x axis starts at alpha -30, so 30 is added to make the left edge zero.
                ShiftX1 = Alpha1 + 30
                ShiftX2 = Alpha2 + 30

                ' Example: alpha 0 gives 80 + 30 * 7 = 290, which is tmpX(6), the "0" label.
                X1 = MiX + ShiftX1 / ScaleXp
                Y1 = MiY - CalcY / Scaley2
                X2 = MiX + ShiftX2 / ScaleXp
                Y2 = MiY - CalcY2 / Scaley2

                ' Only Mach rows 0 to 25 have a pen, so any further rows are never drawn.
                Select Case MachNr

                    Case 0
                        ' Column 1 of a Mach row switches that curve on when it holds 1.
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
        C3 = (MaX - MiX) / 2 + MiX

        ' The name is cut to 20 characters because it is both the chart title and part of the
        ' saved file name.
        tmpLine = lblAircraft.Text
        If tmpLine.Length > 20 Then
            tmpLine = Mid(tmpLine, 1, 20)
        End If

        TextString = tmpLine

        TextNr = tmpLine.Length
        ' Each character is taken as roughly one font size wide to centre the text on C3. For
        ' example, "CD vs AOA" is 9 * 14 / 2 = 63 px left of C3 = 500.
        TextX = CInt(C3 - PicFont.Size * TextNr / 2)
        creator.DrawString(TextString, PicFont, Brushes.Black, CSng(TextX), CSng(center - 50))

        tmpLine = "CD vs AOA"
        TextNr = tmpLine.Length
        TextX = CInt(C3 - PicFont.Size * TextNr / 2)
        creator.DrawString(tmpLine, PicFont, Brushes.Black, CSng(TextX), CSng(center - 30))

        'create label
        tmpLine = "AOA"
        TextNr = tmpLine.Length
        TextX = CInt(C3 - PicFont.Size * TextNr / 2)
        creator.DrawString(tmpLine, PicFont, Brushes.Black, CSng(TextX), CSng(MaY + 18))

        ' The CD label is placed about halfway up the plot, left of the value labels.
        creator.DrawString("CD", PicFont, Brushes.Black, CSng(MiX - 60), CSng(MaY - 20 - (MaY - center) / 2))
        creator.DrawString("Mach", PicFont, Brushes.Black, CSng(MaX + 20), CSng(center))
        ' DateTime.Today is turned into text using the current culture, so the footer date format
        ' follows the user's settings.
        creator.DrawString("Created by Flight Model Manager (" & DateTime.Today & ")", ScaleFontMini, Brushes.Black, CSng(5), CSng(tmpChordPic.Height - 20))

        'draw the MACH-values
        For LegendNr = 0 To WingMach.Length - 1
            tmpMach = Format(WingMach(LegendNr), "0.00")
            ' Legend rows are 20 px apart, starting just below the "Mach" heading at center.
            creator.DrawString(tmpMach, PicFont, Brushes.Black, CSng(MaX + 20), CSng(center + 20 + LegendNr * 20))
            X1 = MaX + 60
            X2 = MaX + 100

            ' The sample line sits 10 px below its text so that it lines up with the middle of the
            ' label.
            Y1 = center + 30 + LegendNr * 20
            Y2 = Y1


            Select Case LegendNr

                Case 0

                    creator.DrawLine(Pen_0, X1, Y1, X2, Y2)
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

        ' The control keeps showing this bitmap, and the same bitmap is then used for saving.
        Dim oldPic As Image = picCd.BackgroundImage
        picCd.BackgroundImage = tmpChordPic
        If oldPic IsNot Nothing AndAlso oldPic IsNot objGraphCd.BackgroundImage Then oldPic.Dispose()


        If SavePic = True Then
            ' The file name depends only on the truncated aircraft name, so saving the same
            ' aircraft again writes to the same path.
            tmpChart = ProgramPath & "\" & String.Join("_", TextString.Split(IO.Path.GetInvalidFileNameChars())) & "_CDvsAOA.jpg"
            tmpChordPic.Save(tmpChart, System.Drawing.Imaging.ImageFormat.Jpeg)
        End If

        creator.Dispose()
        ScaleFontMini.Dispose()
        ScaleFont2.Dispose()
        ScaleFont.Dispose()
        PicFont.Dispose()
        TitleFont.Dispose()

    End Sub

#End Region

End Class
