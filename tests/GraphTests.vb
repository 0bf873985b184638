Imports System.Drawing
Imports System.Reflection

''' <summary>
''' Analysis tabs of the main form: graphs, grid Graph columns, enlarged graphs, fine grid, saved
''' pictures and tables, export/import of aero, roll and thrust tables, engine options, speed
''' calculator and limiter table. Each test opens the sample file through the program's OpenFile,
''' with ProgramPath in a fresh folder.
''' </summary>
Public Class GraphTests


    ''' <summary>
    ''' Opens a copy of sample.dat (and its _afm file) and runs body with the copy's folder. ProgramPath is
    ''' its subfolder "out": under Mono, Image.Save takes "out\name.jpg" as one file name in the folder.
    ''' </summary>
    Private Shared Sub WithSample(body As Action(Of fclsMain, String))
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        ' Kept to restore in Finally, since the main form is shared by all tests.
                        Dim keep = f.ProgramPath
                        Dim dir = OpenSaveTests.CopySamples()
                        ' Every file of the sample folder is copied in too, replacing any of the
                        ' same name, so the import files (TestJet_Aero.txt and others) lie beside
                        ' sample.dat.
                        For Each s In Directory.GetFiles(TestApp.SampleDir())
                            File.WriteAllBytes(Path.Combine(dir, Path.GetFileName(s)), File.ReadAllBytes(s))
                        Next
                        ' CreateDirectory returns the folder's DirectoryInfo; saved pictures and
                        ' exports land under dir, where the searches with
                        ' SearchOption.AllDirectories find them.
                        f.ProgramPath = Directory.CreateDirectory(Path.Combine(dir, "out")).FullName
                        Try
                            TestApp.CallPrivate(f, "OpenFile", Path.Combine(dir, "sample.dat"))
                            body(f, dir)
                        Finally
                            f.ProgramPath = keep
                        End Try
                    End Sub)
    End Sub

    ''' <summary>Raises a control's event as the user's action would (OnClick, OnDoubleClick).</summary>
    Private Shared Sub Raise(c As Control, onEvent As String, e As EventArgs)
        ' The On methods are protected members of Control, so reflection on Control reaches them
        ' for any control; an exception in a handler comes back wrapped in
        ' TargetInvocationException.
        GetType(Control).GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
    End Sub

    ''' <summary>Left click (or double click) on cell (col, row) of a grid, which becomes its current cell.</summary>
    Private Shared Sub ClickCell(g As DataGridView, col As Integer, row As Integer, Optional onEvent As String = "OnClick")
        ' Current cell and click point both name the same cell, so a handler reading either sees
        ' it.
        g.CurrentCell = g(col, row)
        Dim r = g.GetCellDisplayRectangle(col, row, False)
        ' Integer halving gives the cell's centre: a 100 by 22 cell at (40, 60) is clicked at (90,
        ' 71).
        Raise(g, onEvent, New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0))
    End Sub

    Private Shared Function CountPixels(img As Image, test As Func(Of Integer, Boolean)) As Integer
        Dim n = 0
        ' Copied into a new Bitmap so GetPixel works whatever the image's type; the copy is
        ' disposed after counting.
        Using bmp As New Bitmap(img)
            For x = 0 To bmp.Width - 1
                For y = 0 To bmp.Height - 1
                    ' ToArgb compares the exact colour with alpha, so blended pixels of other
                    ' shades are not counted.
                    If test(bmp.GetPixel(x, y).ToArgb()) Then n += 1
                Next
            Next
        End Using
        Return n
    End Function

    ''' <summary>Pixels in the colour of the pen that draws grid row <paramref name="row"/>'s curve.</summary>
    Private Shared Function Curve(pic As PictureBox, row As Integer) As Integer
        ' Pen_<row> is the main form's pen for that grid row; counting its exact colour measures
        ' how much of that curve shows, less whatever later curves draw over it.
        Dim pen = CType(GetType(fclsMain).GetField("Pen_" & row, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(TestApp.Main), Pen)
        Return CountPixels(pic.BackgroundImage, Function(p) p = pen.Color.ToArgb())
    End Function

    ''' <summary>Pixels of grid row <paramref name="row"/>'s curve inside area.</summary>
    Private Shared Function CurveIn(pic As PictureBox, row As Integer, area As Rectangle) As Integer
        Dim pen = CType(GetType(fclsMain).GetField("Pen_" & row, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(TestApp.Main), Pen)
        Dim n = 0
        Using bmp As New Bitmap(pic.BackgroundImage)
            ' Right and Bottom are exclusive: Rectangle(81, 574, 838, 3) scans x 81 to 918 and y
            ' 574 to 576.
            For x = area.Left To area.Right - 1
                For y = area.Top To area.Bottom - 1
                    If bmp.GetPixel(x, y).ToArgb() = pen.Color.ToArgb() Then n += 1
                Next
            Next
        End Using
        Return n
    End Function

    Private Shared Function Ink(pic As PictureBox) As Integer
        ' Counts every non-white pixel: grid lines, labels and curves alike.
        Return CountPixels(pic.BackgroundImage, Function(p) p <> Color.White.ToArgb())
    End Function

    Private Shared Function Cells(ParamArray grids() As DataGridView) As String
        ' Flattens all cells row by row into one "|"-joined string for comparison; CStr turns an
        ' empty cell into "".
        Return String.Join("|", grids.SelectMany(Function(g) g.Rows.Cast(Of DataGridViewRow)().SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)))))
    End Function

    Private Shared Function Pictures(f As fclsMain) As PictureBox()
        ' ClickingAPictureOpensItLarge pairs this order with its window list by index.
        Return {f.picCl, f.picCd, f.picClCd, f.picCy, f.picLift, f.picFlapCl, f.picFlapCd,
                f.cntPropulsion.picIdle, f.cntPropulsion.picMil, f.cntPropulsion.picAb,
                f.picFF_Idle, f.picFF_Mil, f.picFF_AB, f.picRoll, f.picAdvCl, f.picAdvCd, f.picAdvClCd}
    End Function

    <Fact>
    Public Sub OpeningTheFileDrawsEveryGraph()
        TestApp.Run(Sub()
                        ' Cleared first, so the checks below prove OpenFile drew each picture
                        ' rather than finding an image left by an earlier test.
                        For Each p In Pictures(TestApp.Main)
                            p.BackgroundImage = Nothing
                        Next
                    End Sub)
        WithSample(Sub(f, dir)
                       For Each p In Pictures(f)
                           Assert.True(p.BackgroundImage IsNot Nothing, p.Name)
                           Assert.True(Curve(p, 0) > 0, p.Name)
                       Next
                       ' A CD of 0.5 lies on the line labelled 0.5: five 35 px steps above y = 750, or five 25 px steps right of x = 100.
                       For Each g In {f.dgvWingCd, f.dgvFlapCd}
                           ' The CD values start at column 2; column 1 holds the row's Graph flag.
                           For c = 2 To g.ColumnCount - 1
                               g(c, 0).Value = "0.5"
                           Next
                       Next
                       For Each p In {f.picCd, f.picFlapCd}
                           ' 750 − 5 × 35 = 575, so a band of rows 574 to 576 across the plot
                           ' width catches the curve; on the CL vs CD chart 100 + 5 × 25 = 225
                           ' gives the column band 224 to 226.
                           Assert.True(CurveIn(p, 0, New Rectangle(81, 574, 838, 3)) > 100, p.Name)
                       Next
                       Assert.True(CurveIn(f.picClCd, 0, New Rectangle(224, 60, 3, 690)) > 10, f.picClCd.Name)
                       ' 40000 lbs of mil and AB thrust at sea level: the curve lies on the top line, labelled 40, at y = 150.
                       ' The Cy chart shows the whole aircraft name, so two more words in the title change it.
                       Dim cyInk = Ink(f.picCy)
                       Dim dat = Path.Combine(dir, "sample.dat")
                       ' Each Replace must match the sample's text exactly, with its signs and
                       ' spacing; otherwise it changes nothing and the checks below fail.
                       File.WriteAllText(dat, File.ReadAllText(dat).Replace("# Title: FMM Sample Jet", "# Title: FMM Sample Jet Two Seat").Replace("+16000.000000 +15000.000000 +15500.000000 +17000.000000", "+40000.000000 +40000.000000 +40000.000000 +40000.000000").Replace("+25000.000000 +24000.000000 +26000.000000 +29000.000000", "+40000.000000 +40000.000000 +40000.000000 +40000.000000"))
                       ' An AFM CD of 0.5 lies on the AFM CD chart's line labelled 0.5, at y = 575, and on the AFM CL vs CD
                       ' chart's line labelled 0.5, at x = 225.
                       Dim afm = Path.Combine(dir, "sample_afm.dat")
                       File.WriteAllText(afm, File.ReadAllText(afm).Replace("0.080 0.020 0.090", "0.5 0.5 0.5"))
                       ' Reopening reads the edited files and drops the grid edits made above.
                       TestApp.CallPrivate(f, "OpenFile", dat)
                       For Each p In {f.cntPropulsion.picMil, f.cntPropulsion.picAb}
                           ' The line labelled 40 lies at y = 150, so rows 149 to 151 across the
                           ' plot width hold the flat 40000 lbs curve.
                           Assert.True(CurveIn(p, 0, New Rectangle(151, 149, 448, 3)) > 100, p.Name)
                       Next
                       Assert.True(CurveIn(f.picAdvCd, 0, New Rectangle(81, 574, 838, 3)) > 100, f.picAdvCd.Name)
                       Assert.True(CurveIn(f.picAdvClCd, 0, New Rectangle(224, 60, 3, 690)) > 10, f.picAdvClCd.Name)
                       ' Only a change in ink is checked, not its amount.
                       Assert.NotEqual(cyInk, Ink(f.picCy))
                   End Sub)
    End Sub

    <Fact>
    Public Sub DragAboveTwoIsDrawnInsideTheCdCharts()
        WithSample(Sub(f, dir)
                       ' A CD of 2.5 lies on the line labelled 2.5, 25 major steps of 20 px above y = 750.
                       Dim dat = Path.Combine(dir, "sample.dat")
                       Dim afm = Path.Combine(dir, "sample_afm.dat")
                       ' Both the wing CD row (five values) and the flap CD row (three values)
                       ' become 2.5; 0.5 took five steps and 2.5 takes 25, so each step is 0.1
                       ' while the step shrinks from 35 px to 20 px: 750 − 25 × 20 = 250, inside
                       ' rows 249 to 251.
                       File.WriteAllText(dat, File.ReadAllText(dat).Replace("+0.080000  +0.020000  +0.090000  +0.300000  +0.600000", "+2.500000  +2.500000  +2.500000  +2.500000  +2.500000").Replace("+0.020000  +0.030000  +0.040000", "+2.500000  +2.500000  +2.500000"))
                       File.WriteAllText(afm, File.ReadAllText(afm).Replace("0.080 0.020 0.090", "2.5 2.5 2.5"))
                       TestApp.CallPrivate(f, "OpenFile", dat)
                       For Each p In {f.picCd, f.picFlapCd, f.picAdvCd}
                           Assert.True(CurveIn(p, 0, New Rectangle(81, 249, 838, 3)) > 100, p.Name)
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub GraphColumnClickTogglesThatCurve()
        WithSample(Sub(f, dir)
                       Dim p = f.cntPropulsion
                       Dim pairs = {Tuple.Create(f.dgvWingCl, f.picCl), Tuple.Create(f.dgvWingCd, f.picCd), Tuple.Create(f.dgvCyBeta, f.picCy),
                                    Tuple.Create(f.dgvFlapCl, f.picFlapCl), Tuple.Create(f.dgvFlapCd, f.picFlapCd),
                                    Tuple.Create(f.dgvFuelFlow1, f.picFF_Idle), Tuple.Create(f.dgvFuelFlow2, f.picFF_Mil), Tuple.Create(f.dgvFuelFlow3, f.picFF_AB),
                                    Tuple.Create(f.dgvRoll, f.picRoll),
                                    Tuple.Create(p.dgvThrust1, p.picIdle), Tuple.Create(p.dgvThrust2, p.picMil), Tuple.Create(p.dgvThrust3, p.picAb)}
                       For Each gp In pairs
                           ' The last row's curve is drawn on top of the others.
                           Dim row = gp.Item1.RowCount - 1
                           Dim shown = Curve(gp.Item2, row)
                           ' A click in the Graph column toggles that row's flag from 1 to 0 and
                           ' redraws without its curve.
                           ClickCell(gp.Item1, 1, row)
                           Assert.Equal(0, CInt(gp.Item1(1, row).Value))
                           Assert.True(Curve(gp.Item2, row) < shown, gp.Item1.Name)
                           ClickCell(gp.Item1, 1, row)
                           Assert.Equal(1, CInt(gp.Item1(1, row).Value))
                           ' The second click restores the exact pixel count, so the redraw gives
                           ' the same picture each time.
                           Assert.Equal(shown, Curve(gp.Item2, row))
                           ' A click on the column header leaves the current cell's flag as it is.
                           Dim h = gp.Item1.GetCellDisplayRectangle(1, -1, False)
                           Raise(gp.Item1, "OnClick", New MouseEventArgs(MouseButtons.Left, 1, h.X + h.Width \ 2, h.Y + h.Height \ 2, 0))
                           ' The header click comes while the current cell is still (1, row), yet
                           ' its flag stays 1.
                           Assert.True(CInt(gp.Item1(1, row).Value) = 1, gp.Item1.Name)
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickingAnAircraftOpensItsVehicleRecord()
        WithSample(Sub(f, dir)
                       Dim g = f.dgvAdvAcUsing
                       ' Counted first, so a vehicle form already open does not affect the check.
                       Dim before = Application.OpenForms.OfType(Of fclsVehicle)().Count()
                       ClickCell(g, 1, 0, "OnDoubleClick")
                       Dim opened = Application.OpenForms.OfType(Of fclsVehicle)().ToArray()
                       Assert.Equal(before + 1, opened.Length)
                       opened.Last().Close()
                       ' SelVeh is read after Close and must equal the vehicle index in column 0
                       ' of the clicked row.
                       Assert.Equal(CInt(g(0, 0).Value), opened.Last().SelVeh)
                   End Sub)
    End Sub

    <Fact>
    Public Sub ClickingAPictureOpensItLarge()
        WithSample(Sub(f, dir)
                       ' One window per picture; the three AFM pictures reuse the CL, CD and CL vs
                       ' CD windows.
                       Dim windows = {f.objGraphCL, f.objGraphCd, f.objGraphClCd, f.objGraphCy, f.objGraphLift, f.objGraphFlapCL, f.objGraphFlapCd,
                                      f.objGraphThr1, f.objGraphThr2, f.objGraphThr3, f.objGraphFF1, f.objGraphFF2, f.objGraphFF3, f.objGraphRoll,
                                      f.objGraphCL, f.objGraphCd, f.objGraphClCd}
                       Dim pics = Pictures(f)
                       For i = 0 To pics.Length - 1
                           Raise(pics(i), "OnClick", EventArgs.Empty)
                           Assert.True(windows(i).Visible, pics(i).Name)
                           ' Same checks that the window shows the picture's own Image object.
                           Assert.Same(pics(i).BackgroundImage, windows(i).BackgroundImage)
                           ' Hidden so the next click that reuses this window must show it again
                           ' itself.
                           windows(i).Hide()
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub FineGridButtonsRedrawWithTheFineGrid()
        WithSample(Sub(f, dir)
                       Dim p = f.cntPropulsion
                       Dim charts = {f.picCl, f.picCd, f.picClCd, f.picCy, p.picIdle, p.picMil, p.picAb}
                       Dim coarse = charts.Select(Function(c) Ink(c)).ToArray()
                       ' The enlarged windows are opened first so the check below shows the
                       ' fine-grid redraw updates them too.
                       Raise(f.picCl, "OnClick", EventArgs.Empty)
                       Raise(p.picIdle, "OnClick", EventArgs.Empty)
                       ' btnClFineGrid redraws the CL, CD, CL vs CD and CY charts, btnThrFineGrid
                       ' the three thrust charts; each is a toggle, clicked again in Finally to
                       ' switch back.
                       Raise(f.btnClFineGrid, "OnClick", EventArgs.Empty)
                       Raise(p.btnThrFineGrid, "OnClick", EventArgs.Empty)
                       Try
                           Assert.True(f.blnThrFineGrid)
                           ' The open enlarged windows show the redrawn charts.
                           Assert.Same(f.picCl.BackgroundImage, f.objGraphCL.BackgroundImage)
                           Assert.Same(p.picIdle.BackgroundImage, f.objGraphThr1.BackgroundImage)
                           f.objGraphCL.Hide()
                           f.objGraphThr1.Hide()
                           For i = 0 To charts.Length - 1
                               ' The fine grid adds lines, so each chart gains non-white pixels.
                               Assert.True(Ink(charts(i)) > coarse(i), charts(i).Name)
                           Next
                       Finally
                           Raise(f.btnClFineGrid, "OnClick", EventArgs.Empty)
                           Raise(p.btnThrFineGrid, "OnClick", EventArgs.Empty)
                       End Try
                       ' After switching back, the coarse charts return to exactly their first ink
                       ' counts.
                       Assert.Equal(coarse(0), Ink(f.picCl))
                       Assert.Equal(coarse(5), Ink(p.picMil))
                   End Sub)
    End Sub

    <Fact>
    Public Sub SavePictureButtonsWriteJpegs()
        WithSample(Sub(f, dir)
                       Dim p = f.cntPropulsion
                       Dim buttons As Button() = {f.btnSavePicCL, f.btnSavePicCD, f.btnSavePicCLCD, f.btnSavePicCY, f.btnSavePicFlapCL, f.btnSavePicFlapCD,
                                                  p.btnSavePicIdle, p.btnSavePicMil, p.btnSavePicAb, f.btnSavePicFFIdle, f.btnSavePicFFMil, f.btnSavePicFFAB,
                                                  f.btnSavePicRoll, f.btnSaveAdvPicCL, f.btnSaveAdvPicCd, f.btnSaveAdvPicCLCd}
                       Dim suffixes = {"_CLvsAOA", "_CDvsAOA", "_CLvsCD", "_CYvsAOA", "_Flap_CLvsAOA", "_Flap_CDvsAOA",
                                       "_Thrust0_Idle", "_Thrust1_Mil", "_Thrust2_AB", "_Idle_FFvsMach", "_Mil_FFvsMach", "_AB_FFvsMach",
                                       "_RollvsAOA", "_AFM_CLvsAOA", "_AFM_CDvsAOA", "_AFM_CLvsCD"}
                       For i = 0 To buttons.Length - 1
                           Raise(buttons(i), "OnClick", EventArgs.Empty)
                           ' AFM names end with the plain suffixes as well ("_AFM_CLvsAOA" ends
                           ' with "_CLvsAOA"), so for a plain suffix names holding "_AFM_" are
                           ' left out; each button must add exactly one file.
                           Dim written = Directory.GetFiles(dir, "*" & suffixes(i) & ".jpg", SearchOption.AllDirectories).Where(Function(n) Not n.Contains("_AFM_") OrElse suffixes(i).StartsWith("_AFM_")).ToArray()
                           Assert.True(written.Length = 1, suffixes(i))
                       Next
                       ' "/" is not allowed in a file name: each picture is saved with "_" in its place.
                       f.lblAircraft.Text = "F-16C/D"
                       For Each b In buttons
                           Raise(b, "OnClick", EventArgs.Empty)
                       Next
                       ' The label's text goes into each file name with "/" as "_", so all 16
                       ' buttons add one file each.
                       Assert.Equal(buttons.Length, Directory.GetFiles(dir, "*F-16C_D_*.jpg", SearchOption.AllDirectories).Length)
                   End Sub)
    End Sub

    ''' <summary>Export (button), replace the tables from another file, import the export: the tables come back.</summary>
    Private Shared Sub RoundTrip(exportButton As Func(Of fclsMain, Control), import As String, other As String, suffix As String, grids As Func(Of fclsMain, DataGridView()))
        WithSample(Sub(f, dir)
                       f.txtTitle.Text = "Round/Trip" ' a "/" can't be in a file name: it becomes "_"
                       Dim before = Cells(grids(f))
                       ' ModalsShown counts the modal dialogs shown during the action; the export
                       ' reports with at least one.
                       Assert.True(TestApp.ModalsShown(Sub() Raise(exportButton(f), "OnClick", EventArgs.Empty)) > 0)
                       ' Named by the title, "/" turned into "_", plus the table's suffix, inside
                       ' ProgramPath.
                       Dim exported = Path.Combine(f.ProgramPath, "Round_Trip" & suffix)
                       Assert.True(File.Exists(exported))
                       ' Importing another file first makes the grids differ, so the later import
                       ' is seen restoring them.
                       TestApp.CallPrivate(f, import, Path.Combine(dir, other))
                       Assert.NotEqual(before, Cells(grids(f)))
                       ' Imported while another program has the file open for writing.
                       Using held As New FileStream(exported, FileMode.Open, FileAccess.Write, FileShare.Read)
                           TestApp.CallPrivate(f, import, exported)
                       End Using
                       Assert.Equal(before, Cells(grids(f)))
                   End Sub)
    End Sub

    <Fact>
    Public Sub ExportThenImportAeroGivesBackTheTables()
        RoundTrip(Function(f) f.btnExportAeroData, "ImportAero", "TestJet_Aero.txt", "_Aero.txt",
                  Function(f) {f.dgvWingCl, f.dgvWingCd, f.dgvCyBeta})
        ' An emptied multiplier box is reported, not thrown.
        WithSample(Sub(f, dir)
                       f.txtWingCdMultiplier.Text = ""
                       ' An empty multiplier gives exactly one dialog, the message, instead of an
                       ' exception.
                       Assert.Equal(1, TestApp.ModalsShown(Sub() Raise(f.btnExportAeroData, "OnClick", EventArgs.Empty)))
                   End Sub)
    End Sub

    <Fact>
    Public Sub ExportThenImportRollGivesBackTheTable()
        RoundTrip(Function(f) f.btnExportRollData, "ImportRoll", "TestJet_Roll.txt", "_Roll.txt",
                  Function(f) {f.dgvRoll})
    End Sub

    <Fact>
    Public Sub ExportThenImportThrustGivesBackTheTables()
        RoundTrip(Function(f) f.cntPropulsion.btnExportData, "ImportThrust", "TestJetAlpha_Thrust.txt", "_Thrust.txt",
                  Function(f) {f.cntPropulsion.dgvThrust1, f.cntPropulsion.dgvThrust2, f.cntPropulsion.dgvThrust3, f.dgvFuelFlow1, f.dgvFuelFlow2, f.dgvFuelFlow3})
        WithSample(Sub(f, dir)
                       f.cntPropulsion.txtThrustMultiplier.Text = ""
                       Assert.Equal(1, TestApp.ModalsShown(Sub() Raise(f.cntPropulsion.btnExportData, "OnClick", EventArgs.Empty)))
                   End Sub)
    End Sub

    <Fact>
    Public Sub SaveTableButtonsWriteTheirTables()
        WithSample(Sub(f, dir)
                       Dim saves = {Tuple.Create(f.btnSaveCL, "CL.txt", f.dgvWingCl), Tuple.Create(f.btnSaveCD, "CD.txt", f.dgvWingCd),
                                    Tuple.Create(f.btnSaveFFIdle, "FuelFlow1_Idle.txt", f.dgvFuelFlow1), Tuple.Create(f.btnSaveFFMil, "FuelFlow2_Mil.txt", f.dgvFuelFlow2),
                                    Tuple.Create(f.btnSaveFFAB, "FuelFlow3_AB.txt", f.dgvFuelFlow3), Tuple.Create(f.btnSaveRoll, "Roll.txt", f.dgvRoll)}
                       ' Each button is clicked twice: the second save must be able to replace the first file.
                       For Each s In saves.Concat(saves)
                           ' The second pass writes over the files of the first.
                           Assert.True(TestApp.ModalsShown(Sub() Raise(s.Item1, "OnClick", EventArgs.Empty)) > 0)
                           Dim text = File.ReadAllText(Path.Combine(f.ProgramPath, s.Item2))
                           ' Column 2 of the first row appears after a space in the saved text, so
                           ' the file holds the table's values.
                           Assert.Contains(" " & CStr(s.Item3(2, 0).Value), text)
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub SpeedSlidersShowTasMachAndQbar()
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        ' With standard sea-level density 0.002377 slug/ft³, 300 kt is 506 ft/s
                        ' and ½ × 0.002377 × 506² ≈ 305 lbf/ft², the Qbar shown.
                        f.trbAlt.Value = 0
                        f.trbAirspeed.Value = 300
                        Assert.Equal({"300", "0", "300", "0.45", "Qbar = 305"}, {f.lblAirspeed.Text, f.lblSelAlt.Text, f.lblTas.Text, f.lblMach.Text, f.lblQbar.Text})
                        f.trbAlt.Value = 30
                        ' At 30000 ft, TAS 466 kt is 787 ft/s and density about 0.000891 slug/ft³,
                        ' so Qbar ≈ ½ × 0.000891 × 787² ≈ 275.
                        Assert.Equal({"30", "466", "0.79", "Qbar = 275"}, {f.lblSelAlt.Text, f.lblTas.Text, f.lblMach.Text, f.lblQbar.Text})
                        ' Above a CAS of Mach 1 the supersonic pitot formula applies: at sea level TAS is still CAS.
                        f.trbAlt.Value = 0
                        f.trbAirspeed.Value = 800
                        ' 800 kt is 1350 ft/s, so Qbar ≈ ½ × 0.002377 × 1350² ≈ 2167, and 800 /
                        ' 661.5 ≈ 1.21 gives the Mach.
                        Assert.Equal({"800", "1.21", "Qbar = 2167"}, {f.lblTas.Text, f.lblMach.Text, f.lblQbar.Text})
                    End Sub)
    End Sub

    <Fact>
    Public Sub LimiterCheckBoxesChangeTheLimiterTable()
        WithSample(Sub(f, dir)
                       Dim l = f.cntLimiters
                       ' Row 17 of the limiter table holds "17" while the AoA box is ticked and ""
                       ' while it is not; the yaw alpha box fills row 3 the same way.
                       Assert.Equal("17", f.Limiters(17, 1))
                       l.chbAoa.Checked = False
                       Assert.Equal("", f.Limiters(17, 1))
                       l.chbAoa.Checked = True
                       Assert.Equal("17", f.Limiters(17, 1))
                       l.chbYawAlpha.Checked = True
                       Assert.Equal("3", f.Limiters(3, 1))
                   End Sub)
    End Sub

    <Fact>
    Public Sub EngineOptionBoxesDecideTheExportedEngopt()
        WithSample(Sub(f, dir)
                       ' Built again on each call, so it reflects the boxes' current states.
                       Dim text = Function() CStr(TestApp.CallPrivate(f, "CreateExportPropulsion"))
                       Assert.Contains("engopt AdvancedThrust", text())
                       f.chbAdvancedThrust.Checked = False
                       f.chbAdvancedDynamics.Checked = False
                       Assert.DoesNotContain("engopt AdvancedThrust", text())
                       Assert.DoesNotContain("engopt AdvancedDynamics", text())
                       ' With both boxes cleared the export falls back to "engopt fuelflow".
                       Assert.Contains("engopt fuelflow", text())
                       f.chbAdvancedThrust.Checked = True
                       Assert.Contains("engopt AdvancedThrust", text())
                   End Sub)
    End Sub

    <Fact>
    Public Sub EditingAThrustTableRedrawsItsChart()
        WithSample(Sub(f, dir)
                       Dim p = f.cntPropulsion
                       For Each gp In {Tuple.Create(p.dgvThrust1, p.picIdle), Tuple.Create(p.dgvThrust2, p.picMil), Tuple.Create(p.dgvThrust3, p.picAb)}
                           Dim shown = Curve(gp.Item2, 0)
                           ' Changing a value redraws that table's chart, so the row's curve
                           ' covers a different number of pixels.
                           gp.Item1(3, 0).Value = "0"
                           Assert.NotEqual(shown, Curve(gp.Item2, 0))
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub MilToAbCopiesTheMilTableAndRedrawsTheAbChart()
        WithSample(Sub(f, dir)
                       Dim p = f.cntPropulsion
                       ' The old Image reference is kept, so NotSame shows a new image was drawn
                       ' and assigned.
                       Dim shown = p.picAb.BackgroundImage
                       Assert.NotEqual(Cells(p.dgvThrust2), Cells(p.dgvThrust3))
                       Raise(p.btnMilToAb, "OnClick", EventArgs.Empty)
                       Assert.Equal(Cells(p.dgvThrust2), Cells(p.dgvThrust3))
                       Assert.NotSame(shown, p.picAb.BackgroundImage)
                   End Sub)
    End Sub
End Class
