Imports System.Drawing.Imaging

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "Get the cL graph"

    'Lines color

    ''' <summary>
    ''' Draws the flap CL against AOA chart on a new 1200 x 800 bitmap and shows it in picFlapCl.
    ''' When SavePic is True it also writes the bitmap as a JPEG. Every pen field must be set before
    ''' this runs, because DrawLine throws on a Nothing pen.
    ''' </summary>
    Private Sub DrawFlapCl(ByVal SavePic As Boolean)
        'Save = false, display in a PictureBox
        'Save = true, save into a picture
        'Draw the CL of flap

        Dim FileN As String
        Dim CL1, CL2, Alpha1, Alpha2 As Double
        Dim AlphaCor1, Alpha1Cor2, CLCor1, CLCor2 As Double
        Dim AlphaAry() As Double
        Dim MachAry() As Double

        Dim p As Bitmap
        Dim x0, y0 As Integer
        Dim Xaxis As Double
        Dim Yaxis As Object
        Dim Xmin As Integer
        Dim Xmax As Integer
        Dim Ymax As Integer
        Dim g As Graphics
        Dim orig As Integer
        Dim RecTabGraph() As Integer = Nothing
        Dim RecTALGraph() As Integer = Nothing
        Dim j, k, p1, t1 As Integer
        Dim a1 As Integer
        Dim b0 As Integer
        Dim b1 As Integer
        Dim colX As Integer
        Dim StrSerie As String
        Dim fntCLTitle As Font
        Dim fntAttitude As Font
        Dim fntLegends As Font
        Dim fntModelTitle As Font
        Dim strModelDisplay As String
        Dim ModelLength As Integer
        Dim g2 As Double
        Dim strLine As String

        Dim fntValues As Font = New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular)
        fntAttitude = New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        fntCLTitle = New Font(FontFamily.GenericSerif, 10, FontStyle.Bold)
        fntLegends = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        fntModelTitle = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        p = New Bitmap(1200, 800, PixelFormat.Format32bppPArgb)
        g = Graphics.FromImage(p)
        ' A white fill gives the JPEG an opaque background, since JPEG keeps no alpha channel.
        g.Clear(Color.White)
        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

        'X (Mach) y (Cz)
        x0 = 200      'Number of pixel for the frame
        y0 = 50
        Xmin = 100
        Ymax = p.Height - 50
        Xmax = p.Width - 50

        Dim tByList As Object = 121  'F3Mach
        Dim tAlList As Object = 139  'Alpha

        ReDim RecTabGraph(tByList)       'Recup the Mach values
        ReDim RecTALGraph(tAlList)      'Recup the Alpha values

        ' p1 stays at the bottom edge, 750, which is the baseline where CL equals -1.6.
        p1 = Ymax

        ' x0 must still be 200 here. Yaxis = (320 - 50) / 200 = 1.35, so each step is 5.4. Storing
        ' that in the Integer t1 rounds each step to 5 pixels: 105, 110, 115 and so on.
        Yaxis = (p.Height * 0.4 - 50.0) / x0
        RecTabGraph(0) = Xmin

        j = 1
        t1 = Xmin + 4 * Yaxis
        ' Fills indexes 0 to 120, so RecTabGraph(j) = 100 + 5j and the last entry is 700.
        Do While j <> tByList
            RecTabGraph(j) = t1
            t1 = t1 + 4 * Yaxis
            j = j + 1
        Loop

        t1 = Ymax
        j = 0
        ' Fills indexes 0 to 138 going up the chart, so RecTALGraph(j) = 750 - 5j and the last
        ' entry is 60.
        Do While j <> tAlList
            RecTALGraph(j) = t1
            t1 = t1 - 4 * Yaxis
            j = j + 1
        Loop

        ' The top of the frame is 60.
        y0 = RecTALGraph(j - 1)

        ' "/" divides as Double and ReDim rounds the result: 121 / 5 + 2 = 26.2 gives 26, and 139
        ' / 5 + 2 = 29.8 gives 30. This leaves room for the 25 and 23 labelled lines.
        ReDim AlphaAry(tByList / 5 + 2)
        ReDim MachAry(tAlList / 5 + 2)

        ' Starting at 5 makes j = 0 a labelled line. After that every fifth line is labelled,
        ' which is every 25 pixels, or 5 degrees.
        orig = 5                ' for each 5 lines we will create the name
        a1 = 0                  'index for AlphaAry()
        j = 0
        Do While j <> tByList
            If orig = 5 Then
                AlphaAry(a1) = RecTabGraph(j)

                g.DrawLine(BlackPen, RecTabGraph(j), y0, RecTabGraph(j), Ymax)
                'draw the line
                a1 = a1 + 1
                orig = 0
            Else
                If blnCLFineGrid = True Then
                    g.DrawLine(GrayPens, RecTabGraph(j), y0, RecTabGraph(j), Ymax)
                    'draw the line
                End If
            End If
            orig = orig + 1
            j = j + 1
        Loop
        ' The right edge of the frame becomes 700 instead of 1150. The space to the right is left
        ' for the Mach legend.
        Xmax = RecTabGraph(j - 1)
        a1 = 0
        ' Here the count starts at 0, so the first labelled line is j = 6, at y 720. Every sixth
        ' line, 30 pixels, is 0.2 CL. The bottom line at Ymax is drawn separately below.
        orig = 0
        j = 0
        Do While j <> tAlList
            If orig = 6 Then
                MachAry(a1) = RecTALGraph(j)
                g.DrawLine(BlackPen, Xmin, RecTALGraph(j), Xmax, RecTALGraph(j))
                a1 = a1 + 1
                orig = 0
            Else
                If blnCLFineGrid = True Then
                    g.DrawLine(GrayPens, Xmin, RecTALGraph(j), Xmax, RecTALGraph(j))
                End If
            End If
            orig = orig + 1
            j = j + 1
        Loop
        'draw the title
        g.DrawLine(BlackPen, Xmin, p1, Xmax, p1)

        ' AlphaAry(i) = 100 + 25i and carries the label -30 + 5i degrees. Negative labels move 10
        ' pixels left instead of 5 to allow for the minus sign.
        g.DrawString("-30", fntAttitude, Brushes.Black, Xmin - 10, Ymax + 5)
        g.DrawString("-25", fntAttitude, Brushes.Black, AlphaAry(1) - 10, Ymax + 5)
        g.DrawString("-20", fntAttitude, Brushes.Black, AlphaAry(2) - 10, Ymax + 5)
        g.DrawString("-15", fntAttitude, Brushes.Black, AlphaAry(3) - 10, Ymax + 5)
        g.DrawString("-10", fntAttitude, Brushes.Black, AlphaAry(4) - 10, Ymax + 5)
        g.DrawString("-5", fntAttitude, Brushes.Black, AlphaAry(5) - 10, Ymax + 5)
        g.DrawString("0", fntAttitude, Brushes.Black, AlphaAry(6) - 5, Ymax + 5)
        g.DrawString("5", fntAttitude, Brushes.Black, AlphaAry(7) - 5, Ymax + 5)
        g.DrawString("10", fntAttitude, Brushes.Black, AlphaAry(8) - 5, Ymax + 5)
        g.DrawString("15", fntAttitude, Brushes.Black, AlphaAry(9) - 5, Ymax + 5)
        g.DrawString("20", fntAttitude, Brushes.Black, AlphaAry(10) - 5, Ymax + 5)
        g.DrawString("25", fntAttitude, Brushes.Black, AlphaAry(11) - 5, Ymax + 5)
        g.DrawString("30", fntAttitude, Brushes.Black, AlphaAry(12) - 5, Ymax + 5)
        g.DrawString("35", fntAttitude, Brushes.Black, AlphaAry(13) - 5, Ymax + 5)
        g.DrawString("40", fntAttitude, Brushes.Black, AlphaAry(14) - 5, Ymax + 5)
        g.DrawString("45", fntAttitude, Brushes.Black, AlphaAry(15) - 5, Ymax + 5)
        g.DrawString("50", fntAttitude, Brushes.Black, AlphaAry(16) - 5, Ymax + 5)
        g.DrawString("55", fntAttitude, Brushes.Black, AlphaAry(17) - 5, Ymax + 5)
        g.DrawString("60", fntAttitude, Brushes.Black, AlphaAry(18) - 5, Ymax + 5)
        g.DrawString("65", fntAttitude, Brushes.Black, AlphaAry(19) - 5, Ymax + 5)
        g.DrawString("70", fntAttitude, Brushes.Black, AlphaAry(20) - 5, Ymax + 5)
        g.DrawString("75", fntAttitude, Brushes.Black, AlphaAry(21) - 5, Ymax + 5)
        g.DrawString("80", fntAttitude, Brushes.Black, AlphaAry(22) - 5, Ymax + 5)
        g.DrawString("85", fntAttitude, Brushes.Black, AlphaAry(23) - 5, Ymax + 5)
        g.DrawString("90", fntAttitude, Brushes.Black, AlphaAry(24) - 5, Ymax + 5)

        ' -1.6 sits on Ymax, which has no slot in MachAry. MachAry(i) = 720 - 30i and carries the
        ' label -1.4 + 0.2i.
        g.DrawString("-1.6", fntAttitude, Brushes.Black, Xmin - 30, Ymax - 5)
        g.DrawString("-1.4", fntAttitude, Brushes.Black, Xmin - 30, MachAry(0) - 5)
        g.DrawString("-1.2", fntAttitude, Brushes.Black, Xmin - 30, MachAry(1) - 5)
        g.DrawString("-1.0", fntAttitude, Brushes.Black, Xmin - 30, MachAry(2) - 5)
        g.DrawString("-0.8", fntAttitude, Brushes.Black, Xmin - 30, MachAry(3) - 5)
        g.DrawString("-0.6", fntAttitude, Brushes.Black, Xmin - 30, MachAry(4) - 5)
        g.DrawString("-0.4", fntAttitude, Brushes.Black, Xmin - 30, MachAry(5) - 5)
        g.DrawString("-0.2", fntAttitude, Brushes.Black, Xmin - 30, MachAry(6) - 5)
        g.DrawString("0.0", fntAttitude, Brushes.Black, Xmin - 25, MachAry(7) - 5)
        g.DrawString("0.2", fntAttitude, Brushes.Black, Xmin - 25, MachAry(8) - 5)
        g.DrawString("0.4", fntAttitude, Brushes.Black, Xmin - 25, MachAry(9) - 5)
        g.DrawString("0.6", fntAttitude, Brushes.Black, Xmin - 25, MachAry(10) - 5)
        g.DrawString("0.8", fntAttitude, Brushes.Black, Xmin - 25, MachAry(11) - 5)
        g.DrawString("1.0", fntAttitude, Brushes.Black, Xmin - 25, MachAry(12) - 5)
        g.DrawString("1.2", fntAttitude, Brushes.Black, Xmin - 25, MachAry(13) - 5)
        g.DrawString("1.4", fntAttitude, Brushes.Black, Xmin - 25, MachAry(14) - 5)
        g.DrawString("1.6", fntAttitude, Brushes.Black, Xmin - 25, MachAry(15) - 5)
        g.DrawString("1.8", fntAttitude, Brushes.Black, Xmin - 25, MachAry(16) - 5)
        g.DrawString("2.0", fntAttitude, Brushes.Black, Xmin - 25, MachAry(17) - 5)
        g.DrawString("2.2", fntAttitude, Brushes.Black, Xmin - 25, MachAry(18) - 5)
        g.DrawString("2.4", fntAttitude, Brushes.Black, Xmin - 25, MachAry(19) - 5)
        g.DrawString("2.6", fntAttitude, Brushes.Black, Xmin - 25, MachAry(20) - 5)
        g.DrawString("2.8", fntAttitude, Brushes.Black, Xmin - 25, MachAry(21) - 5)
        g.DrawString("3.0", fntAttitude, Brushes.Black, Xmin - 25, MachAry(22) - 5)

        ' The CL span of 4.6 (from -1.6 to 3.0) covers 690 pixels, so g2 is about 0.00667 CL per
        ' pixel, or 150 pixels per unit.
        g2 = 4.6 / (p1 - y0)
        ' The AOA span of 120 degrees covers 600 pixels, so Xaxis is 0.2 degrees per pixel. For
        ' example, AOA 0 and CL 0 plot at x = 100 + 30 / 0.2 = 250 and y = 750 - 1.6 / g2 = 510.
        ' Those are the "0" and "0.0" grid lines. Values outside -30 to 90 degrees or -1.6 to 3.0
        ' are drawn outside the frame, because nothing clips them.
        Xaxis = 120 / (Xmax - Xmin)
        For j = 0 To (FlapNrMach - 1)

            ' Each segment joins two neighbouring AOA columns. If FlapNrAlpha is below 2, no
            ' segment is drawn for any row.
            For k = 0 To (FlapNrAlpha - 2)
                StrSerie = dgvFlapCl.Rows(j).Cells(k + 2).Value
                CL1 = System.Convert.ToDouble(StrSerie)
                StrSerie = dgvFlapCl.Rows(j).Cells(k + 3).Value
                CL2 = System.Convert.ToDouble(StrSerie)
                Alpha1 = FlapAlpha(k)
                Alpha2 = FlapAlpha(k + 1)

                CLCor1 = CL1 + 1.6
                CLCor2 = CL2 + 1.6

                AlphaCor1 = Alpha1 + 30
                Alpha1Cor2 = Alpha2 + 30


                ' The Integer targets round these pixel positions.
                x0 = Xmin + (AlphaCor1 / Xaxis)
                b1 = p1 - (CLCor1 / g2)

                orig = Xmin + (Alpha1Cor2 / Xaxis)
                b0 = p1 - (CLCor2 / g2)

                ' Row j always uses Pen_j, and the legend below keeps the same mapping. Rows past
                ' 25 have no Case, so they are never drawn.
                Select Case j  'change the color for each line
                    Case 0
                        If dgvFlapCl(1, 0).Value = 1 Then
                            'Aileron line
                            g.DrawLine(Pen_0, x0, b1, orig, b0)
                        End If
                    Case 1  'First
                        If dgvFlapCl(1, 1).Value = 1 Then
                            g.DrawLine(Pen_1, x0, b1, orig, b0)
                        End If
                    Case 2 '2
                        If dgvFlapCl(1, 2).Value = 1 Then
                            g.DrawLine(Pen_2, x0, b1, orig, b0)
                        End If
                    Case 3  '3
                        If dgvFlapCl(1, 3).Value = 1 Then
                            g.DrawLine(Pen_3, x0, b1, orig, b0)
                        End If
                    Case 4  '4
                        If dgvFlapCl(1, 4).Value = 1 Then
                            g.DrawLine(Pen_4, x0, b1, orig, b0)
                        End If
                    Case 5  '5
                        If dgvFlapCl(1, 5).Value = 1 Then
                            g.DrawLine(Pen_5, x0, b1, orig, b0)
                        End If
                    Case 6  '6
                        If dgvFlapCl(1, 6).Value = 1 Then
                            g.DrawLine(Pen_6, x0, b1, orig, b0)
                        End If
                    Case 7  '7
                        If dgvFlapCl(1, 7).Value = 1 Then
                            g.DrawLine(Pen_7, x0, b1, orig, b0)
                        End If
                    Case 8  '8
                        If dgvFlapCl(1, 8).Value = 1 Then
                            g.DrawLine(Pen_8, x0, b1, orig, b0)
                        End If
                    Case 9  '9
                        If dgvFlapCl(1, 9).Value = 1 Then
                            g.DrawLine(Pen_9, x0, b1, orig, b0)
                        End If
                    Case 10  '10
                        If dgvFlapCl(1, 10).Value = 1 Then
                            g.DrawLine(Pen_10, x0, b1, orig, b0)
                        End If
                    Case 11  '11
                        If dgvFlapCl(1, 11).Value = 1 Then
                            g.DrawLine(Pen_11, x0, b1, orig, b0)
                        End If
                    Case 12  '12
                        If dgvFlapCl(1, 12).Value = 1 Then
                            g.DrawLine(Pen_12, x0, b1, orig, b0)
                        End If
                    Case 13  '13
                        If dgvFlapCl(1, 13).Value = 1 Then
                            g.DrawLine(Pen_13, x0, b1, orig, b0)
                        End If
                    Case 14  '14
                        If dgvFlapCl(1, 14).Value = 1 Then
                            g.DrawLine(Pen_14, x0, b1, orig, b0)
                        End If
                    Case 15  '15
                        If dgvFlapCl(1, 15).Value = 1 Then
                            g.DrawLine(Pen_15, x0, b1, orig, b0)
                        End If
                    Case 16  '16
                        If dgvFlapCl(1, 16).Value = 1 Then
                            g.DrawLine(Pen_16, x0, b1, orig, b0)
                        End If
                    Case 17  '17
                        If dgvFlapCl(1, 17).Value = 1 Then
                            g.DrawLine(Pen_17, x0, b1, orig, b0)
                        End If
                    Case 18  '18
                        If dgvFlapCl(1, 18).Value = 1 Then
                            g.DrawLine(Pen_18, x0, b1, orig, b0)
                        End If
                    Case 19  '19
                        If dgvFlapCl(1, 19).Value = 1 Then
                            g.DrawLine(Pen_19, x0, b1, orig, b0)
                        End If
                    Case 20  '20
                        If dgvFlapCl(1, 20).Value = 1 Then
                            g.DrawLine(Pen_20, x0, b1, orig, b0)
                        End If
                    Case 21  '21
                        If dgvFlapCl(1, 21).Value = 1 Then
                            g.DrawLine(Pen_21, x0, b1, orig, b0)
                        End If
                    Case 22 '22
                        If dgvFlapCl(1, 22).Value = 1 Then
                            g.DrawLine(Pen_22, x0, b1, orig, b0)
                        End If
                    Case 23 '23
                        If dgvFlapCl(1, 23).Value = 1 Then
                            g.DrawLine(Pen_23, x0, b1, orig, b0)
                        End If
                    Case 24
                        If dgvFlapCl(1, 24).Value = 1 Then
                            g.DrawLine(Pen_24, x0, b1, orig, b0)
                        End If
                    Case 25
                        If dgvFlapCl(1, 25).Value = 1 Then
                            g.DrawLine(Pen_25, x0, b1, orig, b0)
                        End If

                End Select

            Next
        Next
        ' colX is 400, the middle of the frame.
        colX = (Xmax - Xmin) / 2.0 + Xmin

        strModelDisplay = lblAircraft.Text
        ' Limiting the name to 20 characters keeps both the title and the file name short.
        If strModelDisplay.Length > 20 Then strModelDisplay = (Mid(strModelDisplay, 1, 20))

        FileN = strModelDisplay
        ModelLength = strModelDisplay.Length
        ' The font size of 14 serves as an estimated width per character. For 20 characters, the
        ' text starts at 400 - 140 = 260.
        orig = colX - ((fntLegends.Size * ModelLength) / 2)
        g.DrawString(FileN, fntLegends, Brushes.Black, orig, y0 - 50)
        strModelDisplay = "Flap  CL vs AOA"
        ModelLength = strModelDisplay.Length
        orig = colX - ((fntLegends.Size * ModelLength) / 2)
        g.DrawString(strModelDisplay, fntLegends, Brushes.Black, orig, y0 - 30)
        strModelDisplay = "AOA"
        ModelLength = strModelDisplay.Length
        orig = colX - ((fntLegends.Size * ModelLength) / 2)
        g.DrawString(strModelDisplay, fntLegends, Brushes.Black, orig, Ymax + 18)
        ' This sets the label halfway up the frame: 750 - 20 - 345 = 385.
        g.DrawString("CL", fntLegends, Brushes.Black, Xmin - 60, Ymax - 20 - (Ymax - y0) / 2)
        g.DrawString("Mach", fntLegends, Brushes.Black, Xmax + 20, y0)

        ' CStr formats the date in the current culture's short date format.
        g.DrawString("Created by Flight Model Manager (" & CStr(Date.Today) & ")", fntValues, Brushes.Black, 5, p.Height - 20)

        ' The legend lists every Mach value whether or not its row is ticked. Entries past 25 get
        ' a value but no sample line. Each entry sits 20 pixels below the previous one, starting
        ' at y 80.
        For j = 0 To FlapMach.Length - 1
            strLine = Format(FlapMach(j), "0.00")
            g.DrawString(strLine, fntLegends, Brushes.Black, Xmax + 20, y0 + 20 + j * 20)
            'Draw a sample line
            x0 = Xmax + 60
            orig = Xmax + 100
            b1 = y0 + 30 + j * 20
            b0 = b1
            Select Case j  'change the color for each line
                Case 0
                    g.DrawLine(Pen_0, x0, b1, orig, b0)
                    g.DrawLine(Pen_0, x0, b1 + 2, orig, b0 + 2)
                Case 1  'First
                    g.DrawLine(Pen_1, x0, b1, orig, b0)
                    g.DrawLine(Pen_1, x0, b1 + 2, orig, b0 + 2)
                Case 2 '2
                    g.DrawLine(Pen_2, x0, b1, orig, b0)
                    g.DrawLine(Pen_2, x0, b1 + 2, orig, b0 + 2)
                Case 3  '3
                    g.DrawLine(Pen_3, x0, b1, orig, b0)
                    g.DrawLine(Pen_3, x0, b1 + 2, orig, b0 + 2)
                Case 4  '4
                    g.DrawLine(Pen_4, x0, b1, orig, b0)
                    g.DrawLine(Pen_4, x0, b1 + 2, orig, b0 + 2)
                Case 5  '5
                    g.DrawLine(Pen_5, x0, b1, orig, b0)
                    g.DrawLine(Pen_5, x0, b1 + 2, orig, b0 + 2)
                Case 6  '6
                    g.DrawLine(Pen_6, x0, b1, orig, b0)
                    g.DrawLine(Pen_6, x0, b1 + 2, orig, b0 + 2)
                Case 7  '7
                    g.DrawLine(Pen_7, x0, b1, orig, b0)
                    g.DrawLine(Pen_7, x0, b1 + 2, orig, b0 + 2)
                Case 8  '8
                    g.DrawLine(Pen_8, x0, b1, orig, b0)
                    g.DrawLine(Pen_8, x0, b1 + 2, orig, b0 + 2)
                Case 9  '9
                    g.DrawLine(Pen_9, x0, b1, orig, b0)
                    g.DrawLine(Pen_9, x0, b1 + 2, orig, b0 + 2)
                Case 10  '10
                    g.DrawLine(Pen_10, x0, b1, orig, b0)
                    g.DrawLine(Pen_10, x0, b1 + 2, orig, b0 + 2)
                Case 11  '11
                    g.DrawLine(Pen_11, x0, b1, orig, b0)
                    g.DrawLine(Pen_11, x0, b1 + 2, orig, b0 + 2)
                Case 12  '12
                    g.DrawLine(Pen_12, x0, b1, orig, b0)
                    g.DrawLine(Pen_12, x0, b1 + 2, orig, b0 + 2)
                Case 13  '13
                    g.DrawLine(Pen_13, x0, b1, orig, b0)
                    g.DrawLine(Pen_13, x0, b1 + 2, orig, b0 + 2)
                Case 14  '14
                    g.DrawLine(Pen_14, x0, b1, orig, b0)
                    g.DrawLine(Pen_14, x0, b1 + 2, orig, b0 + 2)
                Case 15  '15
                    g.DrawLine(Pen_15, x0, b1, orig, b0)
                    g.DrawLine(Pen_15, x0, b1 + 2, orig, b0 + 2)
                Case 16  '16
                    g.DrawLine(Pen_16, x0, b1, orig, b0)
                    g.DrawLine(Pen_16, x0, b1 + 2, orig, b0 + 2)
                Case 17  '17
                    g.DrawLine(Pen_17, x0, b1, orig, b0)
                    g.DrawLine(Pen_17, x0, b1 + 2, orig, b0 + 2)
                Case 18  '18
                    g.DrawLine(Pen_18, x0, b1, orig, b0)
                    g.DrawLine(Pen_18, x0, b1 + 2, orig, b0 + 2)
                Case 19  '19
                    g.DrawLine(Pen_19, x0, b1, orig, b0)
                    g.DrawLine(Pen_19, x0, b1 + 2, orig, b0 + 2)
                Case 20  '20
                    g.DrawLine(Pen_20, x0, b1, orig, b0)
                    g.DrawLine(Pen_20, x0, b1 + 2, orig, b0 + 2)
                Case 21  '21
                    g.DrawLine(Pen_21, x0, b1, orig, b0)
                    g.DrawLine(Pen_21, x0, b1 + 2, orig, b0 + 2)
                Case 22 '22
                    g.DrawLine(Pen_22, x0, b1, orig, b0)
                    g.DrawLine(Pen_22, x0, b1 + 2, orig, b0 + 2)
                Case 23 '23
                    g.DrawLine(Pen_23, x0, b1, orig, b0)
                    g.DrawLine(Pen_23, x0, b1 + 2, orig, b0 + 2)
                Case 24
                    g.DrawLine(Pen_24, x0, b1, orig, b0)
                    g.DrawLine(Pen_24, x0, b1 + 2, orig, b0 + 2)
                Case 25
                    g.DrawLine(Pen_25, x0, b1, orig, b0)
                    g.DrawLine(Pen_25, x0, b1 + 2, orig, b0 + 2)
            End Select

        Next
        g.Dispose()
        fntValues.Dispose()
        fntAttitude.Dispose()
        fntCLTitle.Dispose()
        fntLegends.Dispose()
        fntModelTitle.Dispose()
        ' The chart is shown in both modes. Saving only adds the file.
        Dim oldImage As Image = picFlapCl.BackgroundImage
        picFlapCl.BackgroundImage = p
        If oldImage IsNot Nothing AndAlso oldImage IsNot objGraphFlapCL.BackgroundImage Then oldImage.Dispose()
        If SavePic = True Then
            ' The shortened aircraft name becomes part of the path, with "_" for characters that
            ' are not allowed in file names.
            FileN = (ProgramPath & "\" & String.Join("_", FileN.Split(IO.Path.GetInvalidFileNameChars())) & "_Flap_CLvsAOA" & ".jpg")
            p.Save(FileN, Imaging.ImageFormat.Jpeg)
        End If
    End Sub

#End Region

End Class
