' Draws the military-power fuel flow against Mach chart into a fixed 1280x800 bitmap, shows it
' through SetChartImage in picFF_Mil, and can also save it as a JPEG. Drawing goes in a fixed
' order. First the grid is built, which fixes PlotTop at 138 and PlotRight at 920. Those two
' values set the pixel scales used for the labels and the data curves, so the grid must come
' first. One polyline is drawn for each altitude row of dgvFuelFlow2 whose column 1 is 1, using
' the Mach values in ThrustMach and the pens Pen_0 to Pen_25. After that come the titles and an
' altitude legend built from ThrustAlt.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SavePic only adds the JPEG write at the end. The chart is built and passed to SetChartImage
    ''' either way, except on the empty-grid exit below.
    ''' </summary>
    Private Sub DrawFF_Mil(ByVal SavePic As Boolean)
        Dim LabelText As String
        Dim XMajor() As Double
        Dim YMajor() As Double
        Dim bmp As Bitmap
        Dim CentreX As Integer
        Dim TextX As Integer
        Dim XLineCount As Object
        Dim GridStep As Object
        Dim G As Graphics
        Dim StepDivisor As Integer
        Dim XLines As Integer()
        Dim YLines As Integer()
        Dim XStepCount As Integer
        Dim YStepCount As Integer
        Dim XMajorIndex As Integer
        Dim YMajorIndex As Integer
        Dim I As Integer
        Dim J As Integer
        Dim PlotLeft As Integer
        Dim PlotRight As Integer
        Dim PlotBottom As Integer
        Dim MachA As Double
        Dim MachE As Double
        Dim FlowA As Double
        Dim FlowE As Double
        Dim Strings As String
        Dim Str0 As String
        Dim FontTitle As Font
        Dim Font10sans As Font
        Dim Font10bold As Font
        Dim Font14 As Font
        Dim Font8 As Font
        Dim YLineCount As Object
        Dim PlotTop As Integer

        ' Every font created here is disposed together with G on both exit paths. A font added
        ' here must also be added to both dispose lines.
        Font8 = New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular)
        Font10sans = New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        Font10bold = New Font(FontFamily.GenericSerif, 10, FontStyle.Bold)
        ' FontTitle is 14 point; the centring sums below use its Size.
        FontTitle = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        Font14 = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)

        ' G.Clear(Color.White) makes the premultiplied ARGB background fully opaque. This matters
        ' for the JPEG save, since JPEG stores no alpha.
        bmp = New Bitmap(1280, 800, Imaging.PixelFormat.Format32bppPArgb)
        G = Graphics.FromImage(bmp)
        G.Clear(Color.White)
        G.InterpolationMode = InterpolationMode.HighQualityBicubic

        ' With no rows, the plain white bitmap is still passed to SetChartImage. SavePic is
        ' ignored in this case, because the method returns before the save.
        If dgvFuelFlow2.Rows.Count = 0 Then
            G.Dispose() : Font8.Dispose() : Font10sans.Dispose() : Font10bold.Dispose() : FontTitle.Dispose() : Font14.Dispose()
            SetChartImage(picFF_Mil, bmp, objGraphFF2)
            Exit Sub
        End If

        ' StepDivisor only feeds GridStep. Changing it rescales the whole grid, because each fine
        ' step is 4 * GridStep.
        StepDivisor = 180
        PlotTop = 50

        PlotLeft = 200
        ' PlotBottom is 750, which leaves 50 pixels below the grid for the Mach labels at y = 755
        ' and the axis title at y = 768.
        PlotBottom = bmp.Height - 50
        PlotRight = bmp.Width - 50

        ' These counts give 121 vertical fine lines (0 to 120) and 103 horizontal ones (0 to 102).
        ' The counts, not the bitmap edges, decide where the grid ends. ReDim with these bounds
        ' leaves one extra unfilled element in each array.
        XLineCount = 121
        YLineCount = 103

        ReDim XLines(XLineCount)
        ReDim YLines(YLineCount)

        ' GridStep = (800 * 0.4 - 50) / 180 = 1.5, so each fine grid step is 4 * 1.5 = 6 pixels.
        ' Every scale below follows from this and the fixed 1280x800 bitmap.
        GridStep = (bmp.Height * 0.4 - 50) / StepDivisor
        XLines(0) = PlotLeft
        I = 1

        Do Until I = XLineCount

            ' XLines(I) = 200 + 6 * I, so index 120 is x = 920.
            XLines(I) = XLines(I - 1) + 4 * GridStep
            I = I + 1

        Loop

        I = PlotBottom
        J = 0
        Do Until J = YLineCount
            YLines(J) = I
            ' YLines(J) = 750 - 6 * J, moving up the image.
            I = I - 4 * GridStep
            J = J + 1
        Loop

        ' The top of the grid is 750 - 102 * 6 = 138. This replaces the 50 set above before
        ' anything reads PlotTop.
        PlotTop = YLines(J - 1)

        ' XLineCount / 5 + 2 is 26.2, stored as upper bound 26, but the grid loop fills only 0 to 24.
        ' YMajor likewise gets bound 23 with only 0 to 16 used.
        ReDim XMajor(XLineCount / 5 + 2)
        ReDim YMajor(YLineCount / 5 + 2)

        ' XStepCount starts at 5, so fine column 0 (the left axis) is a major line. Majors repeat
        ' every 5 columns, which is 30 pixels or 0.1 Mach, filling XMajor(0) to XMajor(24).
        XStepCount = 5
        XMajorIndex = 0
        I = 0
        ' Major lines are black and always drawn. Fine lines are gray and drawn only when
        ' blnCLFineGrid is True, but their positions in XLines are used either way.
        Do Until I = XLineCount
            If XStepCount = 5 Then
                XMajor(XMajorIndex) = XLines(I)
                G.DrawLine(BlackPen, XLines(I), PlotTop, XLines(I), PlotBottom)
                XMajorIndex = XMajorIndex + 1
                XStepCount = 0
            Else
                If blnCLFineGrid = True Then
                    G.DrawLine(GrayPen, XLines(I), PlotTop, XLines(I), PlotBottom)
                End If

            End If

            XStepCount = XStepCount + 1
            I = I + 1
        Loop

        ' PlotRight is narrowed from 1230 to the last fine line, 200 + 120 * 6 = 920. The horizontal
        ' lines and MachPerPixel both depend on this, so it must stay after the vertical grid loop.
        PlotRight = XLines(I - 1)

        YMajorIndex = 0
        ' YStepCount starts at 0, so major lines fall on fine rows 6, 12 ... 102, giving YMajor(0) to
        ' YMajor(16). Row 0, the bottom edge, never gets a major line, which is why the bottom axis
        ' is drawn separately afterwards.
        YStepCount = 0
        I = 0
        ' These horizontal lines run from PlotLeft to the narrowed PlotRight of 920, so they stop
        ' exactly at the last vertical line.
        Do Until I = YLineCount
            If YStepCount = 6 Then
                YMajor(YMajorIndex) = YLines(I)
                G.DrawLine(BlackPen, PlotLeft, YLines(I), PlotRight, YLines(I))
                YMajorIndex = YMajorIndex + 1
                YStepCount = 0
            Else
                If blnCLFineGrid = True Then
                    G.DrawLine(GrayPen, PlotLeft, YLines(I), PlotRight, YLines(I))
                End If
            End If
            YStepCount = YStepCount + 1
            I = I + 1
        Loop

        G.DrawLine(BlackPen, PlotLeft, PlotBottom, PlotRight, PlotBottom)

        ' Each Mach label sits 5 pixels left of its major line, so the text falls roughly under
        ' it. The labels 0 to 2.4 match XMajor(0) to XMajor(24), which agrees with the 2.4 / 720
        ' scale in MachPerPixel.
        G.DrawString("0", Font10sans, Brushes.Black, PlotLeft - 5, PlotBottom + 5)

        G.DrawString("0.1", Font10sans, Brushes.Black, XMajor(1) - 5, PlotBottom + 5)
        G.DrawString("0.2", Font10sans, Brushes.Black, XMajor(2) - 5, PlotBottom + 5)
        G.DrawString("0.3", Font10sans, Brushes.Black, XMajor(3) - 5, PlotBottom + 5)
        G.DrawString("0.4", Font10sans, Brushes.Black, XMajor(4) - 5, PlotBottom + 5)
        G.DrawString("0.5", Font10sans, Brushes.Black, XMajor(5) - 5, PlotBottom + 5)
        G.DrawString("0.6", Font10sans, Brushes.Black, XMajor(6) - 5, PlotBottom + 5)
        G.DrawString("0.7", Font10sans, Brushes.Black, XMajor(7) - 5, PlotBottom + 5)
        G.DrawString("0.8", Font10sans, Brushes.Black, XMajor(8) - 5, PlotBottom + 5)
        G.DrawString("0.9", Font10sans, Brushes.Black, XMajor(9) - 5, PlotBottom + 5)
        G.DrawString("1.0", Font10sans, Brushes.Black, XMajor(10) - 5, PlotBottom + 5)
        G.DrawString("1.1", Font10sans, Brushes.Black, XMajor(11) - 5, PlotBottom + 5)
        G.DrawString("1.2", Font10sans, Brushes.Black, XMajor(12) - 5, PlotBottom + 5)
        G.DrawString("1.3", Font10sans, Brushes.Black, XMajor(13) - 5, PlotBottom + 5)
        G.DrawString("1.4", Font10sans, Brushes.Black, XMajor(14) - 5, PlotBottom + 5)
        G.DrawString("1.5", Font10sans, Brushes.Black, XMajor(15) - 5, PlotBottom + 5)
        G.DrawString("1.6", Font10sans, Brushes.Black, XMajor(16) - 5, PlotBottom + 5)
        G.DrawString("1.7", Font10sans, Brushes.Black, XMajor(17) - 5, PlotBottom + 5)
        G.DrawString("1.8", Font10sans, Brushes.Black, XMajor(18) - 5, PlotBottom + 5)
        G.DrawString("1.9", Font10sans, Brushes.Black, XMajor(19) - 5, PlotBottom + 5)
        G.DrawString("2.0", Font10sans, Brushes.Black, XMajor(20) - 5, PlotBottom + 5)
        G.DrawString("2.1", Font10sans, Brushes.Black, XMajor(21) - 5, PlotBottom + 5)
        G.DrawString("2.2", Font10sans, Brushes.Black, XMajor(22) - 5, PlotBottom + 5)
        G.DrawString("2.3", Font10sans, Brushes.Black, XMajor(23) - 5, PlotBottom + 5)
        G.DrawString("2.4", Font10sans, Brushes.Black, XMajor(24) - 5, PlotBottom + 5)

        ' The flow-axis zero goes at (190, 745), just left of the bottom-left corner, beside the
        ' Mach-axis zero.
        G.DrawString("0", Font10sans, Brushes.Black, PlotLeft - 10, PlotBottom - 5)

        ' Each label is 2000 above the last because a major row is 36 pixels, and 36 * 34000 / 612
        ' = 2000. Four-digit labels sit 35 pixels left of the axis and five-digit ones 42. The -5
        ' roughly centres the text on its line.
        G.DrawString("2000", Font10sans, Brushes.Black, PlotLeft - 35, YMajor(0) - 5)
        G.DrawString("4000", Font10sans, Brushes.Black, PlotLeft - 35, YMajor(1) - 5)
        G.DrawString("6000", Font10sans, Brushes.Black, PlotLeft - 35, YMajor(2) - 5)
        G.DrawString("8000", Font10sans, Brushes.Black, PlotLeft - 35, YMajor(3) - 5)
        G.DrawString("10000", Font10sans, Brushes.Black, PlotLeft - 42, YMajor(4) - 5)
        G.DrawString("12000", Font10sans, Brushes.Black, PlotLeft - 42, YMajor(5) - 5)
        G.DrawString("14000", Font10sans, Brushes.Black, PlotLeft - 42, YMajor(6) - 5)
        G.DrawString("16000", Font10sans, Brushes.Black, PlotLeft - 42, YMajor(7) - 5)
        G.DrawString("18000", Font10sans, Brushes.Black, PlotLeft - 42, YMajor(8) - 5)
        G.DrawString("20000", Font10sans, Brushes.Black, PlotLeft - 42, YMajor(9) - 5)
        G.DrawString("22000", Font10sans, Brushes.Black, PlotLeft - 42, YMajor(10) - 5)
        G.DrawString("24000", Font10sans, Brushes.Black, PlotLeft - 42, YMajor(11) - 5)
        G.DrawString("26000", Font10sans, Brushes.Black, PlotLeft - 42, YMajor(12) - 5)
        G.DrawString("28000", Font10sans, Brushes.Black, PlotLeft - 42, YMajor(13) - 5)
        G.DrawString("30000", Font10sans, Brushes.Black, PlotLeft - 42, YMajor(14) - 5)
        G.DrawString("32000", Font10sans, Brushes.Black, PlotLeft - 42, YMajor(15) - 5)
        G.DrawString("34000", Font10sans, Brushes.Black, PlotLeft - 42, YMajor(16) - 5)

        Dim FlowPerPixel As Double
        Dim MachPerPixel As Double

        ' This gives 34000 / 612, about 55.6 lbs/hour per pixel. So flow 34000 maps to y = 138,
        ' the same line as YMajor(16). It must come after the grid loops have set PlotTop.
        FlowPerPixel = 34000 / (PlotBottom - PlotTop)
        ' This is 2.4 / 720, or 300 pixels per Mach, so Mach 0.8 lands at x = 200 + 240 = 440, on
        ' the 0.8 label at XMajor(8).
        MachPerPixel = 2.4 / (PlotRight - PlotLeft)

        Dim X_1, Y_1, X_2, Y_2 As Integer

        For I = 0 To ThrustNrAlt - 1
            For J = 0 To ThrustNrMach - 2
                Strings = dgvFuelFlow2.Rows(I).Cells(J + 2).Value
                FlowA = Convert.ToDouble(Strings)
                Str0 = dgvFuelFlow2.Rows(I).Cells(J + 3).Value
                FlowE = Convert.ToDouble(Str0)

                MachA = ThrustMach(J)
                MachE = ThrustMach(J + 1)

                ' Assigning the Double result to an Integer rounds to the nearest pixel. For
                ' example, flow 17000 gives 17000 / (34000 / 612) = 306, so Y = 750 - 306 = 444.
                X_1 = PlotLeft + MachA / MachPerPixel
                Y_1 = PlotBottom - FlowA / FlowPerPixel

                X_2 = PlotLeft + MachE / MachPerPixel
                Y_2 = PlotBottom - FlowE / FlowPerPixel

                Select Case I
                    Case 0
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

        ' CentreX = 720 / 2 + 200 = 560, the middle of the grid rather than of the bitmap.
        CentreX = (PlotRight - PlotLeft) / 2 + PlotLeft

        LabelText = lblAircraft.Text
        ' Names longer than 20 characters are cut to their first 20 with Mid. This limits both the
        ' title width and the saved file name.
        If LabelText.Length > 20 Then
            LabelText = Mid(LabelText, 1, 20)
        End If
        ' Strings, which held cell text during the data loop, now holds the aircraft name. The
        ' save at the end passes it to ProgramFile, so this assignment must stay after the data
        ' loop.
        Strings = LabelText
        J = LabelText.Length
        ' This is rough centring that treats each character as FontTitle.Size (14) pixels wide, so a
        ' 20-character name starts at 560 - 140 = 420.
        TextX = CentreX - FontTitle.Size * J / 2
        ' The aircraft name is drawn 50 pixels above the grid top, at y = 88, with the subtitle
        ' below it at 108.
        G.DrawString(Strings, FontTitle, Brushes.Black, TextX, PlotTop - 50)

        LabelText = "Mil FuelFlow vs Mach"
        J = LabelText.Length
        ' The subtitle uses a fixed 80-pixel offset instead of the per-character estimate, so it
        ' starts at x = 480.
        TextX = CentreX - 80
        G.DrawString(LabelText, FontTitle, Brushes.Black, TextX, PlotTop - 30)

        LabelText = "Mach"
        J = LabelText.Length
        ' With the same per-character estimate, "Mach" starts at 560 - 14 * 4 / 2 = 532.
        TextX = CentreX - FontTitle.Size * J / 2
        G.DrawString(LabelText, FontTitle, Brushes.Black, TextX, PlotBottom + 18)


        ' The axis title is split over two lines at x = 50. With the grid 612 pixels tall,
        ' "FuelFlow" lands at y = 750 - 20 - 306 = 424 and "lbs/hour" at 444, around the grid's
        ' mid-height.
        G.DrawString("FuelFlow", FontTitle, Brushes.Black, PlotLeft - 150, PlotBottom - 20 - ((PlotBottom - PlotTop) / 2))
        G.DrawString("lbs/hour", FontTitle, Brushes.Black, PlotLeft - 150, PlotBottom - ((PlotBottom - PlotTop) / 2))

        '***ALT

        G.DrawString("Alt", FontTitle, Brushes.Black, 1100, PlotTop)


        '*** Notes
        G.DrawString("Created by Flight Model Manager (" & CStr(Date.Today) & ")", Font8, Brushes.Black, 5, bmp.Height - 20)

        '*** PEN
        For I = 0 To ThrustAlt.Length - 1

            ' The legend lists every ThrustAlt entry, not just ThrustNrAlt of them, 20 pixels
            ' apart starting at PlotTop + 20. The x positions 1100 to 1200 assume the 1280-pixel width.
            G.DrawString(CStr(ThrustAlt(I)), FontTitle, Brushes.Black, 1100, PlotTop + 20 + I * 20)

            ' Each legend sample spans x 1160 to 1200, 10 pixels below the top of its altitude
            ' text. Entry 0 has its text at y = 158 and its lines at 168 and 170.
            X_1 = 1160
            X_2 = 1200
            Y_1 = PlotTop + 30 + I * 20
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


        ' The Graphics object and fonts are released before the bitmap is handed on. bmp itself is
        ' not disposed here: it goes to SetChartImage and is then still read by the save below.
        G.Dispose() : Font8.Dispose() : Font10sans.Dispose() : Font10bold.Dispose() : FontTitle.Dispose() : Font14.Dispose()
        SetChartImage(picFF_Mil, bmp, objGraphFF2)

        ' The JPEG is written from the same bitmap after it has been passed for display, so it
        ' holds the same chart, including the footer with today's date.
        If SavePic = True Then
            Dim SavePath As String
            ' The file is written as ProgramPath\<name>_Mil_FFvsMach.jpg, with "_" for characters
            ' not allowed in file names.
            SavePath = ProgramFile(Strings, "_Mil_FFvsMach.jpg")
            bmp.Save(SavePath, Imaging.ImageFormat.Jpeg)

        End If
    End Sub

End Class
