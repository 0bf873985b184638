Imports F4Utils.Aerodynamics
Imports System.Math
Imports System.Drawing.Drawing2D
Imports F4Utils

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form


#Region " Thrust3 AB Graph "
    ''' <summary>
    ''' Renders the afterburner thrust chart into a new bitmap and shows it as the background of
    ''' picAb. When SavePic is set, it also writes the chart as a JPEG into ProgramPath. The axis
    ''' ranges come from fixed bands chosen by the largest Mach and the largest thrust.
    ''' </summary>
    Public Sub DrawThrustAb(ByVal SavePic As Boolean)

        ' Five fonts are built on each call and all five are released together once drawing is
        ' finished. Sizes are in points, and only the numeric size of TitleFont is used later, in
        ' the title-width estimate.
        Dim CopyrightFont As New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular)
        Dim ValueFont As New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        Dim BoldFont As New Font(FontFamily.GenericSerif, 10, FontStyle.Bold)
        Dim TitleFont As New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        Dim LargeFont As New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)

        ' The canvas is 1200 x 800 px. The plot uses a 150 px left margin and a baseline at y =
        ' 750. The right margin set below is replaced by the last grid line.
        Dim ThrustPic = New Bitmap(1200, 800, Imaging.PixelFormat.Format32bppPArgb)

        ' Every drawing call in this method goes through g, so g stays alive until the last legend
        ' swatch is drawn and is disposed only after that.
        Dim g As Graphics = Graphics.FromImage(ThrustPic)
        ' A new bitmap starts with transparent pixels, so clearing it to white gives the chart,
        ' and the JPEG written from it, an opaque white background.
        g.Clear(Color.White)
        g.InterpolationMode = InterpolationMode.HighQualityBicubic

        ' Both counts stay 0 only until the band tests below set them. GridVert, GridHor and the
        ' mark arrays are sized from these counts, so those tests must run before the arrays are
        ' declared.
        Dim NrGridVert As Integer = 0
        Dim NrGridHor As Integer = 0

        ' The maximum starts at 0, so an empty Mach table falls into the 1.5 band.
        Dim ThrustMaxMach As Single = 0
        ' Only the first ThrustNrMach entries are examined, so ThrustNrMach must not exceed the
        ' length of ThrustMach.
        For i As Integer = 0 To ThrustNrMach - 1
            Dim ThisValue As Single
            ThisValue = ThrustMach(i)
            If ThisValue > ThrustMaxMach Then ThrustMaxMach = ThisValue
        Next

        ' The band for the Y axis is picked from the largest value in Thrust3, starting from its
        ' first entry.
        Dim ThrustMaxValue As Single = Thrust3(0, 0)
        ' Thrust3 is indexed altitude first and Mach second. Both upper bounds are inclusive, so
        ' the scan reads up to row ThrustAlt.Length and column ThrustMach.Length, and the array
        ' has to extend that far for the scan to complete. The maximum found here only selects the
        ' axis band; the curves themselves are read from the grid further down.
        For MachIdx As Integer = 0 To ThrustMach.Length
            For i As Integer = 0 To ThrustAlt.Length
                Dim ThisValue As Single
                ThisValue = Thrust3(i, MachIdx)
                If ThisValue > ThrustMaxValue Then ThrustMaxValue = ThisValue
            Next
        Next

        ' Only the ratio 800 / YStepDivisor is used. Times 4, it gives the horizontal line step
        ' before rounding.
        Dim YStepDivisor As Integer
        ' Each boundary value belongs to the lower band, so a maximum of exactly 20000 uses 500.
        ' Above 40000 both remaining cases use 1300, so the 50000 and 60000 bands share a pixel
        ' spacing and differ only in their line count.
        If ThrustMaxValue <= 20000 Then
            YStepDivisor = 500
        ElseIf ThrustMaxValue > 20000 And ThrustMaxValue <= 30000 Then
            YStepDivisor = 800
        ElseIf ThrustMaxValue > 30000 And ThrustMaxValue <= 40000 Then
            YStepDivisor = 950
        ElseIf ThrustMaxValue > 40000 And ThrustMaxValue <= 50000 Then
            YStepDivisor = 1300
        Else
            YStepDivisor = 1300
        End If

        ' The Mach axis always uses 500, so its lines are 6 px apart in every band: 800 / 500 * 4
        ' = 6.4, rounded when stored as an Integer. The Mach band only changes how many lines
        ' there are.
        Dim XStepDivisor As Integer = 500

        ' The 150 px margin holds the thrust labels and the two-line axis caption, which is drawn
        ' at BorderSpace_Left - 120.
        Dim BorderSpace_Left As Integer = 150
        ' On the 800 px canvas this puts the baseline at 750. The 50 px below it hold the Mach
        ' labels, the "Mach" caption and the footer.
        Dim BorderSpace_Bottom As Integer = ThrustPic.Height - 50
        ' This gives 1200 - 50 = 1150, but the vertical grid pass overwrites the value before any
        ' horizontal line uses it.
        Dim BorderSpace_Right As Integer = ThrustPic.Width - 50


        ' Line counts are majors * 5 + 1. So 76 gives 15 majors of 0.1 Mach for the 1.5 band, 101
        ' gives 20 for 2.0, and 151 gives 30 for 3.0.
        If ThrustMaxMach <= 1.5 Then
            ' A maximum of exactly 1.5 stays in the smallest band. Anything above 2, including
            ' Mach values beyond 3, falls into the 3.0 band.
            NrGridVert = 76
        ElseIf ThrustMaxMach > 1.5 And ThrustMaxMach <= 2 Then
            NrGridVert = 101
        Else
            NrGridVert = 151
        End If

        ' The same pattern holds for thrust: 101 lines give 20 majors for 20000, 151 give 30 for
        ' 30000, and 301 give 60 for 60000. The 40000 band uses 201 lines and the 50000 band 251;
        ' their pixel spacing differs through YStepDivisor.
        If ThrustMaxValue <= 20000 Then
            NrGridHor = 101
        ElseIf ThrustMaxValue > 20000 And ThrustMaxValue <= 30000 Then
            NrGridHor = 151
        ElseIf ThrustMaxValue > 30000 And ThrustMaxValue <= 40000 Then
            NrGridHor = 201
        ElseIf ThrustMaxValue > 40000 And ThrustMaxValue <= 50000 Then
            NrGridHor = 251
        ElseIf ThrustMaxValue > 50000 Then
            NrGridHor = 301
        End If

        ' Only indices 0 to NrGridVert - 1 are filled; the last element stays 0.
        Dim GridVert(0 To NrGridVert) As Integer
        ' GridHor likewise has one spare element past index NrGridHor - 1.
        Dim GridHor(0 To NrGridHor) As Integer

        ' This starting value only holds until the top edge is read from GridHor. That must happen
        ' before the vertical lines are drawn, because they run from the top edge to the bottom
        ' edge.
        Dim BorderSpace_Top As Integer = BorderSpace_Bottom
        ' Both steps divide the picture height, 800, for example 800 / 500 = 1.6 px. Grid lines
        ' are four steps apart.
        Dim Gridstep_Hor As Double = ThrustPic.Height / XStepDivisor
        Dim Gridstep_Vert As Double = ThrustPic.Height / YStepDivisor

        ' Index 0 is the left border itself, so the Mach 0 line coincides with the plot edge.
        GridVert(0) = BorderSpace_Left
        ' j starts at 1 because index 0 was just filled.
        Dim j As Integer = 1

        'vert grids
        Dim CurVert As Integer = BorderSpace_Left + Gridstep_Hor * 4

        ' The loop ends when j reaches NrGridVert, having filled indices 1 through NrGridVert - 1.
        While j <> NrGridVert
            GridVert(j) = CurVert

            CurVert = CurVert + Gridstep_Hor * 4
            j = j + 1
        End While

        'horiz grids
        Dim CurHor As Integer = BorderSpace_Bottom
        ' Horizontal positions start at index 0 with the baseline itself and move upward, so y
        ' falls as j rises.
        j = 0

        ' This fills indices 0 to NrGridHor - 1, one rounded step per line.
        While j <> NrGridHor
            GridHor(j) = CurHor

            ' The same rounding applies on this axis. 750 - 6.4 gives 744, so the 500 height band
            ' steps 6 px. The 800 band steps 4 px, 950 steps 3 px and 1300 steps 2 px.
            CurHor = CurHor - Gridstep_Vert * 4
            j = j + 1
        End While

        ' The While exits with j = NrGridHor, so the top edge is the last line placed. For the
        ' 20000 band that is 750 - 6 * 100 = 150.
        BorderSpace_Top = GridHor(j - 1)

        ' There is one slot per major line plus spare. NrGridVert = 76 gives 17 slots, of which 16
        ' are used.
        Dim MarkValuesVert(0 To CInt(NrGridVert / 5 + 2)) As Double
        ' For 101 lines, CInt(101 / 5 + 2) = CInt(22.2) = 22, so indices 0 to 22 exist, while the
        ' 20000 band fills only 0 to 19.
        Dim MarkValuesHor(0 To CInt(NrGridHor / 5 + 2)) As Double

        Dim counter As Integer = 5
        Dim counter2 As Integer = 0

        ' Only indices 0 to NrGridVert - 1 hold positions, so the loop stops before the spare last
        ' element.
        For j = 0 To NrGridVert - 1
            If counter = 5 Then
                MarkValuesVert(counter2) = GridVert(j)

                ' Major lines start at BorderSpace_Top, which is why the top edge had to be fixed
                ' before this loop.
                g.DrawLine(BlackPen, GridVert(j), BorderSpace_Top, GridVert(j), BorderSpace_Bottom)

                counter2 += 1
                counter = 0
            ElseIf blnThrFineGrid = True Then
                If ThrustMaxValue < 40000 Then
                    g.DrawLine(GrayPen, GridVert(j), BorderSpace_Top, GridVert(j), BorderSpace_Bottom)

                End If

            End If

            ' counter counts the lines since the last major. It is reset to 0 and raised to 1 in
            ' the same pass, so the next major falls five lines later.
            counter = counter + 1
        Next j

        ' The For loop exits with j = NrGridVert, so the right edge is the last vertical line.
        ' That is 150 + 6 * 75 = 600 for Mach 1.5, 750 for 2.0 and 1050 for 3.0. The X scale below
        ' is computed from this width.
        BorderSpace_Right = GridVert(j - 1)

        counter2 = 0
        counter = 0

        For j = 0 To NrGridHor - 1
            If counter = 5 Then
                MarkValuesHor(counter2) = GridHor(j)

                ' Horizontal lines end at BorderSpace_Right, so this loop has to follow the
                ' vertical pass that sets it.
                g.DrawLine(BlackPen, BorderSpace_Left, GridHor(j), BorderSpace_Right, GridHor(j))

                counter2 += 1
                counter = 0
            ElseIf blnThrFineGrid = True Then
                ' The same fine-grid rule as for the vertical lines applies here.
                If ThrustMaxValue < 40000 Then
                    g.DrawLine(GrayPen, BorderSpace_Left, GridHor(j), BorderSpace_Right, GridHor(j))

                End If

            End If

            counter = counter + 1
        Next j


        ' The baseline is never a major line in the loop above, so it is drawn here in black.
        ' Without this call the bottom edge would be missing, or drawn in gray when the fine grid
        ' is on.
        g.DrawLine(BlackPen, BorderSpace_Left, BorderSpace_Bottom, BorderSpace_Right, BorderSpace_Bottom)


        ' TextX is an Integer, so the centred positions computed for the titles are rounded to
        ' whole pixels.
        Dim TextX As Integer

        'draw marks
        If ThrustMaxMach <= 1.5 Then
            ' Each Mach label starts 5 px left of its grid line and 5 px below the baseline. "0.0"
            ' uses BorderSpace_Left, which equals MarkValuesVert(0).
            g.DrawString("0.0", ValueFont, Brushes.Black, BorderSpace_Left - 5, BorderSpace_Bottom + 5)

            g.DrawString("0.1", ValueFont, Brushes.Black, MarkValuesVert(1) - 5, BorderSpace_Bottom + 5)
            g.DrawString("0.2", ValueFont, Brushes.Black, MarkValuesVert(2) - 5, BorderSpace_Bottom + 5)
            g.DrawString("0.3", ValueFont, Brushes.Black, MarkValuesVert(3) - 5, BorderSpace_Bottom + 5)
            g.DrawString("0.4", ValueFont, Brushes.Black, MarkValuesVert(4) - 5, BorderSpace_Bottom + 5)
            g.DrawString("0.5", ValueFont, Brushes.Black, MarkValuesVert(5) - 5, BorderSpace_Bottom + 5)
            g.DrawString("0.6", ValueFont, Brushes.Black, MarkValuesVert(6) - 5, BorderSpace_Bottom + 5)
            g.DrawString("0.7", ValueFont, Brushes.Black, MarkValuesVert(7) - 5, BorderSpace_Bottom + 5)
            g.DrawString("0.8", ValueFont, Brushes.Black, MarkValuesVert(8) - 5, BorderSpace_Bottom + 5)
            g.DrawString("0.9", ValueFont, Brushes.Black, MarkValuesVert(9) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.0", ValueFont, Brushes.Black, MarkValuesVert(10) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.1", ValueFont, Brushes.Black, MarkValuesVert(11) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.2", ValueFont, Brushes.Black, MarkValuesVert(12) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.3", ValueFont, Brushes.Black, MarkValuesVert(13) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.4", ValueFont, Brushes.Black, MarkValuesVert(14) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.5", ValueFont, Brushes.Black, MarkValuesVert(15) - 5, BorderSpace_Bottom + 5)
        ElseIf ThrustMaxMach > 1.5 And ThrustMaxMach <= 2 Then
            ' The 2.0 band labels every major line, indices 1 to 20. The last is at 150 + 6 * 100
            ' = 750.
            g.DrawString("0.0", ValueFont, Brushes.Black, BorderSpace_Left - 5, BorderSpace_Bottom + 5)

            g.DrawString("0.1", ValueFont, Brushes.Black, MarkValuesVert(1) - 5, BorderSpace_Bottom + 5)
            g.DrawString("0.2", ValueFont, Brushes.Black, MarkValuesVert(2) - 5, BorderSpace_Bottom + 5)
            g.DrawString("0.3", ValueFont, Brushes.Black, MarkValuesVert(3) - 5, BorderSpace_Bottom + 5)
            g.DrawString("0.4", ValueFont, Brushes.Black, MarkValuesVert(4) - 5, BorderSpace_Bottom + 5)
            g.DrawString("0.5", ValueFont, Brushes.Black, MarkValuesVert(5) - 5, BorderSpace_Bottom + 5)
            g.DrawString("0.6", ValueFont, Brushes.Black, MarkValuesVert(6) - 5, BorderSpace_Bottom + 5)
            g.DrawString("0.7", ValueFont, Brushes.Black, MarkValuesVert(7) - 5, BorderSpace_Bottom + 5)
            g.DrawString("0.8", ValueFont, Brushes.Black, MarkValuesVert(8) - 5, BorderSpace_Bottom + 5)
            g.DrawString("0.9", ValueFont, Brushes.Black, MarkValuesVert(9) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.0", ValueFont, Brushes.Black, MarkValuesVert(10) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.1", ValueFont, Brushes.Black, MarkValuesVert(11) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.2", ValueFont, Brushes.Black, MarkValuesVert(12) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.3", ValueFont, Brushes.Black, MarkValuesVert(13) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.4", ValueFont, Brushes.Black, MarkValuesVert(14) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.5", ValueFont, Brushes.Black, MarkValuesVert(15) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.6", ValueFont, Brushes.Black, MarkValuesVert(16) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.7", ValueFont, Brushes.Black, MarkValuesVert(17) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.8", ValueFont, Brushes.Black, MarkValuesVert(18) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.9", ValueFont, Brushes.Black, MarkValuesVert(19) - 5, BorderSpace_Bottom + 5)
            g.DrawString("2.0", ValueFont, Brushes.Black, MarkValuesVert(20) - 5, BorderSpace_Bottom + 5)
        Else
            ' The 3.0 band labels every second major line, so its labels are 0.2 Mach and 60 px
            ' apart. MarkValuesVert(30) is 150 + 6 * 150 = 1050.
            g.DrawString("0.0", ValueFont, Brushes.Black, BorderSpace_Left - 5, BorderSpace_Bottom + 5)

            g.DrawString("0.2", ValueFont, Brushes.Black, MarkValuesVert(2) - 5, BorderSpace_Bottom + 5)
            g.DrawString("0.4", ValueFont, Brushes.Black, MarkValuesVert(4) - 5, BorderSpace_Bottom + 5)
            g.DrawString("0.6", ValueFont, Brushes.Black, MarkValuesVert(6) - 5, BorderSpace_Bottom + 5)
            g.DrawString("0.8", ValueFont, Brushes.Black, MarkValuesVert(8) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.0", ValueFont, Brushes.Black, MarkValuesVert(10) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.2", ValueFont, Brushes.Black, MarkValuesVert(12) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.4", ValueFont, Brushes.Black, MarkValuesVert(14) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.6", ValueFont, Brushes.Black, MarkValuesVert(16) - 5, BorderSpace_Bottom + 5)
            g.DrawString("1.8", ValueFont, Brushes.Black, MarkValuesVert(18) - 5, BorderSpace_Bottom + 5)
            g.DrawString("2.0", ValueFont, Brushes.Black, MarkValuesVert(20) - 5, BorderSpace_Bottom + 5)
            g.DrawString("2.2", ValueFont, Brushes.Black, MarkValuesVert(22) - 5, BorderSpace_Bottom + 5)
            g.DrawString("2.4", ValueFont, Brushes.Black, MarkValuesVert(24) - 5, BorderSpace_Bottom + 5)
            g.DrawString("2.6", ValueFont, Brushes.Black, MarkValuesVert(26) - 5, BorderSpace_Bottom + 5)
            g.DrawString("2.8", ValueFont, Brushes.Black, MarkValuesVert(28) - 5, BorderSpace_Bottom + 5)
            g.DrawString("3.0", ValueFont, Brushes.Black, MarkValuesVert(30) - 5, BorderSpace_Bottom + 5)
        End If

        ' Thrust labels are in thousands of pounds and sit only on every second major line: "2n"
        ' uses index 2n - 1, which marks 2n * 1000 lbs. Labels up to 20 are drawn in every band,
        ' since every band fills at least indices 0 to 19.
        g.DrawString("0", ValueFont, Brushes.Black, BorderSpace_Left - 15, BorderSpace_Bottom - 5)
        g.DrawString("2", ValueFont, Brushes.Black, BorderSpace_Left - 15, MarkValuesHor(1) - 5)
        g.DrawString("4", ValueFont, Brushes.Black, BorderSpace_Left - 15, MarkValuesHor(3) - 5)
        g.DrawString("6", ValueFont, Brushes.Black, BorderSpace_Left - 15, MarkValuesHor(5) - 5)
        g.DrawString("8", ValueFont, Brushes.Black, BorderSpace_Left - 15, MarkValuesHor(7) - 5)
        ' Two-digit labels start 5 px further left than the single-digit ones.
        g.DrawString("10", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(9) - 5)
        g.DrawString("12", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(11) - 5)
        g.DrawString("14", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(13) - 5)
        g.DrawString("16", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(15) - 5)
        g.DrawString("18", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(17) - 5)
        g.DrawString("20", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(19) - 5)

        ' Each band adds labels up to its full scale, and the highest index must exist for that
        ' band's NrGridHor. For example, 301 lines give 62 slots, 60 filled, and "60" uses index
        ' 59.
        If ThrustMaxValue > 20000 And ThrustMaxValue <= 30000 Then
            g.DrawString("22", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(21) - 5)
            g.DrawString("24", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(23) - 5)
            g.DrawString("26", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(25) - 5)
            g.DrawString("28", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(27) - 5)
            g.DrawString("30", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(29) - 5)
        End If
        If ThrustMaxValue > 30000 And ThrustMaxValue <= 40000 Then
            g.DrawString("22", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(21) - 5)
            g.DrawString("24", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(23) - 5)
            g.DrawString("26", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(25) - 5)
            g.DrawString("28", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(27) - 5)
            g.DrawString("30", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(29) - 5)
            g.DrawString("32", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(31) - 5)
            g.DrawString("34", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(33) - 5)
            g.DrawString("36", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(35) - 5)
            g.DrawString("38", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(37) - 5)
            g.DrawString("40", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(39) - 5)
        End If

        If ThrustMaxValue > 40000 And ThrustMaxValue <= 50000 Then
            g.DrawString("22", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(21) - 5)
            g.DrawString("24", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(23) - 5)
            g.DrawString("26", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(25) - 5)
            g.DrawString("28", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(27) - 5)
            g.DrawString("30", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(29) - 5)
            g.DrawString("32", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(31) - 5)
            g.DrawString("34", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(33) - 5)
            g.DrawString("36", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(35) - 5)
            g.DrawString("38", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(37) - 5)
            g.DrawString("40", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(39) - 5)
            g.DrawString("42", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(41) - 5)
            g.DrawString("44", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(43) - 5)
            g.DrawString("46", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(45) - 5)
            g.DrawString("48", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(47) - 5)
            g.DrawString("50", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(49) - 5)
        End If
        If ThrustMaxValue > 50000 Then
            g.DrawString("22", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(21) - 5)
            g.DrawString("24", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(23) - 5)
            g.DrawString("26", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(25) - 5)
            g.DrawString("28", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(27) - 5)
            g.DrawString("30", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(29) - 5)
            g.DrawString("32", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(31) - 5)
            g.DrawString("34", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(33) - 5)
            g.DrawString("36", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(35) - 5)
            g.DrawString("38", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(37) - 5)
            g.DrawString("40", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(39) - 5)
            g.DrawString("42", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(41) - 5)
            g.DrawString("44", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(43) - 5)
            g.DrawString("46", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(45) - 5)
            g.DrawString("48", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(47) - 5)
            g.DrawString("50", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(49) - 5)

            g.DrawString("52", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(51) - 5)
            g.DrawString("54", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(53) - 5)
            g.DrawString("56", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(55) - 5)
            g.DrawString("58", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(57) - 5)
            g.DrawString("60", ValueFont, Brushes.Black, BorderSpace_Left - 20, MarkValuesHor(59) - 5)
        End If

        ' The full scale of the band is spread over the plot height. For 20000 lbs that is 20000 /
        ' (750 - 150), about 33.3 lbs per pixel, so one 30 px major step is 1000 lbs.
        Dim RealValueStepY As Double

        ' Every band works out to 1000 lbs per major line. In the 30000 band, 30000 / 600 = 50
        ' lbs/px over 20 px. In the 40000 band, 40000 / 600 lbs/px over 15 px. In the 50000 band,
        ' 50000 / (750 - 250) = 100 lbs/px over 10 px. This keeps the thrust labels aligned with
        ' the plotted curves.
        If ThrustMaxValue <= 20000 Then
            RealValueStepY = 20000 / (BorderSpace_Bottom - BorderSpace_Top)
        ElseIf ThrustMaxValue > 20000 And ThrustMaxValue <= 30000 Then
            RealValueStepY = 30000 / (BorderSpace_Bottom - BorderSpace_Top)
        ElseIf ThrustMaxValue > 30000 And ThrustMaxValue <= 40000 Then
            RealValueStepY = 40000 / (BorderSpace_Bottom - BorderSpace_Top)
        ElseIf ThrustMaxValue > 40000 And ThrustMaxValue <= 50000 Then
            RealValueStepY = 50000 / (BorderSpace_Bottom - BorderSpace_Top)
        ElseIf ThrustMaxValue > 50000 Then
            RealValueStepY = 60000 / (BorderSpace_Bottom - BorderSpace_Top)
        End If

        ' The same rule applies for Mach. For the 1.5 band, 1.5 / (600 - 150) gives 0.1 Mach per
        ' 30 px, which is one major line.
        Dim RealValueStepX As Double

        ' Every Mach band gives 0.1 Mach per 30 px major line. Both 2 / (750 - 150) and 3 / (1050
        ' - 150) equal 1/300 Mach per pixel.
        If ThrustMaxMach <= 1.5 Then
            RealValueStepX = 1.5 / (BorderSpace_Right - BorderSpace_Left)

        ElseIf ThrustMaxMach > 1.5 And ThrustMaxMach <= 2 Then
            RealValueStepX = 2 / (BorderSpace_Right - BorderSpace_Left)
        Else
            RealValueStepX = 3 / (BorderSpace_Right - BorderSpace_Left)
        End If


        Dim ThrustText_1 As String
        Dim ThrustText_2 As String

        Dim CurrentThrust_1 As Double
        Dim CurrentThrust_2 As Double

        Dim TextLength As Integer
        Dim CurrentMach_X1 As Double
        Dim CurrentMach_X2 As Double

        ' The point coordinates are Integers, so each computed position is rounded to a whole
        ' pixel before the line is drawn.
        Dim CurrentX1 As Integer
        Dim CurrentX2 As Integer
        Dim CurrentY1 As Integer
        Dim CurrentY2 As Integer

        Dim PlaneName As String


        ' Each altitude row K becomes one curve, drawn as straight segments between neighbouring
        ' Mach points. The rows are counted by ThrustNrAlt, while the legend below counts
        ' ThrustAlt.Length.
        For K = 0 To ThrustNrAlt - 1
            ' Each pass joins Mach point L to L + 1. With fewer than two Mach points, no curve is
            ' drawn for any altitude.
            For L As Integer = 0 To ThrustNrMach - 2

                ThrustText_1 = cntPropulsion.dgvThrust3.Rows(K).Cells(L + 2).Value
                CurrentThrust_1 = Convert.ToDouble(ThrustText_1)

                ThrustText_2 = cntPropulsion.dgvThrust3.Rows(K).Cells(L + 3).Value
                CurrentThrust_2 = Convert.ToDouble(ThrustText_2)

                ' X positions come from ThrustMach while the thrust values come from the grid, so
                ' grid column L + 2 is taken to belong to ThrustMach(L).
                CurrentMach_X1 = ThrustMach(L)
                CurrentMach_X2 = ThrustMach(L + 1)

                ' For example, in the 1.5 band Mach 0.9 gives 150 + 0.9 / (1.5 / 450) = 150 + 270
                ' = 420.
                CurrentX1 = BorderSpace_Left + CurrentMach_X1 / RealValueStepX
                ' For example, in the 20000 band 10000 lbs gives 750 - 10000 / (20000 / 600) = 750
                ' - 300 = 450. Values beyond the band's full scale are not clipped, so they land
                ' above the top line or right of the last vertical line.
                CurrentY1 = BorderSpace_Bottom - (CurrentThrust_1 / RealValueStepY)

                CurrentX2 = BorderSpace_Left + CurrentMach_X2 / RealValueStepX
                CurrentY2 = BorderSpace_Bottom - (CurrentThrust_2 / RealValueStepY)

                ' dgvThrust3(1, K) is column 1 of row K, because the indexer takes the column
                ' first. A curve is drawn only when that cell equals 1. Rows past 25 have no pen
                ' and are skipped.
                Select Case K
                    Case 0
                        If cntPropulsion.dgvThrust3(1, 0).Value = 1 Then
                            ' The pen for row K is the same pen used for legend entry K below, so
                            ' curves and swatches match by index.
                            g.DrawLine(Pen_0, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 1
                        If cntPropulsion.dgvThrust3(1, 1).Value = 1 Then
                            g.DrawLine(Pen_1, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 2
                        If cntPropulsion.dgvThrust3(1, 2).Value = 1 Then
                            g.DrawLine(Pen_2, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 3
                        If cntPropulsion.dgvThrust3(1, 3).Value = 1 Then
                            g.DrawLine(Pen_3, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 4
                        If cntPropulsion.dgvThrust3(1, 4).Value = 1 Then
                            g.DrawLine(Pen_4, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 5
                        If cntPropulsion.dgvThrust3(1, 5).Value = 1 Then
                            g.DrawLine(Pen_5, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 6
                        If cntPropulsion.dgvThrust3(1, 6).Value = 1 Then
                            g.DrawLine(Pen_6, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 7
                        If cntPropulsion.dgvThrust3(1, 7).Value = 1 Then
                            g.DrawLine(Pen_7, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 8
                        If cntPropulsion.dgvThrust3(1, 8).Value = 1 Then
                            g.DrawLine(Pen_8, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 9
                        If cntPropulsion.dgvThrust3(1, 9).Value = 1 Then
                            g.DrawLine(Pen_9, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 10
                        If cntPropulsion.dgvThrust3(1, 10).Value = 1 Then
                            g.DrawLine(Pen_10, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 11
                        If cntPropulsion.dgvThrust3(1, 11).Value = 1 Then
                            g.DrawLine(Pen_11, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 12
                        If cntPropulsion.dgvThrust3(1, 12).Value = 1 Then
                            g.DrawLine(Pen_12, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 13
                        If cntPropulsion.dgvThrust3(1, 13).Value = 1 Then
                            g.DrawLine(Pen_13, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 14
                        If cntPropulsion.dgvThrust3(1, 14).Value = 1 Then
                            g.DrawLine(Pen_14, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 15
                        If cntPropulsion.dgvThrust3(1, 15).Value = 1 Then
                            g.DrawLine(Pen_15, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 16
                        If cntPropulsion.dgvThrust3(1, 16).Value = 1 Then
                            g.DrawLine(Pen_16, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 17
                        If cntPropulsion.dgvThrust3(1, 17).Value = 1 Then
                            g.DrawLine(Pen_17, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 18
                        If cntPropulsion.dgvThrust3(1, 18).Value = 1 Then
                            g.DrawLine(Pen_18, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 19
                        If cntPropulsion.dgvThrust3(1, 19).Value = 1 Then
                            g.DrawLine(Pen_19, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 20
                        If cntPropulsion.dgvThrust3(1, 20).Value = 1 Then
                            g.DrawLine(Pen_20, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 21
                        If cntPropulsion.dgvThrust3(1, 21).Value = 1 Then
                            g.DrawLine(Pen_21, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 22
                        If cntPropulsion.dgvThrust3(1, 22).Value = 1 Then
                            g.DrawLine(Pen_22, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 23
                        If cntPropulsion.dgvThrust3(1, 23).Value = 1 Then
                            g.DrawLine(Pen_23, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 24
                        If cntPropulsion.dgvThrust3(1, 24).Value = 1 Then
                            g.DrawLine(Pen_24, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                    Case 25
                        If cntPropulsion.dgvThrust3(1, 25).Value = 1 Then
                            g.DrawLine(Pen_25, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                        End If
                End Select

            Next
        Next

        Dim LabelText As String

        ' This is the middle of the plot area, for example (600 - 150) / 2 + 150 = 375 for the
        ' Mach 1.5 band.
        Dim Centre As Integer = (BorderSpace_Right - BorderSpace_Left) / 2 + BorderSpace_Left

        ' The chart title is whatever text lblAircraft shows at the moment of the call.
        LabelText = lblAircraft.Text

        ' Cutting the name to 20 characters bounds the title width. It also shortens the saved
        ' file name, since PlaneName is reused there.
        If LabelText.Length > 20 Then LabelText = Mid(LabelText, 1, 20)

        ' PlaneName keeps the shortened name, so the drawn title and the saved file name use the
        ' same text.
        PlaneName = LabelText
        TextLength = LabelText.Length


        ' Text width is estimated as font size times character count. A 20 character name at size
        ' 14 therefore starts 140 px left of Centre.
        TextX = Centre - (TitleFont.Size * TextLength) / 2
        ' The title sits 50 px above the top grid line: y = 100 for most bands and 200 for the
        ' 50000 band.
        g.DrawString(PlaneName, TitleFont, Brushes.Black, TextX, BorderSpace_Top - 50)

        LabelText = "Thrust AB Power"
        TextLength = LabelText.Length
        ' This subtitle uses a fixed 80 px offset from Centre. The font-size estimate used for the
        ' other titles would give 14 * 15 / 2 = 105.
        TextX = Centre - 80
        g.DrawString(LabelText, TitleFont, Brushes.Black, TextX, BorderSpace_Top - 30)

        LabelText = "Mach"
        TextLength = LabelText.Length
        ' "Mach" has 4 characters, so it starts 14 * 4 / 2 = 28 px left of Centre. It sits 18 px
        ' below the baseline, under the tick labels drawn at +5.
        TextX = Centre - (TitleFont.Size * TextLength) / 2
        g.DrawString(LabelText, TitleFont, Brushes.Black, TextX, BorderSpace_Bottom + 18)

        ' The axis caption sits at the vertical midpoint of the plot. For the 20000 band that is
        ' 750 - 300 = 450, with "Thrust" 20 px above and "x1000 lbs" on it.
        g.DrawString("Thrust", TitleFont, Brushes.Black, BorderSpace_Left - 110, BorderSpace_Bottom - 20 - ((BorderSpace_Bottom - BorderSpace_Top) / 2))
        ' x = 150 - 120 = 30 places this second caption line in the left margin, 10 px left of
        ' "Thrust".
        g.DrawString("x1000 lbs", TitleFont, Brushes.Black, BorderSpace_Left - 120, BorderSpace_Bottom - ((BorderSpace_Bottom - BorderSpace_Top) / 2))

        ' The legend header sits 20 px right of the last vertical line, level with the top grid
        ' line, so it moves with the Mach band: x = 620 for 1.5 and 1070 for 3.0.
        g.DrawString("Alt", TitleFont, Brushes.Black, BorderSpace_Right + 20, BorderSpace_Top)

        ' The footer is drawn at y = 780, near the bottom left corner. The & operator turns the
        ' date into text using the current culture's format.
        g.DrawString("Created by Flight Model Manager (" & DateTime.Today & ")", CopyrightFont, Brushes.Black, 5, ThrustPic.Height - 20)


        ' ThrustAlt(I) is passed straight to DrawString as the row's label text.
        For I = 0 To ThrustAlt.Length - 1
            ' There is one legend row per altitude, 20 px apart, starting 20 px below the top grid
            ' line. The swatch is 10 px lower so it lines up with the text.
            g.DrawString(ThrustAlt(I), TitleFont, Brushes.Black, BorderSpace_Right + 20, BorderSpace_Top + 20 + (I * 20))
            'mark legend

            CurrentX1 = BorderSpace_Right + 80
            ' Each swatch is 50 px long, from BorderSpace_Right + 80 to BorderSpace_Right + 130.
            ' For the 3.0 band that is 1130 to 1180, inside the 1200 px canvas.
            CurrentX2 = BorderSpace_Right + 130

            ' For example, with the top edge at 150, the first row's text is drawn at y = 170 and
            ' its two strokes at 180 and 182.
            CurrentY1 = BorderSpace_Top + 30 + (I * 20)
            CurrentY2 = CurrentY1

            ' A legend swatch appears for every altitude regardless of the column 1 flag. Each
            ' swatch is two strokes 2 px apart, to look thicker than a single line. Indices past
            ' 25 get the altitude text but no swatch.
            Select Case I
                Case 0
                    g.DrawLine(Pen_0, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_0, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 1
                    g.DrawLine(Pen_1, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_1, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 2
                    g.DrawLine(Pen_2, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_2, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 3
                    g.DrawLine(Pen_3, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_3, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 4
                    g.DrawLine(Pen_4, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_4, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 5
                    g.DrawLine(Pen_5, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_5, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 6
                    g.DrawLine(Pen_6, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_6, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 7
                    g.DrawLine(Pen_7, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_7, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 8
                    g.DrawLine(Pen_8, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_8, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 9
                    g.DrawLine(Pen_9, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_9, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 10
                    g.DrawLine(Pen_10, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_10, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 11
                    g.DrawLine(Pen_11, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_11, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 12
                    g.DrawLine(Pen_12, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_12, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 13
                    g.DrawLine(Pen_13, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_13, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 14
                    g.DrawLine(Pen_14, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_14, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 15
                    g.DrawLine(Pen_15, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_15, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 16
                    g.DrawLine(Pen_16, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_16, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 17
                    g.DrawLine(Pen_17, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_17, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 18
                    g.DrawLine(Pen_18, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_18, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 19
                    g.DrawLine(Pen_19, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_19, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 20
                    g.DrawLine(Pen_20, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_20, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 21
                    g.DrawLine(Pen_21, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_21, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 22
                    g.DrawLine(Pen_22, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_22, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 23
                    g.DrawLine(Pen_23, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_23, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
                Case 24
                    g.DrawLine(Pen_24, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_24, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)

                Case 25
                    g.DrawLine(Pen_25, CurrentX1, CurrentY1, CurrentX2, CurrentY2)
                    g.DrawLine(Pen_25, CurrentX1, CurrentY1 + 2, CurrentX2, CurrentY2 + 2)
            End Select


        Next

        ' Only g and the fonts are released here. ThrustPic is not, because it is handed to
        ' SetChartImage and may still be written to disk below.
        g.Dispose()
        CopyrightFont.Dispose()
        ValueFont.Dispose()
        BoldFont.Dispose()
        TitleFont.Dispose()
        LargeFont.Dispose()

        ' Each call replaces the image shown in the panel.
        SetChartImage(cntPropulsion.picAb, ThrustPic, objGraphThr3)

        ' The file is written only on request and after the image has been handed over, from the
        ' same finished bitmap, title and footer included.
        If SavePic Then

            Dim FileName As String

            ' The same aircraft name always maps to the same file name. Characters not allowed in a
            ' file name become "_".
            FileName = ProgramFile(PlaneName, "_Thrust2_AB" & ".jpg") 'This is the name of the image to be stored
            ' Bitmap.Save with ImageFormat.Jpeg stores the chart with lossy JPEG compression. A
            ' path that cannot be written makes this call throw.
            ThrustPic.Save(FileName, Imaging.ImageFormat.Jpeg)

        End If

    End Sub
#End Region


End Class
