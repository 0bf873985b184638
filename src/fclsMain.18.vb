Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Renders the military-power fuel flow chart into a new 1280x800 bitmap, shows it in picFF_Mil
    ''' and, when SavePic is True, also writes it as a JPEG. Rows of dgvFuelFlow2 are altitudes;
    ''' columns from 2 on hold the flow for each Mach breakpoint.
    ''' </summary>
    Private Sub DrawFF_Mil(ByVal SavePic As Boolean)
        Dim Text As String
        Dim XaMach() As Double
        Dim YAlt() As Double
        Dim bmp As Bitmap
        Dim pX As Integer
        Dim pY As Integer
        Dim resX As Object
        Dim PixRes As Object
        Dim X As Double
        Dim oldX As Double
        Dim Y As Double
        Dim oldY As Double
        Dim G As Graphics
        Dim X0 As Integer
        Dim XpixMach As Integer()
        Dim YpixAlt As Integer()
        Dim X_Grad As Integer
        Dim Y_Grad As Integer
        Dim X_pixLast As Integer
        Dim Y_pixLast As Integer
        Dim I As Integer
        Dim J As Integer
        Dim Xa As Integer
        Dim Xe As Integer
        Dim Ya As Integer
        Dim Ye As Integer
        Dim MachA As Double
        Dim MachE As Double
        Dim FlowA As Double
        Dim FlowE As Double
        Dim Strings As String
        Dim Str0 As String
        Dim Font10 As Font
        Dim Font10sans As Font
        Dim Font10bold As Font
        Dim Font14 As Font
        Dim Font8 As Font
        Dim resY As Object
        Dim Y0 As Integer

        Font8 = New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular)
        Font10sans = New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        Font10bold = New Font(FontFamily.GenericSerif, 10, FontStyle.Bold)
        ' Font10 is 14 point; the centring sums below use its Size.
        Font10 = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        Font14 = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)

        bmp = New Bitmap(1280, 800, Imaging.PixelFormat.Format32bppPArgb)
        G = Graphics.FromImage(bmp)
        G.Clear(Color.White)
        G.InterpolationMode = InterpolationMode.HighQualityBicubic

        ' With no rows, the picture gets the blank white bitmap and nothing is saved, even when
        ' SavePic is True.
        If dgvFuelFlow2.Rows.Count = 0 Then
            G.Dispose() : Font8.Dispose() : Font10sans.Dispose() : Font10bold.Dispose() : Font10.Dispose() : Font14.Dispose()
            SetFF_MilImage(bmp)
            Exit Sub
        End If

        X0 = 180
        Y0 = 50

        Xa = 200
        Ya = bmp.Height - 50
        Xe = bmp.Width - 50

        resX = 121
        resY = 103

        ReDim XpixMach(resX)
        ReDim YpixAlt(resY)

        Ye = Ya
        ' PixRes = (800 * 0.4 - 50) / 180 = 1.5, so each fine grid step is 4 * 1.5 = 6 pixels.
        ' Every scale below follows from this and the fixed 1280x800 bitmap.
        PixRes = (bmp.Height * 0.4 - 50) / X0
        XpixMach(0) = Xa
        I = 1

        Do Until I = resX

            ' XpixMach(I) = 200 + 6 * I, so index 120 is x = 920.
            XpixMach(I) = XpixMach(I - 1) + 4 * PixRes
            I = I + 1

        Loop

        I = Ya
        J = 0
        Do Until J = resY
            YpixAlt(J) = I
            ' YpixAlt(J) = 750 - 6 * J, moving up the image.
            I = I - 4 * PixRes
            J = J + 1
        Loop

        ' The top of the grid is 750 - 102 * 6 = 138. This replaces the 50 set above before
        ' anything reads Y0.
        Y0 = YpixAlt(J - 1)

        ' resX / 5 + 2 is 26.2, stored as upper bound 26, but the grid loop fills only 0 to 24.
        ' YAlt likewise gets bound 23 with only 0 to 16 used.
        ReDim XaMach(resX / 5 + 2)
        ReDim YAlt(resY / 5 + 2)

        ' X_Grad starts at 5, so fine column 0 (the left axis) is a major line. Majors repeat
        ' every 5 columns, which is 30 pixels or 0.1 Mach, filling XaMach(0) to XaMach(24).
        X_Grad = 5
        X_pixLast = 0
        I = 0
        Do Until I = resX
            If X_Grad = 5 Then
                XaMach(X_pixLast) = XpixMach(I)
                G.DrawLine(BlackPen, XpixMach(I), Y0, XpixMach(I), Ya)
                X_pixLast = X_pixLast + 1
                X_Grad = 0
            Else
                If blnCLFineGrid = True Then
                    G.DrawLine(GrayPens, XpixMach(I), Y0, XpixMach(I), Ya)
                End If

            End If

            X_Grad = X_Grad + 1
            I = I + 1
        Loop

        ' Xe is narrowed from 1230 to the last fine line, 200 + 120 * 6 = 920. The horizontal
        ' lines and pxRes both depend on this, so it must stay after the vertical grid loop.
        Xe = XpixMach(I - 1)

        Y_pixLast = 0
        ' Y_Grad starts at 0, so major lines fall on fine rows 6, 12 ... 102, giving YAlt(0) to
        ' YAlt(16). Row 0, the bottom edge, never gets a major line, which is why the bottom axis
        ' is drawn separately afterwards.
        Y_Grad = 0
        I = 0
        Do Until I = resY
            If Y_Grad = 6 Then
                YAlt(Y_pixLast) = YpixAlt(I)
                G.DrawLine(BlackPen, Xa, YpixAlt(I), Xe, YpixAlt(I))
                Y_pixLast = Y_pixLast + 1
                Y_Grad = 0
            Else
                If blnCLFineGrid = True Then
                    G.DrawLine(GrayPens, Xa, YpixAlt(I), Xe, YpixAlt(I))
                End If
            End If
            Y_Grad = Y_Grad + 1
            I = I + 1
        Loop

        ' Bottom axis at y = 750, because the horizontal loop never draws a major line on fine row
        ' 0.
        G.DrawLine(BlackPen, Xa, Ye, Xe, Ye)

        G.DrawString("0", Font10sans, Brushes.Black, Xa - 5, Ya + 5)

        G.DrawString("0.1", Font10sans, Brushes.Black, XaMach(1) - 5, Ya + 5)
        G.DrawString("0.2", Font10sans, Brushes.Black, XaMach(2) - 5, Ya + 5)
        G.DrawString("0.3", Font10sans, Brushes.Black, XaMach(3) - 5, Ya + 5)
        G.DrawString("0.4", Font10sans, Brushes.Black, XaMach(4) - 5, Ya + 5)
        G.DrawString("0.5", Font10sans, Brushes.Black, XaMach(5) - 5, Ya + 5)
        G.DrawString("0.6", Font10sans, Brushes.Black, XaMach(6) - 5, Ya + 5)
        G.DrawString("0.7", Font10sans, Brushes.Black, XaMach(7) - 5, Ya + 5)
        G.DrawString("0.8", Font10sans, Brushes.Black, XaMach(8) - 5, Ya + 5)
        G.DrawString("0.9", Font10sans, Brushes.Black, XaMach(9) - 5, Ya + 5)
        G.DrawString("1.0", Font10sans, Brushes.Black, XaMach(10) - 5, Ya + 5)
        G.DrawString("1.1", Font10sans, Brushes.Black, XaMach(11) - 5, Ya + 5)
        G.DrawString("1.2", Font10sans, Brushes.Black, XaMach(12) - 5, Ya + 5)
        G.DrawString("1.3", Font10sans, Brushes.Black, XaMach(13) - 5, Ya + 5)
        G.DrawString("1.4", Font10sans, Brushes.Black, XaMach(14) - 5, Ya + 5)
        G.DrawString("1.5", Font10sans, Brushes.Black, XaMach(15) - 5, Ya + 5)
        G.DrawString("1.6", Font10sans, Brushes.Black, XaMach(16) - 5, Ya + 5)
        G.DrawString("1.7", Font10sans, Brushes.Black, XaMach(17) - 5, Ya + 5)
        G.DrawString("1.8", Font10sans, Brushes.Black, XaMach(18) - 5, Ya + 5)
        G.DrawString("1.9", Font10sans, Brushes.Black, XaMach(19) - 5, Ya + 5)
        G.DrawString("2.0", Font10sans, Brushes.Black, XaMach(20) - 5, Ya + 5)
        G.DrawString("2.1", Font10sans, Brushes.Black, XaMach(21) - 5, Ya + 5)
        G.DrawString("2.2", Font10sans, Brushes.Black, XaMach(22) - 5, Ya + 5)
        G.DrawString("2.3", Font10sans, Brushes.Black, XaMach(23) - 5, Ya + 5)
        G.DrawString("2.4", Font10sans, Brushes.Black, XaMach(24) - 5, Ya + 5)

        G.DrawString("0", Font10sans, Brushes.Black, Xa - 10, Ya - 5)

        ' The vertical axis is fuel flow in lbs/hour, at 2000 per major line up to 34000 at the
        ' top edge.
        G.DrawString("2000", Font10sans, Brushes.Black, Xa - 35, YAlt(0) - 5)
        G.DrawString("4000", Font10sans, Brushes.Black, Xa - 35, YAlt(1) - 5)
        G.DrawString("6000", Font10sans, Brushes.Black, Xa - 35, YAlt(2) - 5)
        G.DrawString("8000", Font10sans, Brushes.Black, Xa - 35, YAlt(3) - 5)
        G.DrawString("10000", Font10sans, Brushes.Black, Xa - 42, YAlt(4) - 5)
        G.DrawString("12000", Font10sans, Brushes.Black, Xa - 42, YAlt(5) - 5)
        G.DrawString("14000", Font10sans, Brushes.Black, Xa - 42, YAlt(6) - 5)
        G.DrawString("16000", Font10sans, Brushes.Black, Xa - 42, YAlt(7) - 5)
        G.DrawString("18000", Font10sans, Brushes.Black, Xa - 42, YAlt(8) - 5)
        G.DrawString("20000", Font10sans, Brushes.Black, Xa - 42, YAlt(9) - 5)
        G.DrawString("22000", Font10sans, Brushes.Black, Xa - 42, YAlt(10) - 5)
        G.DrawString("24000", Font10sans, Brushes.Black, Xa - 42, YAlt(11) - 5)
        G.DrawString("26000", Font10sans, Brushes.Black, Xa - 42, YAlt(12) - 5)
        G.DrawString("28000", Font10sans, Brushes.Black, Xa - 42, YAlt(13) - 5)
        G.DrawString("30000", Font10sans, Brushes.Black, Xa - 42, YAlt(14) - 5)
        G.DrawString("32000", Font10sans, Brushes.Black, Xa - 42, YAlt(15) - 5)
        G.DrawString("34000", Font10sans, Brushes.Black, Xa - 42, YAlt(16) - 5)

        Dim pyResMin As Double
        Dim pxRes As Double

        ' This gives 34000 / 612, about 55.6 lbs/hour per pixel, so one labelled step of 2000 is
        ' 36 pixels and a flow of 17000 plots at y = 750 - 306 = 444. Flows above 34000 or Mach
        ' above 2.4 are not clamped and fall outside the grid.
        pyResMin = 34000 / (Ye - Y0)
        ' This is 2.4 / 720, or 300 pixels per Mach, so Mach 0.8 lands at x = 200 + 240 = 440, on
        ' the 0.8 label at XaMach(8).
        pxRes = 2.4 / (Xe - Xa)

        Dim X_1, Y_1, X_2, Y_2 As Integer

        For I = 0 To ThrustNrAlt - 1
            For J = 0 To ThrustNrMach - 2
                ' Column J + 2 holds the flow at ThrustMach(J) and column J + 3 the flow at the
                ' next Mach, so each pass draws one segment between neighbouring breakpoints. This
                ' needs ThrustNrAlt rows, ThrustNrMach + 2 columns and ThrustNrMach Mach values,
                ' or an out-of-range error is raised. With ThrustNrMach below 2 nothing is
                ' plotted.
                Strings = dgvFuelFlow2.Rows(I).Cells(J + 2).Value
                ' Cell text that is not a number in the current culture throws here.
                X = Convert.ToDouble(Strings)
                Str0 = dgvFuelFlow2.Rows(I).Cells(J + 3).Value
                Y = Convert.ToDouble(Str0)

                MachA = ThrustMach(J)
                MachE = ThrustMach(J + 1)

                FlowA = X
                FlowE = Y
                oldX = MachA
                oldY = MachE

                X_1 = Xa + oldX / pxRes
                Y_1 = Ye - FlowA / pyResMin

                X_2 = Xa + oldY / pxRes
                Y_2 = Ye - FlowE / pyResMin

                ' Only rows 0 to 25 have a pen; later rows are read but never drawn.
                Select Case I
                    Case 0
                        ' The indexer takes (column, row): column 1 of this row must equal 1 for
                        ' its curve to be shown.
                        If dgvFuelFlow2(1, 0).Value = 1 Then
                            G.DrawLine(Pen_0, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 1
                        If dgvFuelFlow2(1, 1).Value = 1 Then
                            G.DrawLine(Pen_1, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 2
                        If dgvFuelFlow2(1, 2).Value = 1 Then
                            G.DrawLine(Pen_2, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 3
                        If dgvFuelFlow2(1, 3).Value = 1 Then
                            G.DrawLine(Pen_3, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 4
                        If dgvFuelFlow2(1, 4).Value = 1 Then
                            G.DrawLine(Pen_4, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 5
                        If dgvFuelFlow2(1, 5).Value = 1 Then
                            G.DrawLine(Pen_5, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 6
                        If dgvFuelFlow2(1, 6).Value = 1 Then
                            G.DrawLine(Pen_6, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 7
                        If dgvFuelFlow2(1, 7).Value = 1 Then
                            G.DrawLine(Pen_7, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 8
                        If dgvFuelFlow2(1, 8).Value = 1 Then
                            G.DrawLine(Pen_8, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 9
                        If dgvFuelFlow2(1, 9).Value = 1 Then
                            G.DrawLine(Pen_9, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 10
                        If dgvFuelFlow2(1, 10).Value = 1 Then
                            G.DrawLine(Pen_10, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 11
                        If dgvFuelFlow2(1, 11).Value = 1 Then
                            G.DrawLine(Pen_11, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 12
                        If dgvFuelFlow2(1, 12).Value = 1 Then
                            G.DrawLine(Pen_12, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 13
                        If dgvFuelFlow2(1, 13).Value = 1 Then
                            G.DrawLine(Pen_13, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 14
                        If dgvFuelFlow2(1, 14).Value = 1 Then
                            G.DrawLine(Pen_14, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 15
                        If dgvFuelFlow2(1, 15).Value = 1 Then
                            G.DrawLine(Pen_15, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 16
                        If dgvFuelFlow2(1, 16).Value = 1 Then
                            G.DrawLine(Pen_16, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 17
                        If dgvFuelFlow2(1, 17).Value = 1 Then
                            G.DrawLine(Pen_17, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 18
                        If dgvFuelFlow2(1, 18).Value = 1 Then
                            G.DrawLine(Pen_18, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 19
                        If dgvFuelFlow2(1, 19).Value = 1 Then
                            G.DrawLine(Pen_19, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 20
                        If dgvFuelFlow2(1, 20).Value = 1 Then
                            G.DrawLine(Pen_20, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 21
                        If dgvFuelFlow2(1, 21).Value = 1 Then
                            G.DrawLine(Pen_21, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 22
                        If dgvFuelFlow2(1, 22).Value = 1 Then
                            G.DrawLine(Pen_22, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 23
                        If dgvFuelFlow2(1, 23).Value = 1 Then
                            G.DrawLine(Pen_23, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 24
                        If dgvFuelFlow2(1, 24).Value = 1 Then
                            G.DrawLine(Pen_24, X_1, Y_1, X_2, Y_2)
                        End If

                    Case 25
                        If dgvFuelFlow2(1, 25).Value = 1 Then
                            G.DrawLine(Pen_25, X_1, Y_1, X_2, Y_2)
                        End If
                End Select

            Next
        Next

        ' Centre of the plot area: (920 - 200) / 2 + 200 = 560.
        pX = (Xe - Xa) / 2 + Xa

        Text = lblAircraft.Text
        If Text.Length > 20 Then
            Text = Mid(Text, 1, 20)
        End If
        ' Strings is reused here. In the plotting loop it held cell text; from now on it holds the
        ' trimmed aircraft name, which is also used as the JPEG file name when the chart is saved.
        Strings = Text
        J = Text.Length
        ' This is rough centring that treats each character as Font10.Size (14) pixels wide, so a
        ' 20-character name starts at 560 - 140 = 420.
        pY = pX - Font10.Size * J / 2
        G.DrawString(Strings, Font10, Brushes.Black, pY, Y0 - 50)

        Text = "Mil FuelFlow vs Mach"
        J = Text.Length
        pY = pX - 80
        G.DrawString(Text, Font10, Brushes.Black, pY, Y0 - 30)

        Text = "Mach"
        J = Text.Length
        pY = pX - Font10.Size * J / 2
        G.DrawString(Text, Font10, Brushes.Black, pY, Ya + 18)


        G.DrawString("FuelFlow", Font10, Brushes.Black, Xa - 150, Ya - 20 - ((Ya - Y0) / 2))
        G.DrawString("lbs/hour", Font10, Brushes.Black, Xa - 150, Ya - ((Ya - Y0) / 2))

        '***ALT

        G.DrawString("Alt", Font10, Brushes.Black, 1100, Y0)


        '*** Notes
        G.DrawString("Created by Flight Model Manager (" & CStr(Date.Today) & ")", Font8, Brushes.Black, 5, bmp.Height - 20)

        '*** PEN
        For I = 0 To ThrustAlt.Length - 1

            ' The legend lists every ThrustAlt entry, not just ThrustNrAlt of them, 20 pixels
            ' apart starting at Y0 + 20. The x positions 1100 to 1200 assume the 1280-pixel width.
            G.DrawString(CStr(ThrustAlt(I)), Font10, Brushes.Black, 1100, Y0 + 20 + I * 20)

            X_1 = 1160
            X_2 = 1200
            ' Each sample line sits 10 pixels below the top of its label and is drawn twice, 2
            ' pixels apart, to give a thicker swatch.
            Y_1 = Y0 + 30 + I * 20
            Y_2 = Y_1
            Select Case I
                Case 0
                    G.DrawLine(Pen_0, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_0, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 1
                    G.DrawLine(Pen_1, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_1, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 2
                    G.DrawLine(Pen_2, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_2, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 3
                    G.DrawLine(Pen_3, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_3, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 4
                    G.DrawLine(Pen_4, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_4, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 5
                    G.DrawLine(Pen_5, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_5, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 6
                    G.DrawLine(Pen_6, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_6, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 7
                    G.DrawLine(Pen_7, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_7, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 8
                    G.DrawLine(Pen_8, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_8, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 9
                    G.DrawLine(Pen_9, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_9, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 10
                    G.DrawLine(Pen_10, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_10, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 11
                    G.DrawLine(Pen_11, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_11, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 12
                    G.DrawLine(Pen_12, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_12, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 13
                    G.DrawLine(Pen_13, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_13, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 14
                    G.DrawLine(Pen_14, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_14, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 15
                    G.DrawLine(Pen_15, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_15, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 16
                    G.DrawLine(Pen_16, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_16, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 17
                    G.DrawLine(Pen_17, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_17, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 18
                    G.DrawLine(Pen_18, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_18, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 19
                    G.DrawLine(Pen_19, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_19, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 20
                    G.DrawLine(Pen_20, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_20, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 21
                    G.DrawLine(Pen_21, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_21, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 22
                    G.DrawLine(Pen_22, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_22, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 23
                    G.DrawLine(Pen_23, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_23, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 24
                    G.DrawLine(Pen_24, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_24, X_1, Y_1 + 2, X_2, Y_2 + 2)
                Case 25
                    G.DrawLine(Pen_25, X_1, Y_1, X_2, Y_2)
                    G.DrawLine(Pen_25, X_1, Y_1 + 2, X_2, Y_2 + 2)
            End Select
        Next


        G.Dispose() : Font8.Dispose() : Font10sans.Dispose() : Font10bold.Dispose() : Font10.Dispose() : Font14.Dispose()
        SetFF_MilImage(bmp)

        If SavePic = True Then
            Dim Save As String
            ' The file is written as ProgramPath\<name>_Mil_FFvsMach.jpg, with "_" for characters
            ' not allowed in file names.
            Save = ProgramPath & "\" & String.Join("_", Strings.Split(IO.Path.GetInvalidFileNameChars())) & "_Mil_FFvsMach.jpg"
            bmp.Save(Save, Imaging.ImageFormat.Jpeg)

        End If
    End Sub

    Private Sub SetFF_MilImage(ByVal img As Image)
        Dim old As Image = picFF_Mil.BackgroundImage
        picFF_Mil.BackgroundImage = img
        If old IsNot Nothing AndAlso old IsNot objGraphFF2.BackgroundImage Then old.Dispose()
    End Sub
End Class
