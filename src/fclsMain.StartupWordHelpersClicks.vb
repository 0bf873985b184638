' Holds the main form's startup and shutdown, its small text-scanning helpers, and its button and
' picture click handlers. On load the form refuses to start if too many copies are already
' running, then fixes number formatting to use a dot, reads its INI settings in Setup, and loads
' data in Startup. After that it opens any file given on the command line. When the form closes,
' it writes the last file, version and window position back to the same INI file. The click
' handlers mostly pass work on to the Draw*, Save*, Import* and Export* methods. They also copy
' freshly drawn images into the enlarged graph windows.
Imports F4Utils.Namespaces
Imports System.IO
Imports System.Text.RegularExpressions

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set only when the load stops early because of the instance check. FormClosing then skips
    ''' writing the INI file, so an aborted copy leaves the settings of the running copies alone.
    ''' </summary>
    Private blnLoadAborted As Boolean = False

    Private Sub fclsMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim oFmm As Process()
        Dim strCommand As String

        ' The returned processes include this one, so the count below is more than 2 only when at
        ' least two other copies with this name are running.
        oFmm = Process.GetProcessesByName("FlightModelManager")

        If oFmm.Count > 2 Then
            MessageBox.Show("2 executablesof Flight Model Manager are already running", "Caution", MessageBoxButtons.OK)
            blnLoadAborted = True
            Me.Close()
            Exit Sub
        End If

        Me.Text = "Flight Model Manager. ver:" & Application.ProductVersion & " created by: Lorvalia"

        Loading = True

        ' Using en-US with "." as the decimal separator makes numbers read from and written to
        ' data files look the same whatever the user's regional settings. On a machine that uses a
        ' comma, 1.5 would otherwise not parse the same way.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("en-US")
        System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalSeparator = "."

        btnSaveFile.Enabled = False

        ProgramPath = Application.StartupPath
        SetupFileName = Path.Combine(ProgramPath, "FlightModelManager.ini")

        ' Setup reads the INI file before Startup runs, so Startup and any file opened below
        ' already see BmsVersion, strLastFile and the window position.
        Setup()
        Startup()
        cntLights.FillLightColor()
        cntLights.FillLightType()

        ' Command() returns the whole argument string, and removing every double quote turns a
        ' quoted path with spaces into one plain path. The whole string is treated as a single
        ' file name, so extra arguments end up inside it.
        strCommand = Command()
        strCommand = strCommand.Replace("""", "")
        If strCommand <> "" Then
            OpenFile(strCommand)
        End If

        Loading = False

    End Sub

    Private Sub fclsMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Sounds are stopped even when loading was aborted. The early return below only skips
        ' saving settings.
        cntSound.StopSound()
        cntSoundEngExt.StopSound()
        cntSoundEngInt.StopSound()

        If blnLoadAborted Then
            Return
        End If

        Dim objINI As New clsIni

        objINI.INIWrite(SetupFileName, "Main", "LastFile", strLastFile)
        objINI.INIWrite(SetupFileName, "Main", "BMS", BmsVersion)
        objINI.INIWrite(SetupFileName, "Main", "LocX", Me.Location.X)
        objINI.INIWrite(SetupFileName, "Main", "LocY", Me.Location.Y)

    End Sub

    ''' <summary>
    ''' Reads the saved settings from the INI file. Each key sits in its own Try, so a missing or
    ''' unconvertible value falls back on its own without affecting the others. When the file does
    ''' not exist, nothing here runs: the fields keep their declared values and the form keeps its
    ''' designer position.
    ''' </summary>
    Private Sub Setup()

        Dim objINI As New clsIni
        Dim intX As Integer
        Dim intY As Integer

        If Not File.Exists(SetupFileName) Then
            Return
        End If

        Try
            strLastFile = objINI.INIRead(SetupFileName, "Main", "LastFile")
        Catch ex As Exception
            strLastFile = "f16bk52.dat"
        End Try

        Try
            BmsVersion = objINI.INIRead(SetupFileName, "Main", "BMS")
        Catch ex As Exception
            BmsVersion = 433
        End Try

        intX = 0
        intY = 0

        Try
            ' INIRead's result is converted implicitly to Integer. A non-numeric value throws here
            ' and falls back to 0.
            intX = objINI.INIRead(SetupFileName, "Main", "LocX")
        Catch ex As Exception
            intX = 0
        End Try
        ' Only far off-screen values are reset, and only on the left and upper edges. For example,
        ' a stored X of -800 becomes 0, while -500 is kept as it is.
        If intX < -600 Then
            intX = 0
        End If

        Try
            intY = objINI.INIRead(SetupFileName, "Main", "LocY")
        Catch ex As Exception
            intY = 0
        End Try
        If intY < -400 Then
            intY = 0
        End If

        Try
            eMail = objINI.INIRead(SetupFileName, "Main", "Email")
        Catch ex As Exception
            eMail = ""
        End Try

        Try
            RegKey = objINI.INIRead(SetupFileName, "Main", "RegKey")
        Catch ex As Exception
            RegKey = ""
        End Try

        Me.Location = New Point(intX, intY)

        ' Both values are needed before RegBass is called. If either one is empty, the sound
        ' control is not registered.
        If eMail <> "" And RegKey <> "" Then
            cntSound.RegBass(eMail, RegKey)
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the form's data from the installation located by FalconLoc. The database, rack,
    ''' aircraft list and sound table are read only when blnFalconFound is set. The sound pickers
    ''' and speed labels are reset either way, so the form is usable even without that data.
    ''' </summary>
    Private Sub Startup()

        Loading = True

        chbBMS432.Checked = False
        chbBMS433.Checked = False
        blnSoundTable = False

        FalconLoc()

        If blnFalconFound Then
            LoadFalconDatabase()
            ReadBmsRack()
            ' Hardpoints are filled only when ReadAcList reports success, because they depend on
            ' the aircraft list it loads.
            If ReadAcList() Then
                cntWeapons.PopulateHardpoints()
            End If
            blnSoundTable = Readf4sndtbl()
        Else
            MessageBox.Show("Falcon installation not found!" & vbNewLine & "Database not loaded." & vbNewLine & "bmsrack not loaded." & vbNewLine & "f4sndtbl not loaded.", "Warning", MessageBoxButtons.OK)
        End If

        cntSound.PopulateSound()
        cntSoundEngInt.PopulateSound()
        cntSoundEngExt.PopulateSound()
        cntSoundAero.PopulateSound()

        lblAircraft.Text = ""
        ' Both labels take the trackbar values before trbAirspeed is set to 0. SetSpeeds then
        ' works from the zeroed airspeed.
        lblAirspeed.Text = trbAirspeed.Value
        lblSelAlt.Text = trbAlt.Value
        trbAirspeed.Value = 0
        SetSpeeds()
        ClearAdditional()

        Loading = False

    End Sub

    Private Sub fclsMain_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        ' Only the first of several dropped files is opened.
        Dim files As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop), String())

        OpenFile(files(0))
    End Sub

    Private Sub fclsMain_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragEnter
        ' The Copy effect is set only for file drops. Any other data keeps the default effect, so
        ' the form rejects it as a drop.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    ''' <summary>
    ''' Each run of non-whitespace characters counts as one word. For example, "a  b\tc" gives 3,
    ''' and an empty or all-blank string gives 0.
    ''' </summary>
    Public Function CountWords(ByVal value As String) As Integer

        ' Count words in value string.
        Dim collection As MatchCollection = Regex.Matches(value, "\S+")

        ' Return value.
        Return collection.Count

    End Function

    ''' <summary>
    ''' The path in ProgramPath of the file named after Name plus Suffix. Characters of Name not
    ''' allowed in a file name, such as "/", become "_".
    ''' </summary>
    Friend Function ProgramFile(ByVal Name As String, ByVal Suffix As String) As String
        ' Split breaks the name at every invalid character, and Join puts "_" in each gap. For
        ' example, Name "F-16/A" with Suffix "_Aero.txt" gives ProgramPath\F-16_A_Aero.txt.
        Return ProgramPath & "\" & String.Join("_", Name.Split(IO.Path.GetInvalidFileNameChars())) & Suffix
    End Function

    ''' <summary>
    ''' Returns the first whitespace-separated token of Line, with tabs treated as spaces. If the
    ''' line has no inner space, the whole trimmed line is returned; an empty line returns "".
    ''' </summary>
    Public Function FirstWord(ByVal Line As String) As String

        Dim strTemp As String
        Dim intSpace As Integer = 1

        If Line.Length = 0 Then
            Return ""
        End If

        Line = Replace(Line, vbTab, " ")
        Line = Trim(Line)

        intSpace = FirstSpace(Line)

        If intSpace = -1 Then
            strTemp = Line
        Else
            ' FirstSpace is 1-based, so Mid keeps the word plus the space, and Trim drops the
            ' space. For example, "  alpha beta" trims to "alpha beta", FirstSpace gives 6, Mid
            ' gives "alpha ", and the result is "alpha".
            strTemp = Mid(Line, 1, intSpace)
            strTemp = Trim(strTemp)
        End If
        Return strTemp

    End Function

    ''' <summary>
    ''' Returns the 1-based position of the first space, or -1. The loop stops before the last
    ''' character, so a space in the final position is not reported. Callers pass trimmed lines,
    ''' where that character cannot be a space, and a one-character line always gives -1.
    ''' </summary>
    Private Function FirstSpace(ByVal Line As String) As Integer

        Dim xChar As Char
        Dim intLen As Integer
        Dim intPos As Integer = 1

        intLen = Line.Length
        If intLen = 0 Then Return -1

        Do Until intPos = intLen
            xChar = Mid(Line, intPos, 1)
            If xChar = " " Then
                Return intPos
            End If
            intPos = intPos + 1
        Loop
        Return -1

    End Function

    ''' <summary>
    ''' Returns the 1-based position of the first comma, or -1 when there is none. Unlike
    ''' FirstSpace, this loop runs to intLen + 1, so the last character is checked too.
    ''' </summary>
    Private Function FirstComma(ByVal Line As String) As Integer

        Dim xChar As Char
        Dim intLen As Integer
        Dim intPos As Integer = 1

        intLen = Line.Length
        If intLen = 0 Then Return -1

        Do Until intPos = intLen + 1
            xChar = Mid(Line, intPos, 1)
            If xChar = "," Then
                Return intPos
            End If
            intPos = intPos + 1
        Loop
        Return -1

    End Function

    ''' <summary>
    ''' The opposite of FirstWord: it returns everything after the first token, trimmed, or "" when
    ''' the line has a single token. The length check runs before trimming, so a line of one
    ''' character returns "" straight away.
    ''' </summary>
    Public Function CutFirstWord(ByVal Line As String) As String

        Dim strTemp As String
        Dim intSpace As Integer

        If Line.Length <= 1 Then Return ""
        Line = Replace(Line, vbTab, " ")
        Line = Trim(Line)
        intSpace = FirstSpace(Line)

        If intSpace = -1 Then
            strTemp = ""
        Else
            ' Mid starts at the space itself, and Trim removes it. For example, "alpha beta gamma"
            ' gives intSpace 6, Mid gives " beta gamma", and the result is "beta gamma".
            strTemp = Mid(Line, intSpace, Line.Length)
            strTemp = Trim(strTemp)
        End If
        Return strTemp
    End Function

    ''' <summary>
    ''' Scans from just after the first space for the next one. For example, "a b c" returns 4. When
    ''' no later space is found before the last character, the loop ends at intLen, so "a bc" also
    ''' returns 4, which is its length.
    ''' </summary>
    Private Function SecondSpace(ByVal Line As String) As Integer

        Dim xChar As Char
        Dim intLen As Integer
        Dim intPos As Integer = 1

        intLen = Line.Length
        intPos = FirstSpace(Line) + 1
        Do Until intPos = intLen
            xChar = Mid(Line, intPos, 1)
            If xChar = " " Then
                Exit Do
            End If
            intPos = intPos + 1
        Loop
        Return intPos
    End Function

    ''' <summary>
    ''' Returns the 1-based position of the first "#". When there is none, the result is the line's
    ''' length, the same value a "#" in the last position would give, because that last character is
    ''' never examined.
    ''' </summary>
    Private Function FirstSharp(ByVal Line As String) As Integer

        Dim xChar As Char
        Dim intLen As Integer
        Dim intPos As Integer = 1

        intLen = Line.Length
        Do Until intPos = intLen
            xChar = Mid(Line, intPos, 1)
            If xChar = "#" Then
                Exit Do
            End If
            intPos = intPos + 1
        Loop
        Return intPos
    End Function

    ''' <summary>
    ''' Works like FirstSharp but for ":". For example, "ab:c" returns 3, and "abc" with no colon
    ''' also returns 3, its length.
    ''' </summary>
    Private Function FirstColon(ByVal Line As String) As Integer

        Dim xChar As Char
        Dim intLen As Integer
        Dim intPos As Integer = 1

        intLen = Line.Length
        Do Until intPos = intLen
            xChar = Mid(Line, intPos, 1)
            If xChar = ":" Then
                Exit Do
            End If
            intPos = intPos + 1
        Loop
        Return intPos
    End Function

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click

        Dim ofile As New OpenFileDialog

        ' Sounds stop before the modal dialog opens. The dialog starts at the last opened file and
        ' lists only .dat files.
        StopAllSounds()

        With ofile
            .FileName = strLastFile
            .DefaultExt = ".dat"
            .Filter = "dat|*.dat"
        End With

        If ofile.ShowDialog = DialogResult.OK Then
            ' strLastFile is updated before the file opens, and FormClosing saves it to the INI
            ' file for the next start.
            strLastFile = ofile.FileName
            OpenFile(ofile.FileName)
        End If

    End Sub

    Private Sub btnSaveFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveFile.Click

        Dim eRes As DialogResult

        StopAllSounds()

        ' Yes passes True to SaveOldFile and No passes False. Closing or cancelling the box saves
        ' nothing and only shows a notice.
        eRes = MessageBox.Show("Do you want to overwrite the original file?" & vbNewLine & "If you say NO, the file will be saved in the FMM directory", "Question", MessageBoxButtons.YesNoCancel)
        Select Case eRes
            Case Windows.Forms.DialogResult.Yes
                SaveOldFile(True)
            Case Windows.Forms.DialogResult.No
                SaveOldFile(False)
            Case Else
                MessageBox.Show("File NOT saved", "Caution", MessageBoxButtons.OK)
        End Select
        ' The arrow cursor is restored whichever branch ran.
        Cursor = Cursors.Arrow

    End Sub

    Private Sub btnSavePicCL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePicCL.Click

        ' The save-picture buttons call their Draw method with True. The fine-grid handler below
        ' calls the same methods with False, where only a redraw is needed.
        DrawCl(True)

    End Sub

    Private Sub btnSavePicCD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePicCD.Click

        DrawCd(True)

    End Sub

    Private Sub btnSavePicCLCD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePicCLCD.Click

        DrawCLCD(True)

    End Sub

    Private Sub btnSavePicCY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePicCY.Click

        DrawCy(True)

    End Sub

    Private Sub btnSavePicFlapCL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePicFlapCL.Click
        DrawFlapCl(True)
    End Sub

    Private Sub btnSavePicFlapCD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePicFlapCD.Click

        DrawFlapCd(True)

    End Sub

    Private Sub btnExportAeroData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExportAeroData.Click

        ExportAero()

    End Sub

    Private Sub btnImportAreoData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImportAreoData.Click

        Dim oFile As New OpenFileDialog
        Dim strTemp As String

        ' The dialog starts with a file name built from the title box and "_Aero.txt" in the
        ' program folder. Any invalid file-name characters in the title have already been replaced
        ' by ProgramFile. The dialog is disposed after use.
        strTemp = ProgramFile(txtTitle.Text, "_Aero.txt")
        oFile.FileName = strTemp
        If oFile.ShowDialog = DialogResult.OK Then
            ImportAero(oFile.FileName)
        End If
        oFile.Dispose()

    End Sub

    Private Sub btnImportRollData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImportRollData.Click

        Dim oFile As New OpenFileDialog
        Dim strTemp As String

        ' Works the same way as the aero import, but with the "_Roll.txt" suffix and ImportRoll.
        strTemp = ProgramFile(txtTitle.Text, "_Roll.txt")
        oFile.FileName = strTemp
        If oFile.ShowDialog = DialogResult.OK Then
            ImportRoll(oFile.FileName)
        End If
        oFile.Dispose()

    End Sub

    Private Sub btnExportRollData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExportRollData.Click

        ExportRoll()

    End Sub

    Private Sub btnSaveCL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveCL.Click

        SaveCL()

    End Sub

    Private Sub btnSaveCD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveCD.Click

        SaveCD()

    End Sub

    Private Sub btnClFineGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClFineGrid.Click

        ' The button's own caption holds the toggle state. blnCLFineGrid follows it and is read by
        ' the Draw methods called next.
        If btnClFineGrid.Text = "Show Fine Grid" Then
            btnClFineGrid.Text = "Hide Fine Grid"
            blnCLFineGrid = True
        Else
            btnClFineGrid.Text = "Show Fine Grid"
            blnCLFineGrid = False
        End If

        ' Only the CL, CD, CL-CD and CY graphs are redrawn. Any of their enlarged windows that are
        ' open get the new image, so they show the grid change without being reopened.
        DrawCl(False)
        DrawCd(False)
        DrawCLCD(False)
        DrawCy(False)
        If objGraphCL.Visible Then
            objGraphCL.BackgroundImage = picCl.BackgroundImage
            objGraphCL.Refresh()
        End If
        If objGraphCd.Visible Then
            objGraphCd.BackgroundImage = picCd.BackgroundImage
            objGraphCd.Refresh()
        End If
        If objGraphClCd.Visible Then
            objGraphClCd.BackgroundImage = picClCd.BackgroundImage
            objGraphClCd.Refresh()
        End If
        If objGraphCy.Visible Then
            objGraphCy.BackgroundImage = picCy.BackgroundImage
            objGraphCy.Refresh()
        End If

    End Sub

    Private Sub btnSavePicFFIdle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePicFFIdle.Click

        DrawFF_Idle(True)

    End Sub

    Private Sub btnSavePicFFMil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePicFFMil.Click

        DrawFF_Mil(True)

    End Sub

    Private Sub btnSavePicFFAB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePicFFAB.Click

        DrawFF_AB(True)

    End Sub

    Private Sub btnSaveFFIdle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveFFIdle.Click

        SaveFF1()

    End Sub

    Private Sub btnSaveFFMil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveFFMil.Click

        SaveFF2()

    End Sub

    Private Sub btnSaveFFAB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveFFAB.Click

        SaveFF3()

    End Sub

    Private Sub btnSavePicRoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePicRoll.Click

        DrawRoll(True)

    End Sub

    Private Sub btnSaveRoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveRoll.Click

        SaveRoll()

    End Sub

    Private Sub btnSaveAdvPicCL_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAdvPicCL.Click

        DrawAdvCl(True)

    End Sub

    Private Sub btnSaveAdvPicCd_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAdvPicCd.Click

        DrawAdvCd(True)

    End Sub

    Private Sub btnSaveAdvPicCLCd_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAdvPicCLCd.Click

        DrawAdvCLCD(True)

    End Sub

    Private Sub picCl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picCl.Click

        ' objGraphCL, objGraphCd and objGraphClCd are shared with the AFM graph handlers further
        ' down. Clicking either picture reuses the same window and replaces what it showed, and
        ' the fine-grid toggle always copies the standard image into it.
        objGraphCL.BackgroundImage = picCl.BackgroundImage
        ' Some graph windows are set to 1200 by 800 each time they open. Others, such as CL vs CD,
        ' keep whatever size they already have.
        objGraphCL.Height = 800
        objGraphCL.Width = 1200
        objGraphCL.Text = "CL vs AOA"
        objGraphCL.Show()

    End Sub

    Private Sub picCd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picCd.Click

        objGraphCd.BackgroundImage = picCd.BackgroundImage
        objGraphCd.Height = 800
        objGraphCd.Width = 1200
        objGraphCd.Text = "CD vs AOA"
        objGraphCd.Show()

    End Sub

    Private Sub picClCd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picClCd.Click

        objGraphClCd.BackgroundImage = picClCd.BackgroundImage
        objGraphClCd.Text = "CL vs CD"
        objGraphClCd.Show()

    End Sub

    Private Sub picCy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picCy.Click

        objGraphCy.BackgroundImage = picCy.BackgroundImage
        objGraphCy.Text = "CY vs AOA"
        objGraphCy.Show()

    End Sub


    Private Sub picLift_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picLift.Click

        objGraphLift.BackgroundImage = picLift.BackgroundImage
        objGraphLift.Height = 800
        objGraphLift.Width = 1200
        objGraphLift.Text = "Lift vs AOA"
        objGraphLift.Show()

    End Sub

    Private Sub picFlapCl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picFlapCl.Click

        objGraphFlapCL.BackgroundImage = picFlapCl.BackgroundImage
        objGraphFlapCL.Height = 800
        objGraphFlapCL.Width = 1200
        objGraphFlapCL.Text = "Flap CL vs AOA"
        objGraphFlapCL.Show()

    End Sub

    Private Sub picFlapCd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picFlapCd.Click

        objGraphFlapCd.BackgroundImage = picFlapCd.BackgroundImage
        objGraphFlapCd.Height = 800
        objGraphFlapCd.Width = 1200
        objGraphFlapCd.Text = "Flap CD vs AOA"
        objGraphFlapCd.Show()

    End Sub

    Private Sub picFF_Idle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picFF_Idle.Click

        objGraphFF1.BackgroundImage = picFF_Idle.BackgroundImage
        objGraphFF1.Text = "Idle FuelFlow vs Mach"
        objGraphFF1.Show()

    End Sub

    Private Sub picFF_Mil_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picFF_Mil.Click

        objGraphFF2.BackgroundImage = picFF_Mil.BackgroundImage
        objGraphFF2.Text = "Mil FuelFlow vs Mach"
        objGraphFF2.Show()

    End Sub

    Private Sub picFF_AB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picFF_AB.Click

        objGraphFF3.BackgroundImage = picFF_AB.BackgroundImage
        objGraphFF3.Height = 800
        ' This window is made taller than it is wide, unlike the other sized graph windows.
        objGraphFF3.Width = 600
        objGraphFF3.Text = "AB FuelFlow vs Mach"
        objGraphFF3.Show()

    End Sub

    Private Sub picRoll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRoll.Click

        objGraphRoll.BackgroundImage = picRoll.BackgroundImage
        objGraphRoll.Text = "Roll vs AOA"
        objGraphRoll.Show()

    End Sub

    Private Sub picAdvCl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picAdvCl.Click

        objGraphCL.BackgroundImage = picAdvCl.BackgroundImage
        objGraphCL.Height = 800
        objGraphCL.Width = 1200
        objGraphCL.Text = "AFM CL vs AOA"
        objGraphCL.Show()

    End Sub

    Private Sub picAdvCd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picAdvCd.Click

        objGraphCd.BackgroundImage = picAdvCd.BackgroundImage
        objGraphCd.Height = 800
        objGraphCd.Width = 1200
        objGraphCd.Text = "AFM CD vs AOA"
        objGraphCd.Show()

    End Sub

    Private Sub picAdvClCd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picAdvClCd.Click

        objGraphClCd.BackgroundImage = picAdvClCd.BackgroundImage
        objGraphClCd.Text = "AFM CL vs CD"
        objGraphClCd.Show()

    End Sub

    ''' <summary>
    ''' Opens a vehicle window for the row that was double-clicked. The row's first column is read
    ''' as the vehicle number.
    ''' </summary>
    Private Sub dgvAdvAcUsing_DoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvAdvAcUsing.DoubleClick
        Dim hti As DataGridView.HitTestInfo = sender.HitTest(e.X, e.Y)
        Dim selRow As Integer = -1
        Dim selValue As Integer = -1

        ' Double-clicks with any button other than the left one are ignored.
        If e.Button <> Windows.Forms.MouseButtons.Left Then
            Exit Sub
        End If

        selValue = -1

        ' When a cell outside the current selection is hit, the selection moves to that row alone.
        If hti.Type = DataGridViewHitTestType.Cell AndAlso Not dgvAdvAcUsing.Rows(hti.RowIndex).Selected Then
            dgvAdvAcUsing.ClearSelection()
            dgvAdvAcUsing.Rows(hti.RowIndex).Selected = True
        End If
        ' Any failure here, such as a missing current cell or a non-numeric first column, is
        ' swallowed. selValue then stays -1, and the method exits below without opening a window.
        Try
            selRow = dgvAdvAcUsing.CurrentCell.RowIndex
            dgvAdvAcUsing.CurrentCell = dgvAdvAcUsing.Item(0, selRow)
            selValue = dgvAdvAcUsing.CurrentCell.Value
        Catch ex As Exception
        End Try

        If selValue = -1 Then
            Exit Sub
        End If

        Dim dlg As New fclsVehicle
        dlg.SelVeh = selValue
        dlg.StartPosition = FormStartPosition.CenterParent
        ' Show opens the vehicle window without blocking, so several can be open at the same time.
        dlg.Show()

    End Sub

    Private Sub dgvWingCl_Click(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvWingCl.Click
        Dim hti As DataGridView.HitTestInfo = sender.HitTest(e.X, e.Y)
        Dim selValue As Integer = -1
        Dim selCol As Integer = -1
        Dim selRow As Integer = -1

        ' A left click on column 1 flips that cell between 0 and 1. Any value other than 1,
        ' including 0 or an empty cell, becomes 1. A value that cannot be read as a number throws,
        ' and the catch swallows it, leaving the cell unchanged.
        If e.Button = Windows.Forms.MouseButtons.Left Then

            If hti.Type = DataGridViewHitTestType.Cell AndAlso Not dgvWingCl.Rows(hti.RowIndex).Selected Then
                dgvWingCl.ClearSelection()
                dgvWingCl.Rows(hti.RowIndex).Selected = True
            End If
            Try
                selCol = dgvWingCl.CurrentCell.ColumnIndex
                selRow = dgvWingCl.CurrentCell.RowIndex
                If selCol = 1 AndAlso hti.Type = DataGridViewHitTestType.Cell Then
                    dgvWingCl.CurrentCell = dgvWingCl.Item(1, selRow)
                    selValue = dgvWingCl.CurrentCell.Value
                    If selValue = 1 Then
                        dgvWingCl.CurrentCell.Value = 0
                    Else
                        dgvWingCl.CurrentCell.Value = 1
                    End If
                End If
            Catch ex As Exception
            End Try
        End If
        ' The CL and CL-CD graphs are redrawn after every click, including non-left clicks and
        ' clicks outside column 1. Any of their open enlarged windows get the new image.
        DrawCl(False)
        DrawCLCD(False)
        If objGraphCL.Visible Then
            objGraphCL.BackgroundImage = picCl.BackgroundImage
            objGraphCL.Refresh()
        End If
        If objGraphClCd.Visible Then
            objGraphClCd.BackgroundImage = picClCd.BackgroundImage
            objGraphClCd.Refresh()
        End If
    End Sub

End Class
