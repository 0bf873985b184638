Imports System.Math
Imports F4Utils
Imports F4Utils.Terrain

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "  Read data  "

#Region "  Avionics  "

    ''' <summary>
    ''' Fills the avionics panel from arrLines. On each line the first word is the key, matched
    ''' without regard to case, and the second word is the value. Text after a '#' becomes the
    ''' comment shown beside the control. Keys not listed below are passed over and left unmarked.
    ''' Nothing is reset here, so a control whose key never appears keeps what it showed before. If
    ''' a key appears on several lines, the last of them wins.
    ''' </summary>
    Private Sub ReadAvionics()
        ' IsComment is worked out again on every pass from the raw line's first character, so its
        ' value never depends on an earlier line.
        Dim IsComment As Boolean
        ' sComment holds the text after a '#' found at one of the word checks below. It reaches a
        ' control only inside a matched key's branch, and only after it has been trimmed.
        Dim sComment As String
        sComment = ""
        ' arrLines must not be Nothing, since its Length sets the loop bound. An empty array gives
        ' a bound of -1, so the loop runs no passes and leaves every control and every arrCheck
        ' entry as they were.
        IsComment = False

        ' Index i is shared by arrLines and arrCheck, so the two arrays must stay aligned line for
        ' line.
        For i As Integer = 0 To arrLines.Length - 1
            ' Reset on every line so that a comment from an earlier line never lands on a line
            ' without one.
            sComment = ""
            ' Strings are immutable, so cutting words from sLine below replaces only this local
            ' variable and leaves arrLines(i) unchanged.
            Dim sLine As String = arrLines(i)
            ' Mid with start 1 and length 1 returns an empty string for an empty line, so a blank
            ' line compares unequal to "#" and sets IsComment to False without an error.
            Dim TestChar As String = Mid(sLine, 1, 1)
            ' Only a '#' in the very first column counts here. A line with a space before its '#'
            ' sets IsComment to False.
            If TestChar = "#" Then
                IsComment = True
            Else
                IsComment = False
            End If

            'read line by line with each word of the line, starting with the first word
            Dim Word0 As String = FirstWord(sLine)
            ' sLine is consumed word by word, and after each cut its first character is
            ' tested for the start of a comment.
            sLine = CutFirstWord(sLine)
            ' No '#' test runs between cutting the key and taking this word. Whatever stands right
            ' after the key is therefore read as the value, even when it starts with '#', and it
            ' does not become the comment.
            Dim Word1 As String = FirstWord(sLine)
            ' The value is cut before the first comment test, so a comment can begin no earlier
            ' than the word that follows the value.
            sLine = CutFirstWord(sLine)
            ' This is the first point at which a comment can be seen. For a remaining text of
            ' "#wide view", the Mid call below gives "wide view".
            TestChar = Mid(sLine, 1, 1)
            ' Each of these checks runs after one more word has been cut, so a comment is found
            ' only if it starts within the first eight words after the key. When several checks
            ' match, the last one wins, so a word inside a comment that begins with '#' replaces
            ' the text taken at an earlier check.
            If TestChar = "#" Then
                ' Mid with a length past the end returns the rest of the string, so this takes
                ' everything after the '#'.
                sComment = Mid(sLine, 2, sLine.Length)
            End If
            ' Word2 is taken after the check above. When a comment starts here, its opening word
            ' is also read into Word2 before the next cut moves past it.
            Dim Word2 As String = FirstWord(sLine)
            sLine = CutFirstWord(sLine)
            TestChar = Mid(sLine, 1, 1)
            If TestChar = "#" Then
                ' Start position 2 drops only the '#' itself. A space straight after it stays in
                ' sComment until the Trim before the Select Case removes it.
                sComment = Mid(sLine, 2, sLine.Length)
            End If
            ' Each step pairs one FirstWord with one CutFirstWord, so the test that follows always
            ' looks at the text after the word just taken.
            Dim Word3 As String = FirstWord(sLine)
            sLine = CutFirstWord(sLine)
            TestChar = Mid(sLine, 1, 1)
            If TestChar = "#" Then
                sComment = Mid(sLine, 2, sLine.Length)
            End If
            ' If the line has run out of words, the remaining steps test an emptied sLine, and Mid
            ' then returns an empty string that never equals "#".
            Dim Word4 As String = FirstWord(sLine)
            sLine = CutFirstWord(sLine)
            TestChar = Mid(sLine, 1, 1)
            If TestChar = "#" Then
                sComment = Mid(sLine, 2, sLine.Length)
            End If
            Dim Word5 As String = FirstWord(sLine)
            sLine = CutFirstWord(sLine)
            TestChar = Mid(sLine, 1, 1)
            If TestChar = "#" Then
                sComment = Mid(sLine, 2, sLine.Length)
            End If
            Dim Word6 As String = FirstWord(sLine)
            sLine = CutFirstWord(sLine)
            TestChar = Mid(sLine, 1, 1)
            If TestChar = "#" Then
                sComment = Mid(sLine, 2, sLine.Length)
            End If
            Dim Word7 As String = FirstWord(sLine)
            sLine = CutFirstWord(sLine)
            TestChar = Mid(sLine, 1, 1)
            If TestChar = "#" Then
                sComment = Mid(sLine, 2, sLine.Length)
            End If
            ' After this cut no further test runs. A comment whose '#' first appears later on the
            ' line therefore leaves sComment as the earlier checks set it, or empty.
            Dim Word8 As String = FirstWord(sLine)
            sLine = CutFirstWord(sLine)
            TestChar = Mid(sLine, 1, 1)
            If TestChar = "#" Then
                sComment = Mid(sLine, 2, sLine.Length)
            End If

            ' Assigning the Integer 0 to a String variable stores the text "0". After these two
            ' tests, Word2 and Word3 hold "0" rather than an empty string on lines that carry only
            ' a key and a value.
            If Word2 = "" Then
                Word2 = 0
            End If

            If Word3 = "" Then
                Word3 = 0
            End If

            ' Lower-cased so that the keys below, all lower-case literals, match whatever case the
            ' file uses. A first word that begins with '#' matches no case, so such lines are
            ' passed over.
            Word0 = LCase(Word0)
            ' Trimmed so that the comment box shows no leading or trailing spaces.
            sComment = Trim(sComment)
            ' When adding a key, set arrCheck(i) in its branch as the others do. Lines that reach
            ' no branch stay unmarked.
            Select Case Word0
                ' Each checkbox branch works the same way. For "avionicscanusespice 1 #allowed",
                ' Word1 is "1", so the box is checked, the text box shows "allowed", and
                ' arrCheck(i) becomes 1.
                Case "avionicscanusespice"
                    ' A non-numeric value leaves both the control and its comment text box
                    ' untouched.
                    If IsNumeric(Word1) Then
                        ' Only a value equal to 1 checks the box. A value of 0, 2 or 0.5 clears
                        ' it, while "1.0" checks it.
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsCanUseSpice.Checked = True
                        Else
                            cntAvionics.chbAvionicsCanUseSpice.Checked = False
                        End If
                        ' The comment box is written even when sComment is empty. A matching line
                        ' without a comment therefore clears any comment the box showed before.
                        cntAvionics.txtAvionicsCanUseSpice.Text = sComment
                    End If
                    ' This sits outside the IsNumeric test, so a known key with a non-numeric
                    ' value still counts as recognised even though its checkbox and comment box
                    ' stay as they were.
                    arrCheck(i) = 1
                ' Keys must match exactly after lower-casing. A key with extra characters, such as
                ' a trailing colon, reaches no branch and leaves arrCheck(i) unmarked.
                Case "avionicsjdamavionicstype"
                    If IsNumeric(Word1) Then
                        ' IsNumeric and CDbl both parse with the current culture's number
                        ' settings. A value such as "01" gives 1 and checks the box, while "-1"
                        ' clears it.
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsJDAMAvionicsType.Checked = True
                        Else
                            cntAvionics.chbAvionicsJDAMAvionicsType.Checked = False
                        End If
                        cntAvionics.txtAvionicsJDAMAvionicsType.Text = sComment
                    End If
                    arrCheck(i) = 1
                ' Select Case runs only the first matching Case, and every label here is distinct,
                ' so the order of the branches does not change which control a key sets.
                Case "avionicsdifficpstyle"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsDiffICPStyle.Checked = True
                        Else
                            cntAvionics.chbAvionicsDiffICPStyle.Checked = False
                        End If
                        cntAvionics.txtAvionicsDiffICPStyle.Text = sComment
                    End If
                    arrCheck(i) = 1
                ' The three HUD drop-downs share one rule: the value must be at least 0 and below
                ' 3. For example, -0.5 fails the lower bound and selects the fallback, even though
                ' CInt alone would turn it into 0.
                Case "avionicshudladdertapetype"
                    If IsNumeric(Word1) Then
                        ' The range test runs on the Double but CInt rounds half to even, so 0.5
                        ' selects index 0 and 1.5 selects index 2.
                        If (CDbl(Word1) >= 0) And (CDbl(Word1) < 3) Then
                            ' And on two Boolean operands evaluates both comparisons and is True
                            ' only when both bounds hold. A value of 2.5 passes them, and CInt
                            ' rounds half to even, so index 2 is selected.
                            cntAvionics.cboAvionicsHudLadderTapeType.SelectedIndex = CInt(Word1)
                        Else
                            ' Out-of-range values, negatives included, fall back to index 1 for
                            ' this drop-down and the next two. The MFD boot, RWR type and engine
                            ' type drop-downs fall back to index 0 instead.
                            cntAvionics.cboAvionicsHudLadderTapeType.SelectedIndex = 1
                        End If
                        ' The comment box is filled for in-range and fallback values alike,
                        ' because this line sits after the If that picks the index.
                        cntAvionics.txtAvionicsHudLadderTapeType.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicshudvahtapetype"
                    If IsNumeric(Word1) Then
                        If (CDbl(Word1) >= 0) And (CDbl(Word1) < 3) Then
                            cntAvionics.cboAvionicsHudVAHTapeType.SelectedIndex = CInt(Word1)
                        Else
                            cntAvionics.cboAvionicsHudVAHTapeType.SelectedIndex = 1
                        End If
                        cntAvionics.txtAvionicsHudVAHTapeType.Text = sComment
                    End If
                    arrCheck(i) = 1
                ' Same bounds and same fallback as the two tape-type drop-downs above. A value of
                ' 5 fails the upper bound and selects index 1.
                Case "avionicshuddgftdefaultmode"
                    If IsNumeric(Word1) Then
                        If (CDbl(Word1) >= 0) And (CDbl(Word1) < 3) Then
                            cntAvionics.cboAvionicsHudDGFTDefaultMode.SelectedIndex = CInt(Word1)
                        Else
                            cntAvionics.cboAvionicsHudDGFTDefaultMode.SelectedIndex = 1
                        End If
                        cntAvionics.txtAvionicsHudDGFTDefaultMode.Text = sComment
                    End If
                    arrCheck(i) = 1
                ' Checkbox keys look only at whether Word1 equals 1. A third word on the line, as
                ' in "1 0", has no effect on the box.
                Case "avionicsdgftmastermodelabelonhud"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsDGFTMasterModeLabelOnHud.Checked = True
                        Else
                            cntAvionics.chbAvionicsDGFTMasterModeLabelOnHud.Checked = False
                        End If
                        cntAvionics.txtAvionicsDGFTMasterModeLabelOnHud.Text = sComment
                    End If
                    arrCheck(i) = 1
                ' A numeric value other than 1, such as 0 or 10, clears this box. Only text that
                ' IsNumeric rejects leaves both the box and its comment as they were.
                Case "avionicsdgftattitudeawareness"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsDGFTAttitudeAwareness.Checked = True
                        Else
                            cntAvionics.chbAvionicsDGFTAttitudeAwareness.Checked = False
                        End If
                        cntAvionics.txtAvionicsDGFTAttitudeAwareness.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicsmlum2taonhud"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsMLUM2TAOnHUD.Checked = True
                        Else
                            cntAvionics.chbAvionicsMLUM2TAOnHUD.Checked = False
                        End If
                        cntAvionics.txtAvionicsMLUM2TAOnHUD.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicshudaatargetaspectangle"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsHudAATargetAspectAngle.Checked = True
                        Else
                            cntAvionics.chbAvionicsHudAATargetAspectAngle.Checked = False
                        End If
                        cntAvionics.txtAvionicsHudAATargetAspectAngle.Text = sComment
                    End If
                    arrCheck(i) = 1
                ' The checkbox is set on both paths of the inner If. Any numeric value therefore
                ' leaves the box in a known state, whatever it showed before this line was read.
                Case "avionicshudoldermastermodewindow"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsHudOlderMasterModeWindow.Checked = True
                        Else
                            cntAvionics.chbAvionicsHudOlderMasterModeWindow.Checked = False
                        End If
                        cntAvionics.txtAvionicsHudOlderMasterModeWindow.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicsnewamraamdlz"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsNewAMRAAMdlz.Checked = True
                        Else
                            cntAvionics.chbAvionicsNewAMRAAMdlz.Checked = False
                        End If
                        cntAvionics.txtAvionicsNewAMRAAMdlz.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicsbullseyeonhud"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsBullseyeOnHud.Checked = True
                        Else
                            cntAvionics.chbAvionicsBullseyeOnHud.Checked = False
                        End If
                        cntAvionics.txtAvionicsBullseyeOnHud.Text = sComment
                    End If
                    arrCheck(i) = 1
                ' Because nothing is cleared before reading, a file that omits this key keeps the
                ' checkbox and its comment from whatever was shown earlier.
                Case "avionicsdedhudrepeaterblanksondgft"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsDEDHudRepeaterBlanksOnDGFT.Checked = True
                        Else
                            cntAvionics.chbAvionicsDEDHudRepeaterBlanksOnDGFT.Checked = False
                        End If
                        cntAvionics.txtAvionicsDEDHudRepeaterBlanksOnDGFT.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicshudnavdeclutterenabled"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsHudNavDeclutterEnabled.Checked = True
                        Else
                            cntAvionics.chbAvionicsHudNavDeclutterEnabled.Checked = False
                        End If
                        cntAvionics.txtAvionicsHudNavDeclutterEnabled.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicshudnavspdalttapeslag"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsHudNavSpdAltTapesLag.Checked = True
                        Else
                            cntAvionics.chbAvionicsHudNavSpdAltTapesLag.Checked = False
                        End If
                        cntAvionics.txtAvionicsHudNavSpdAltTapesLag.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicszenithnadironhud"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsZenithNadirOnHud.Checked = True
                        Else
                            cntAvionics.chbAvionicsZenithNadirOnHud.Checked = False
                        End If
                        cntAvionics.txtAvionicsZenithNadirOnHud.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicsghosthorizonawareness"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsGhostHorizonAwareness.Checked = True
                        Else
                            cntAvionics.chbAvionicsGhostHorizonAwareness.Checked = False
                        End If
                        cntAvionics.txtAvionicsGhostHorizonAwareness.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicsepafradarcues"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsEPAFRadarCues.Checked = True
                        Else
                            cntAvionics.chbAvionicsEPAFRadarCues.Checked = False
                        End If
                        cntAvionics.txtAvionicsEPAFRadarCues.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicsradarjamchevrons"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsRadarJamChevrons.Checked = True
                        Else
                            cntAvionics.chbAvionicsRadarJamChevrons.Checked = False
                        End If
                        cntAvionics.txtAvionicsRadarJamChevrons.Text = sComment
                    End If
                    arrCheck(i) = 1
                ' As in every checkbox branch, the value is converted twice, once by IsNumeric and
                ' once by CDbl. Both calls see the same Word1, so they agree on whether it parses.
                Case "avionicscolormfd"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsColorMfd.Checked = True
                        Else
                            cntAvionics.chbAvionicsColorMfd.Checked = False
                        End If
                        cntAvionics.txtAvionicsColorMfd.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicsgrayscalegm"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsGrayScaleGM.Checked = True
                        Else
                            cntAvionics.chbAvionicsGrayScaleGM.Checked = False
                        End If
                        ' Visual Basic identifiers ignore case, so this lower-case spelling names
                        ' the same text box member however its declaration is capitalised.
                        cntAvionics.txtavionicsGrayScaleGM.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicsactivatemfdboot"
                    If IsNumeric(Word1) Then
                        If (CDbl(Word1) >= 0) And (CDbl(Word1) < 3) Then
                            ' The values 0, 1 and 2 select the index of the same number. A value
                            ' of 3 fails the upper bound and selects index 0.
                            cntAvionics.cboAvionicsActivateMFDBoot.SelectedIndex = CInt(Word1)
                        Else
                            ' Falls back to 0, unlike the HUD drop-downs above, which fall back to
                            ' 1.
                            cntAvionics.cboAvionicsActivateMFDBoot.SelectedIndex = 0
                        End If
                        ' The comment lands in the box whether the index came from the value or
                        ' from the fallback.
                        cntAvionics.txtAvionicsActivateMFDBoot.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicsalternativecolormfdboot"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsAlternativeColorMFDBoot.Checked = True
                        Else
                            cntAvionics.chbAvionicsAlternativeColorMFDBoot.Checked = False
                        End If
                        cntAvionics.txtAvionicsAlternativeColorMFDBoot.Text = sComment
                    End If
                    arrCheck(i) = 1
                ' For "avionicsmmcupgrade 0 #off", the box is cleared and its text box shows
                ' "off", so a comment is kept even when the value turns the option off.
                Case "avionicsmmcupgrade"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsMMCUpgrade.Checked = True
                        Else
                            cntAvionics.chbAvionicsMMCUpgrade.Checked = False
                        End If
                        cntAvionics.txtAvionicsMMCUpgrade.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicsegiupgrade"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsEGIUpgrade.Checked = True
                        Else
                            cntAvionics.chbAvionicsEGIUpgrade.Checked = False
                        End If
                        cntAvionics.txtAvionicsEGIUpgrade.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicsdigitalflcs"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsDigitalFLCS.Checked = True
                        Else
                            cntAvionics.chbAvionicsDigitalFLCS.Checked = False
                        End If
                        cntAvionics.txtAvionicsDigitalFLCS.Text = sComment
                    End If
                    arrCheck(i) = 1
                ' This drop-down has a wider range than the others. Its bound of 8 lets integer
                ' values up to 7 through.
                Case "avionicsrwrtype"
                    If IsNumeric(Word1) Then
                        ' Accepts indexes 0 through 7, and anything else selects index 0.
                        If (CDbl(Word1) >= 0) And (CDbl(Word1) < 8) Then
                            ' An integer value such as 5 selects index 5. A value of 7.4 passes
                            ' the bounds, and CInt rounds it down to 7.
                            cntAvionics.cboAvionicsRWRType.SelectedIndex = CInt(Word1)
                        Else
                            cntAvionics.cboAvionicsRWRType.SelectedIndex = 0
                        End If
                        ' The comment is written after the index is chosen, so a fallback to index
                        ' 0 still carries the line's comment.
                        cntAvionics.txtAvionicsRWRType.Text = sComment
                    End If
                    arrCheck(i) = 1
                ' The four gun-mode keys each set their own checkbox independently. Nothing here
                ' makes one of them clear another, so several may end up checked together.
                Case "avionicsguneegsmode"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsGunEEGSMode.Checked = True
                        Else
                            cntAvionics.chbAvionicsGunEEGSMode.Checked = False
                        End If
                        cntAvionics.txtAvionicsGunEEGSMode.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicsgunsslcmode"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsGunSSLCMode.Checked = True
                        Else
                            cntAvionics.chbAvionicsGunSSLCMode.Checked = False
                        End If
                        cntAvionics.txtAvionicsGunSSLCMode.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicsgunlcosmode"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsGunLCOSMode.Checked = True
                        Else
                            cntAvionics.chbAvionicsGunLCOSMode.Checked = False
                        End If
                        cntAvionics.txtAvionicsGunLCOSMode.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicsgunsnapmode"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsGunSNAPMode.Checked = True
                        Else
                            cntAvionics.chbAvionicsGunSNAPMode.Checked = False
                        End If
                        cntAvionics.txtAvionicsGunSNAPMode.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicsenginetype"
                    If IsNumeric(Word1) Then
                        If (CDbl(Word1) >= 0) And (CDbl(Word1) < 3) Then
                            ' For "avionicsenginetype 2", the value passes both bounds and index 2
                            ' is selected. A value of 3 fails the upper bound and falls back to
                            ' index 0.
                            cntAvionics.cboAvionicsEngineType.SelectedIndex = CInt(Word1)
                        Else
                            cntAvionics.cboAvionicsEngineType.SelectedIndex = 0
                        End If
                        cntAvionics.txtAvionicsEngineType.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicsmfdcatasymbolaim120"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsMfdCataSymbolAim120.Checked = True
                        Else
                            cntAvionics.chbAvionicsMfdCataSymbolAim120.Checked = False
                        End If
                        cntAvionics.txtAvionicsMfdCataSymbolAim120.Text = sComment
                    End If
                    arrCheck(i) = 1
                ' A value of 1.0 or 1 checks this box, while 1.01 clears it, because the test is
                ' exact equality on the Double.
                Case "avionicshudoldbaitype"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsHudOldBAIType.Checked = True
                        Else
                            cntAvionics.chbAvionicsHudOldBAIType.Checked = False
                        End If
                        cntAvionics.txtAvionicsHudOldBAIType.Text = sComment
                    End If
                    arrCheck(i) = 1
                Case "avionicscursorenableastoggle"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsCursorEnableAsToggle.Checked = True
                        Else
                            cntAvionics.chbAvionicsCursorEnableAsToggle.Checked = False
                        End If
                        cntAvionics.txtAvionicsCursorEnableAsToggle.Text = sComment
                    End If
                    arrCheck(i) = 1
                ' Matching uses the key exactly as lower-cased, spelling included. The file must
                ' spell this key the same way for the box and its comment to be set.
                Case "avionicsmaverickhandoffcapeable"
                    If IsNumeric(Word1) Then
                        If CDbl(Word1) = 1 Then
                            cntAvionics.chbAvionicsMaverickHandoffCapeable.Checked = True
                        Else
                            cntAvionics.chbAvionicsMaverickHandoffCapeable.Checked = False
                        End If
                        cntAvionics.txtAvionicsMaverickHandoffCapeable.Text = sComment
                    End If
                    ' arrCheck(i) is set to 1 for this recognised key whether or not Word1 was
                    ' numeric, matching every other branch.
                    arrCheck(i) = 1

            End Select
        Next
    End Sub

#End Region

#End Region

End Class
