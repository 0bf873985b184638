' Reads a flight model file, already split into arrLines, into the form. The header comments fill
' the title, author, revision and free-text boxes and warn when the file was saved by a newer
' program version. ReadAirframeData reads a fixed sequence of airframe values and gear lines into
' the aircraft, AI and gear controls. ReadAeroData then reads the aerodynamic options and the wing
' and flap tables and draws their graphs. Each reader moves to the next data line with
' NextLine(index + 1) and records the first and last line of each block in the idx arrays, which
' later readers use as starting points. ReadFirstComment must run before ReadComments, and
' ReadAirframeData before ReadAeroData.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form


    'Arrays


#Region "Reading Data"

    ''' <summary>
    ''' Only lines before the index NextLine(0) returns are scanned, so the header is everything
    ''' ahead of the first data line. Each line loses its first character (the comment marker)
    ''' before matching. The first test a line passes decides its use. The title and author tests
    ''' match anywhere in the lowercased text, so a later matching line overwrites an earlier one.
    ''' </summary>
    Private Sub ReadFirstComment()
        Dim Current As Integer = 0
        Current = NextLine(Current)
        Dim Comment As String = ""
        Dim strLine As String = ""
        Dim strLineLCase As String = ""
        Dim i As Integer

        For i = 0 To Current - 1
            strLine = Mid(arrLines(i), 2, arrLines(i).Length)
            strLineLCase = LCase(strLine)

            If InStr(strLineLCase, "title") > 0 Then
                ' Removing the prefix is case-sensitive while the test above is not, so a line
                ' such as "TITLE: X" keeps its prefix in the box.
                strLine = strLine.Replace("Title:", "")
                strLine = Trim(strLine)
                txtTitle.Text = strLine
            ElseIf InStr(strLineLCase, "authors") > 0 Then
                strLine = strLine.Replace("Authors:", "")
                strLine = Trim(strLine)
                txtAuthor.Text = strLine
            ElseIf InStr(strLineLCase, "author") > 0 Then
                strLine = strLine.Replace("Author:", "")
                strLine = Trim(strLine)
                txtAuthor.Text = strLine
            ElseIf InStr(strLineLCase, "revision") > 0 Then
                strLine = strLine.Replace("Revision:", "")
                strLine = Trim(strLine)
                txtRevision.Text = strLine
                ' The box keeps the full revision text either way; this only extracts the program
                ' version that saved the file.
                If InStr(strLine, "Flight Model Manager ver:") > 0 Then
                    'Check version of FMM that last saved the file
                    Dim FileMajor As Integer = 0
                    Dim FileMinor As Integer = 0
                    Dim FileBuild As Integer = 0
                    Dim FileRevision As Integer = 0
                    strLine = strLine.Replace("Flight Model Manager ver:", "")
                    Dim loc As Integer = strLine.IndexOf(" ")
                    If loc > 1 Then
                        Dim vFile As String = Mid(strLine, 1, loc)
                        loc = vFile.IndexOf(".")
                        If loc >= 1 Then
                            FileMajor = Mid(vFile, 1, loc)
                            vFile = Mid(vFile, loc + 2, vFile.Length)
                            loc = vFile.IndexOf(".")
                            If loc >= 1 Then
                                FileMinor = Mid(vFile, 1, loc)
                                vFile = Mid(vFile, loc + 2, vFile.Length)
                                loc = vFile.IndexOf(".")
                                If loc >= 1 Then
                                    FileBuild = Mid(vFile, 1, loc)
                                    vFile = Mid(vFile, loc + 2, vFile.Length)
                                    ' Everything after the third dot becomes the revision.
                                    FileRevision = CInt(vFile)
                                End If
                            End If
                        End If
                    End If

                    'Check file version againts FMM version
                    Dim AppMajor As Integer = 0
                    Dim AppMinor As Integer = 0
                    Dim AppBuild As Integer = 0
                    Dim AppRevision As Integer = 0
                    ' The running program's version is split with the same dot rule as the file
                    ' version.
                    Dim vAppli As String = Application.ProductVersion
                    loc = vAppli.IndexOf(".")
                    If loc >= 1 Then
                        AppMajor = Mid(vAppli, 1, loc)
                        vAppli = Mid(vAppli, loc + 2, vAppli.Length)
                        loc = vAppli.IndexOf(".")
                        If loc >= 1 Then
                            AppMinor = Mid(vAppli, 1, loc)
                            vAppli = Mid(vAppli, loc + 2, vAppli.Length)
                            loc = vAppli.IndexOf(".")
                            If loc >= 1 Then
                                AppBuild = Mid(vAppli, 1, loc)
                                vAppli = Mid(vAppli, loc + 2, vAppli.Length)
                                AppRevision = CInt(vAppli)
                            End If
                        End If
                    End If
                    Dim AppIsOK As Boolean = False
                    If FileMajor = AppMajor Then
                        If FileMinor = AppMinor Then
                            If FileBuild = AppBuild Then
                                If FileRevision <= AppRevision Then
                                    AppIsOK = True
                                End If
                            ElseIf FileBuild < AppBuild Then
                                AppIsOK = True
                            End If
                        ElseIf FileMinor < AppMinor Then
                            AppIsOK = True
                        End If
                    ElseIf FileMajor < AppMajor Then
                        AppIsOK = True
                    End If
                    ' A newer file only shows a warning; reading carries on afterwards.
                    If Not (AppIsOK) Then
                        MessageBox.Show("The file has been saved with version: " & CStr(FileMajor) & "." & CStr(FileMinor) & "." & CStr(FileBuild) & "." & CStr(FileRevision) & " of FMM." & vbNewLine & "You are using version: " & CStr(AppMajor) & "." & CStr(AppMinor) & "." & CStr(AppBuild) & "." & CStr(AppRevision) & " of FMM." & vbNewLine & "Get the latest version before you continue.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                End If
            ElseIf InStr(strLine, "----------------------------------------") > 0 Then
            ElseIf InStr(strLine, "Comments") > 0 Then
            ElseIf IsRealComment(strLine) Then
                ' Lines that IsRealComment accepts form the free-text comment, one per line.
                ' Separator lines of dashes and any line containing "Comments" are dropped before
                ' that test.
                Comment = Comment + strLine + vbNewLine
            End If
        Next

        ' This replaces the box's text, so it must run before ReadComments, which appends to it.
        txtFirstComment.Text = Comment

    End Sub

    ''' <summary>
    ''' Scans from idxAdditional to the end of arrLines for lines whose very first character is "#".
    ''' InStr returns 1 only then, so an indented "#" gives a larger position and the line is
    ''' ignored.
    ''' </summary>
    Private Sub ReadComments()

        Dim CommentLine As String = ""
        Dim strLine As String = ""
        Dim i As Integer

        Dim j As Integer

        CommentLine = ""
        For i = idxAdditional To arrLines.Length - 1
            strLine = arrLines(i)
            j = InStr(strLine, "#")
            If j = 1 Then  'comment
                ' Mid from position 1 keeps the whole line. Trimming cannot remove the leading
                ' "#", only trailing blanks.
                CommentLine = Mid(strLine, 1, strLine.Length)
                CommentLine = Trim(CommentLine)
                ' Accepted lines are appended on a new line of txtFirstComment without their "#"
                ' and surrounding spaces. Rejected "#" lines are still marked in arrCheck below.
                If IsRealComment(CommentLine) Then
                    CommentLine = Mid(CommentLine, 2, CommentLine.Length)
                    CommentLine = Trim(CommentLine)
                    txtFirstComment.Text = txtFirstComment.Text & vbNewLine & CommentLine
                End If
                arrCheck(i) = 1
            End If
        Next i

    End Sub

    ''' <summary>
    ''' Reads the airframe values in a fixed order, one per data line. Each step calls
    ''' NextLine(linenr + 1) to move past the line just read. The value and the trailing comment of
    ''' each line go to a paired numeric control and text box. Values held times ten are multiplied
    ''' before assignment, so a reference area of 27.87 becomes 278.7.
    ''' </summary>
    Private Sub ReadAirframeData()
        Dim linenr As Integer = NextLine(1)

        ' Start of the airframe and mass/geometry blocks; their end indices are set further down.
        idxAirframe(0) = linenr
        idxMassGeo(0) = linenr

        'EmptyWeight
        Dim dblEmptyWeight As Double = GetValueFromLine(arrLines(linenr))
        ' Empty weight is clamped to 0..600000 rather than rejected: -5 becomes 0 and 750000
        ' becomes 600000.
        If dblEmptyWeight < 0 Then
            cntAircraft.numEmptyWeight.Value = 0
        ElseIf dblEmptyWeight >= 0 And dblEmptyWeight < 600000 Then
            cntAircraft.numEmptyWeight.Value = CDec(dblEmptyWeight)
        Else
            cntAircraft.numEmptyWeight.Value = 600000
        End If
        cntAircraft.txtEmptyWeight.Text = GetCommentFromLine(arrLines(linenr))

        'Reference Area
        linenr = NextLine(linenr + 1)
        ' Unlike the clamped fields, this and the other direct assignments throw if the value is
        ' outside the control's Minimum..Maximum, since a NumericUpDown rejects such a Value.
        cntAircraft.numRefArea.Value = CDec(GetValueFromLine(arrLines(linenr)) * 10)
        cntAircraft.txtRefArea.Text = GetCommentFromLine(arrLines(linenr))

        'Internal Fuel
        linenr = NextLine(linenr + 1)
        cntAircraft.numInternalFuel.Value = CDec(GetValueFromLine(arrLines(linenr)))
        cntAircraft.txtInternalFuel.Text = GetCommentFromLine(arrLines(linenr))

        ' Internal fuel is the last line of the mass/geometry block.
        idxMassGeo(1) = linenr

        'AoaMax
        linenr = NextLine(linenr + 1)
        ' AoaMax opens the block of angle limits, which ends with NrGear.
        idxAoaSideSlip(0) = linenr
        cntAircraft.numAoaMax.Value = CDec(GetValueFromLine(arrLines(linenr)))
        cntAircraft.txtAoaMax.Text = GetCommentFromLine(arrLines(linenr))

        'AoaMin
        linenr = NextLine(linenr + 1)
        cntAircraft.numAoaMin.Value = CDec(GetValueFromLine(arrLines(linenr)))
        cntAircraft.txtAoaMin.Text = GetCommentFromLine(arrLines(linenr))

        'BetaMax
        linenr = NextLine(linenr + 1)
        cntAircraft.numBetaMax.Value = CDec(GetValueFromLine(arrLines(linenr)))
        cntAircraft.txtBetaMax.Text = GetCommentFromLine(arrLines(linenr))

        'BetaMin
        linenr = NextLine(linenr + 1)
        cntAircraft.numBetaMin.Value = CDec(GetValueFromLine(arrLines(linenr)))
        cntAircraft.txtBetaMin.Text = GetCommentFromLine(arrLines(linenr))

        'MaxG
        linenr = NextLine(linenr + 1)
        ' MaxG is held times ten. For example, 9 becomes 90.
        cntAircraft.numMaxG.Value = CDec(GetValueFromLine(arrLines(linenr)) * 10)
        cntAircraft.txtMaxG.Text = GetCommentFromLine(arrLines(linenr))

        'MaxRoll
        linenr = NextLine(linenr + 1)
        cntAircraft.numMaxRoll.Value = CDec(GetValueFromLine(arrLines(linenr)))
        cntAircraft.txtMaxRoll.Text = GetCommentFromLine(arrLines(linenr))

        'MinVcas
        linenr = NextLine(linenr + 1)
        Dim dblSpeed As Double = GetValueFromLine(arrLines(linenr))
        ' A value equal to Maximum also takes the warning branch, because the middle test is
        ' strictly less than.
        If dblSpeed < 0 Then
            cntAircraft.numMinVcas.Value = 0
        ElseIf dblSpeed >= 0 And dblSpeed < cntAircraft.numMinVcas.Maximum Then
            cntAircraft.numMinVcas.Value = CDec(dblSpeed)
        Else
            MessageBox.Show("MinVcas was larger than " & cntAircraft.numMinVcas.Maximum & "CAS, value has been set to 300CAS")
            ' An oversized minimum speed falls back to a fixed 300.
            cntAircraft.numMinVcas.Value = 300
        End If
        cntAircraft.txtMinVcas.Text = GetCommentFromLine(arrLines(linenr))

        'MaxVcas
        linenr = NextLine(linenr + 1)
        dblSpeed = GetValueFromLine(arrLines(linenr))
        If dblSpeed < 0 Then
            cntAircraft.numMaxVcas.Value = 0
        ElseIf dblSpeed >= 0 And dblSpeed < cntAircraft.numMaxVcas.Maximum Then
            cntAircraft.numMaxVcas.Value = CDec(dblSpeed)
        Else
            MessageBox.Show("MaxVcas was larger than " & cntAircraft.numMaxVcas.Maximum & "CAS, value has been set to 300CAS")
            ' An oversized maximum speed is set to the control's Maximum.
            cntAircraft.numMaxVcas.Value = cntAircraft.numMaxVcas.Maximum
        End If
        cntAircraft.txtMaxVcas.Text = GetCommentFromLine(arrLines(linenr))

        'CornerVcas
        linenr = NextLine(linenr + 1)
        cntAircraft.numCornerVcas.Value = CDec(GetValueFromLine(arrLines(linenr)))
        cntAircraft.txtCornerVcas.Text = GetCommentFromLine(arrLines(linenr))

        'ThetaMax
        linenr = NextLine(linenr + 1)
        ' ThetaMax goes to the AI control rather than the aircraft one, also times ten.
        cntAi.numThetaMax.Value = CDec(GetValueFromLine(arrLines(linenr)) * 10)
        cntAi.txtThetaMax.Text = GetCommentFromLine(arrLines(linenr))

        'NrGear
        linenr = NextLine(linenr + 1)
        ' The gear count set here decides how many gear lines the loop below consumes.
        cntGear.numNrGear.Value = CDec(GetValueFromLine(arrLines(linenr)))
        cntGear.txtNrGear.Text = GetCommentFromLine(arrLines(linenr))

        ' NrGear's line ends the angle-limit block.
        idxAoaSideSlip(1) = linenr

        'Gear's loctions
        linenr = NextLine(linenr + 1)
        ' First gear line. The gear block runs up to the line after the last gear.
        idxGear(0) = linenr
        Dim GearX As Single
        Dim GearY As Single
        Dim GearZ As Single
        Dim rngVal As Single
        Dim comment As String = ""
        ' One line is read per gear (3 to 8).
        For n As Integer = 0 To cntGear.numNrGear.Value - 1
            Dim strVal As String
            ' Each gear line holds X, Y, Z and a range separated by spaces or tabs. Tabs become
            ' spaces so FirstWord and CutFirstWord can take the four words in turn, and each word
            ' is converted to Single on assignment.
            strVal = arrLines(linenr)
            strVal = Replace(strVal, vbTab, " ")
            strVal = Trim(strVal)
            GearX = FirstWord(strVal)
            strVal = CutFirstWord(strVal)
            strVal = Trim(strVal)
            GearY = FirstWord(strVal)
            strVal = CutFirstWord(strVal)
            strVal = Trim(strVal)
            GearZ = FirstWord(strVal)
            strVal = CutFirstWord(strVal)
            strVal = Trim(strVal)
            rngVal = FirstWord(strVal)
            comment = GetCommentFromLine(arrLines(linenr))

            ' Only indices 0 to 7 have controls, so a gear beyond the eighth is read and skipped.
            ' Values show two decimals: 1.5 becomes "1.50".
            If n = 0 Then
                cntGear.lblGear1LocationXVal.Text = Format(GearX, "#0.00")
                cntGear.lblGear1LocationYVal.Text = Format(GearY, "#0.00")
                cntGear.lblGear1LocationZVal.Text = Format(GearZ, "#0.00")
                cntGear.lblGear1RngVal.Text = Format(rngVal, "#0.00")
                cntGear.txtGear1Location.Text = comment
            ElseIf n = 1 Then
                cntGear.lblGear2LocationXVal.Text = Format(GearX, "#0.00")
                cntGear.lblGear2LocationYVal.Text = Format(GearY, "#0.00")
                cntGear.lblGear2LocationZVal.Text = Format(GearZ, "#0.00")
                cntGear.lblGear2RngVal.Text = Format(rngVal, "#0.00")
                cntGear.txtGear2Location.Text = comment
            ElseIf n = 2 Then
                cntGear.lblGear3LocationXVal.Text = Format(GearX, "#0.00")
                cntGear.lblGear3LocationYVal.Text = Format(GearY, "#0.00")
                cntGear.lblGear3LocationZVal.Text = Format(GearZ, "#0.00")
                cntGear.lblGear3RngVal.Text = Format(rngVal, "#0.00")
                cntGear.txtGear3Location.Text = comment
            ElseIf n = 3 Then
                cntGear.lblGear4LocationXVal.Text = Format(GearX, "#0.00")
                cntGear.lblGear4LocationYVal.Text = Format(GearY, "#0.00")
                cntGear.lblGear4LocationZVal.Text = Format(GearZ, "#0.00")
                cntGear.lblGear4RngVal.Text = Format(rngVal, "#0.00")
                cntGear.txtGear4Location.Text = comment
            ElseIf n = 4 Then
                cntGear.lblGear5LocationXVal.Text = Format(GearX, "#0.00")
                cntGear.lblGear5LocationYVal.Text = Format(GearY, "#0.00")
                cntGear.lblGear5LocationZVal.Text = Format(GearZ, "#0.00")
                cntGear.lblGear5RngVal.Text = Format(rngVal, "#0.00")
                cntGear.txtGear5Location.Text = comment
            ElseIf n = 5 Then
                cntGear.lblGear6LocationXVal.Text = Format(GearX, "#0.00")
                cntGear.lblGear6LocationYVal.Text = Format(GearY, "#0.00")
                cntGear.lblGear6LocationZVal.Text = Format(GearZ, "#0.00")
                cntGear.lblGear6RngVal.Text = Format(rngVal, "#0.00")
                cntGear.txtGear6Location.Text = comment
            ElseIf n = 6 Then
                cntGear.lblGear7LocationXVal.Text = Format(GearX, "#0.00")
                cntGear.lblGear7LocationYVal.Text = Format(GearY, "#0.00")
                cntGear.lblGear7LocationZVal.Text = Format(GearZ, "#0.00")
                cntGear.lblGear7RngVal.Text = Format(rngVal, "#0.00")
                cntGear.txtGear7Location.Text = comment
            ElseIf n = 7 Then
                cntGear.lblGear8LocationXVal.Text = Format(GearX, "#0.00")
                cntGear.lblGear8LocationYVal.Text = Format(GearY, "#0.00")
                cntGear.lblGear8LocationZVal.Text = Format(GearZ, "#0.00")
                cntGear.lblGear8RngVal.Text = Format(rngVal, "#0.00")
                cntGear.txtGear8Location.Text = comment
            End If

            ' The line advances after each gear, so after the last one linenr already points at
            ' the CgPercent line.
            linenr = NextLine(linenr + 1)
        Next

        ' The gear block ends and the physical block begins on the same line.
        idxGear(1) = linenr
        ' No NextLine call comes before CgPercent, because the gear loop has already moved linenr
        ' onto it.
        idxPhysical(0) = linenr

        'CgPercent
        cntAircraft.numCg.Value = CDec(GetValueFromLine(arrLines(linenr)) * 10)
        cntAircraft.txtCg.Text = GetCommentFromLine(arrLines(linenr))

        'Length
        linenr = NextLine(linenr + 1)
        cntAircraft.numLength.Value = CDec(GetValueFromLine(arrLines(linenr)) * 10)
        cntAircraft.txtLength.Text = GetCommentFromLine(arrLines(linenr))

        'ColSpan
        linenr = NextLine(linenr + 1)
        cntAircraft.numSpan.Value = CDec(GetValueFromLine(arrLines(linenr)) * 10)
        cntAircraft.txtSpan.Text = GetCommentFromLine(arrLines(linenr))

        'FuselageRadius
        linenr = NextLine(linenr + 1)
        cntAircraft.numFusRadius.Value = CDec(GetValueFromLine(arrLines(linenr)) * 10)
        cntAircraft.txtFusRadius.Text = GetCommentFromLine(arrLines(linenr))

        'TailHeight
        linenr = NextLine(linenr + 1)
        cntAircraft.numTailHeight.Value = CDec(GetValueFromLine(arrLines(linenr)) * 10)
        cntAircraft.txtTailHeight.Text = GetCommentFromLine(arrLines(linenr))

        ' TailHeight's line ends both the physical and the airframe blocks.
        idxPhysical(1) = linenr
        idxAirframe(1) = linenr
    End Sub

    ''' <summary>
    ''' Looks at the lines after Current for "aeropt" option lines and skips lines whose first word
    ''' is "#". It stops at the first line of any other kind. The three option flags are reset first
    ''' and then set from what is found, and idxAerOpt records the range covered. The function
    ''' returns True in every case.
    ''' </summary>
    Private Function ReadAerOpt(ByVal Current As Integer) As Boolean

        Dim StartIdx As Integer = Current
        idxAerOpt(0) = Current

        blnHasAerOpt = False
        AerOptAdvancedTEF = False
        AerOptLefIncludedinCL = False
        'Check if there are any AerOpt Settings

        Do

            Current = NextLine(Current + 1)
            Dim strWord As String = FirstWord(arrLines(Current))
            Dim strWordLCase As String = LCase(strWord)
            ' The keyword and the option name are compared in lower case, so their capitalisation
            ' in the file does not matter.
            If strWordLCase = "aeropt" Then
                blnHasAerOpt = True
                strWord = CutFirstWord(arrLines(Current))
                strWordLCase = LCase(strWord)
                ' An "aeropt" line with any other option sets blnHasAerOpt but neither of these
                ' flags.
                If strWordLCase = "advancedtef" Then
                    AerOptAdvancedTEF = True
                ElseIf strWordLCase = "lefincludedincl" Then
                    AerOptLefIncludedinCL = True
                End If
                'check for other possible settings
            ElseIf strWordLCase = "#" Then
                'comment
            Else
                'we reached something else 
                If AerOptAdvancedTEF Or AerOptLefIncludedinCL Then
                    ' The end index is the line before the first non-option line only when a known
                    ' option was found; otherwise it falls back to the start, even if unknown
                    ' "aeropt" lines were passed. Example: start 40, NextLine gives options at 41
                    ' and 42 and a table at 43, so idxAerOpt(1) = 42.
                    idxAerOpt(1) = Current - 1
                Else
                    idxAerOpt(1) = StartIdx
                End If
                Exit Do
            End If

        Loop


        Return True

    End Function

    ''' <summary>
    ''' Fills the aerodynamic options, the wing Cl/Cd/Cy tables and, with "aeropt AdvancedTEF", the
    ''' flap tables. It then draws the graphs. ReadAirframeData must run first because the search
    ''' starts at idxAirframe(1).
    ''' </summary>
    Private Sub ReadAeroData()
        'idxAirframe(1) Has the starting point of this block
        Dim Current As Integer = idxAirframe(1)

        ' Loading is set here and this method does not clear it.
        Loading = True

        'Aerodynamic Options
        If ReadAerOpt(Current) Then
            ' ReadAerOpt always returns True, so the check boxes always mirror the flags it left.
            If AerOptAdvancedTEF = True Then chbAdvancedTEF.Checked = True Else chbAdvancedTEF.Checked = False
            If AerOptLefIncludedinCL = True Then chbLefIncludedinCL.Checked = True Else chbLefIncludedinCL.Checked = False
        End If

        'Read Lift, Drag and Sideforce Wing table
        Current = idxAerOpt(1)

        ' The grids are cleared before reading. This includes the three thrust breakpoint grids on
        ' the propulsion control, which this method does not refill.
        dgvMachBreakpoints.Rows.Clear()
        dgvAlphaBreakpoints.Rows.Clear()
        Dim i, j, k, m As Integer
        cntPropulsion.dgvThrAlphaBreakpoints.Rows.Clear()
        cntPropulsion.dgvThrAltBreakpoints.Rows.Clear()
        cntPropulsion.dgvThrMachBreakpoints.Rows.Clear()

        ' The wing tables are searched from idxAerOpt(1), so the aerodynamic options must be read
        ' first. On failure the counts, multipliers and breakpoint grids are left empty.
        If ReadClCdCy(Current) Then
            'Read Mach breakpoints
            lblWingNrMach.Text = "Mach breakpts: " & CStr(WingNrMach)
            lblWingNrAlpha.Text = "Alpha breakpts: " & CStr(WingNrAlpha)
            txtWingClMultiplier.Text = CStr(WingClMultiplier)
            txtWingCdMultiplier.Text = CStr(WingCdMultiplier)
            txtWingCyMultiplier.Text = CStr(WingCyMultiplier)

            dgvMachBreakpoints.Rows.Clear()
            For i = 0 To WingMach.Length - 1
                ' Rows are numbered from 1, so WingMach(0) shows as row 1.
                dgvMachBreakpoints.Rows.Add(i + 1, WingMach(i))
            Next i

            'Read Alpha breakpoints
            dgvAlphaBreakpoints.Rows.Clear()
            For j = 0 To WingAlpha.Length - 1
                dgvAlphaBreakpoints.Rows.Add(j + 1, WingAlpha(j))
            Next j

            'Read CL table
            FillWingCl()

            'Read CD table
            FillWingCd()

            'Read CY(Beta) table
            FillCyBeta()

            'Read Lift(CX) table
            FillLift()

            'Plot the Wing Cl, Cd, CL/CD & Cy graphs 
            DrawCl(False)
            DrawCd(False)
            DrawCLCD(False)
            DrawCy(False)
            DrawLift(False)
        Else
            lblWingNrMach.Text = "Mach breakpts: "
            lblWingNrAlpha.Text = "Alpha breakpts: "
            txtWingClMultiplier.Text = ""
            txtWingCdMultiplier.Text = ""
            txtWingCyMultiplier.Text = ""
            dgvMachBreakpoints.Rows.Clear()
            dgvAlphaBreakpoints.Rows.Clear()
        End If

        'Read Advanced Flap tables
        Current = idxPropulsion(0)

        ' Flap tables are read only with "aeropt AdvancedTEF", the option the writer writes them for.
        If AerOptAdvancedTEF Then
            ' The flap tables are searched from idxPropulsion(0), which this method reads but does
            ' not set. Without AdvancedTEF nothing here runs, so the flap labels and grids keep
            ' whatever they held before.
            If ReadAdvFlap(Current) Then
                'Read Mach breakpoints
                lblFlapNrMach.Text = "Mach breakpts: " & CStr(FlapNrMach)
                lblFlapNrAlpha.Text = "Alpha breakpts: " & CStr(FlapNrAlpha)

                dgvFlapMachBreakpoints.Rows.Clear()
                For k = 0 To FlapMach.Length - 1
                    ' As with the wing grids, row numbers start at 1.
                    dgvFlapMachBreakpoints.Rows.Add(k + 1, FlapMach(k))
                Next k

                'Read Alpha breakpoints
                dgvFlapAlphaBreakpoints.Rows.Clear()
                For m = 0 To FlapAlpha.Length - 1
                    dgvFlapAlphaBreakpoints.Rows.Add(m + 1, FlapAlpha(m))
                Next m

                'Read CL table
                FillFlapCl()

                'Read CD table
                FillFlapCd()

                'Plot the Flap Cl & Cd graphs 
                DrawFlapCl(False)
                DrawFlapCd(False)
            Else
                ' On failure the flap counts and grids are emptied, but the flap graphs are not
                ' redrawn.
                lblFlapNrMach.Text = "Mach breakpts: "
                lblFlapNrAlpha.Text = "Alpha breakpts: "
                dgvFlapMachBreakpoints.Rows.Clear()
                dgvFlapAlphaBreakpoints.Rows.Clear()
            End If
        End If


    End Sub
#End Region

End Class
