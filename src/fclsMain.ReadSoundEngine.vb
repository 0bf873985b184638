Imports Un4seen.Bass
Imports Un4seen.BassWasapi
Imports Un4seen.Bass.AddOn.Enc

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "subReadSoundEngine"

    ''' <summary>
    ''' Walks every line of arrLines and fills the exterior and interior engine sound controls from
    ''' the keywords it recognizes. It marks each matched line in arrCheck. arrLines and arrCheck
    ''' must be set, blnSoundTable must hold its final value, and every chart grid must have 20
    ''' columns and a first row before the call. An empty arrLines leaves all controls unchanged.
    ''' </summary>
    Private Sub ReadSoundEngine()

        ' strKey holds the line's first word until it is lower-cased for the Select Case.
        ' strFirstChar is a one-character probe, used first on the raw line and then on each
        ' remainder. strTemp collects the comment text of the current line only.
        Dim strKey, strFirstChar, strTemp As String
        ' Recomputed from the raw line's first character on every pass, so its value never carries
        ' from one line into the next.
        Dim foundCmt As Boolean
        ' Working copy that shrinks as tokens are cut off. Reassigning it changes only this local
        ' variable, so the element in arrLines keeps its full text.
        Dim varLine As String
        ' Indexes arrLines and arrCheck alike, so a line's mark always lands at that line's own
        ' position.
        Dim VarNr As Integer

        ' Each Data variable holds a token by its position on the line. The chart cases copy them
        ' to columns by that position, whatever the name says. The remarks at the declarations
        ' list the keywords they were named for.
        Dim DataSndId As String
        ' Receives the first token after the id and fills column 0 on chart lines. It and the next
        ' variable are the only ones turned into "0" when empty.
        Dim DataChrvRpm As String 'sndextchart, sndextpitchchart 
        ' Receives the second token after the id and fills column 1.
        Dim DataChrvOutput As String 'sndextchart, sndextpitchchart 
        ' Read last, as the twentieth token after the id, so it fills column 19 even though it is
        ' declared third.
        Dim DataChrvVolume As String 'sndextchart, sndextpitchchart
        ' Receives the third token after the id and fills column 2.
        Dim DataSndRev As String
        ' Receives the sixth token and fills column 5, although it is declared before the fourth
        ' and fifth.
        Dim DataSndBr As String
        ' Receives the ninth token and fills column 8.
        Dim DataSndLinVol As String
        ' Receives the tenth token and fills column 9.
        Dim DataSndLinPitch As String
        ' Receives the fourth token and fills column 3.
        Dim DataSndDisCh As String
        ' Receives the fifth token and fills column 4.
        Dim DataSndDisRev As String
        ' Receives the seventh token and fills column 6.
        Dim DataSndDisVol As String
        ' Receives the eighth token and fills column 7.
        Dim DataSndDisPitch As String
        ' Receives the eleventh token. Every chart case writes it to column 10, not only the
        ' keyword its remark names.
        Dim DataChrvDisVol As String 'sndlampchart
        ' Receives the twelfth token and fills column 11.
        Dim DataChrvDisPitch As String 'sndlampchart
        ' Receives the thirteenth token and fills column 12.
        Dim DataChrv As String 'sndlampchart
        ' Receives the fourteenth token and fills column 13.
        Dim DataChrvInput As String 'sndlampchart
        ' Receives the fifteenth token. Every chart case writes it to column 14.
        Dim DataSndLampId As String 'sndlamp 
        ' Receives the sixteenth token and fills column 15.
        Dim DataSndLampMin As String 'sndlamp
        ' Receives the seventeenth token and fills column 16.
        Dim DataSndLampMax As String 'sndlamp
        ' Receives the eighteenth token and fills column 17 of every chart grid, exterior and
        ' interior alike.
        Dim DataSndAbExtF As String 'SndAbExtChart SndAbExtPitchChart
        ' Receives the nineteenth token and fills column 18.
        Dim DataSndAbExtAr As String 'SndAbExtChart SndAbExtPitchChart
        ' These starting values are seen only when arrLines is empty. On each pass, strFirstChar,
        ' strTemp and foundCmt are overwritten before they are read.
        strFirstChar = ""
        strTemp = ""
        foundCmt = False
        'für die Suche der Steuerbefehle, nur bis Steuerbefehle
        'vor der MDLRDR-Suchfunktion
        For VarNr = 0 To arrLines.Length - 1
            ' strTemp is cleared for every line. Without this, a comment from an earlier line
            ' would land in the text box of a later line that has none.
            strTemp = ""
            ' The line is fetched once. All later steps of this pass work on varLine.
            varLine = arrLines(VarNr)
            ' Mid with start 1 and length 1 returns "" for an empty line, so a blank line gives
            ' foundCmt False.
            strFirstChar = Mid(varLine, 1, 1)
            ' Only a "#" in the very first position counts. " #note", with a leading blank, sets
            ' foundCmt to False.
            If strFirstChar = "#" Then
                'Stringteil ist Kommentar
                foundCmt = True
            Else
                'Stringteil ist Steuerbefehl
                foundCmt = False
            End If
            ' Every line is split into the keyword, the id and up to twenty values, whether or not
            ' its keyword is handled below. Nothing is written to the controls or to arrCheck
            ' before the Select Case, so an unrelated line only costs parsing time.
            strKey = FirstWord(varLine) 'Cases Data.
            ' The keyword is read before it is cut. Swapping these two steps would take the id as
            ' the keyword and shift every later token one place to the left.
            varLine = CutFirstWord(varLine)
            ' No "#" test runs before the id is taken, so the earliest point at which a comment
            ' can be found is right after the id.
            DataSndId = FirstWord(varLine)
            ' After this cut, varLine starts at the first value, which is what the first "#" test
            ' inspects.
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' Before each token, the remaining text is tested for a leading "#". On a hit,
            ' everything after the "#" becomes the line's comment text. A later hit overwrites
            ' strTemp, so the comment kept is the one found at the last token boundary that starts
            ' with "#". Mid clips its too-long length argument, so a remainder of "#Idle run"
            ' gives "Idle run".
            If strFirstChar = "#" Then
                ' Example with blank-separated tokens: for "sndext 3 #a #b", the remainder after
                ' the id is "#a #b", so strTemp becomes "a #b" here. The next test sees "#b" and
                ' replaces it with "b".
                strTemp = Mid(varLine, 2, varLine.Length)
            End If
            ' Finding a comment does not stop the parsing. The same remainder is still handed to
            ' FirstWord, so on a chart line the comment's words can end up among the values.
            DataChrvRpm = FirstWord(varLine)
            ' Each FirstWord and CutFirstWord pair reads a token and then advances. The "#" test
            ' between pairs therefore looks at the text after the token just taken.
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' Catches a comment right after the first value. "sndext 4 800 #idle" keeps "idle" for
            ' txtSndExt, while "800" is read as a value that the sndext case does not use.
            If strFirstChar = "#" Then
                ' A remainder of just "#" gives Mid("#", 2, 1) = "", so a bare "#" yields an empty
                ' comment, the same result as no comment.
                strTemp = Mid(varLine, 2, varLine.Length)
            End If
            ' The second value. When the line ends after the first value, the default below turns
            ' it into "0".
            DataChrvOutput = FirstWord(varLine)
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' Catches a comment that begins after the second value. On a chart line, the two
            ' values before it go to columns 0 and 1.
            If strFirstChar = "#" Then
                strTemp = Mid(varLine, 2, varLine.Length)
            End If
            DataSndRev = FirstWord(varLine)
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' Catches a comment after the third value. The chart cases never read strTemp, so a
            ' comment on a chart line is found but shown nowhere.
            If strFirstChar = "#" Then
                strTemp = Mid(varLine, 2, varLine.Length)
            End If
            DataSndDisCh = FirstWord(varLine)
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' Catches a comment after the fourth value. The four values before it fill columns 0
            ' to 3 on a chart line.
            If strFirstChar = "#" Then
                strTemp = Mid(varLine, 2, varLine.Length)
            End If
            DataSndDisRev = FirstWord(varLine)
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' A comment after the fifth value is caught here. The five values before it fill
            ' columns 0 to 4.
            If strFirstChar = "#" Then
                strTemp = Mid(varLine, 2, varLine.Length)
            End If
            DataSndBr = FirstWord(varLine)
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' Catches a comment after the sixth value.
            If strFirstChar = "#" Then
                strTemp = Mid(varLine, 2, varLine.Length)
            End If
            DataSndDisVol = FirstWord(varLine)
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' Catches a comment after the seventh value.
            If strFirstChar = "#" Then
                strTemp = Mid(varLine, 2, varLine.Length)
            End If
            DataSndDisPitch = FirstWord(varLine)
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' Once every token is used up, the remainder is empty and tests like this one find no
            ' "#". The comment found earlier stays in strTemp.
            If strFirstChar = "#" Then
                strTemp = Mid(varLine, 2, varLine.Length)
            End If
            DataSndLinVol = FirstWord(varLine)
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' Catches a comment after the ninth value.
            If strFirstChar = "#" Then
                strTemp = Mid(varLine, 2, varLine.Length)
            End If
            DataSndLinPitch = FirstWord(varLine)
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' Catches a comment after the tenth value, halfway through the twenty.
            If strFirstChar = "#" Then
                strTemp = Mid(varLine, 2, varLine.Length)
            End If
            DataChrvDisVol = FirstWord(varLine)
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' Catches a comment after the eleventh value. Columns 0 to 10 then hold the values
            ' before it.
            If strFirstChar = "#" Then
                strTemp = Mid(varLine, 2, varLine.Length)
            End If
            DataChrvDisPitch = FirstWord(varLine)
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' Catches a comment after the twelfth value.
            If strFirstChar = "#" Then
                strTemp = Mid(varLine, 2, varLine.Length)
            End If
            DataChrv = FirstWord(varLine)
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' Catches a comment after the thirteenth value.
            If strFirstChar = "#" Then
                strTemp = Mid(varLine, 2, varLine.Length)
            End If
            DataChrvInput = FirstWord(varLine)
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' Catches a comment after the fourteenth value.
            If strFirstChar = "#" Then
                strTemp = Mid(varLine, 2, varLine.Length)
            End If
            DataSndLampId = FirstWord(varLine)
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' Catches a comment after the fifteenth value.
            If strFirstChar = "#" Then
                strTemp = Mid(varLine, 2, varLine.Length)
            End If
            DataSndLampMin = FirstWord(varLine)
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' Catches a comment after the sixteenth value.
            If strFirstChar = "#" Then
                strTemp = Mid(varLine, 2, varLine.Length)
            End If
            DataSndLampMax = FirstWord(varLine)
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' Catches a comment after the seventeenth value.
            If strFirstChar = "#" Then
                strTemp = Mid(varLine, 2, varLine.Length)
            End If
            DataSndAbExtF = FirstWord(varLine)
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' Catches a comment after the eighteenth value.
            If strFirstChar = "#" Then
                strTemp = Mid(varLine, 2, varLine.Length)
            End If
            DataSndAbExtAr = FirstWord(varLine)
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' Catches a comment after the nineteenth value. Only one more value is read after
            ' this.
            If strFirstChar = "#" Then
                strTemp = Mid(varLine, 2, varLine.Length)
            End If
            ' Any text left after this token is only tested for "#" and is never stored as a
            ' value.
            DataChrvVolume = FirstWord(varLine)
            ' After this cut, varLine holds whatever followed the twentieth value, possibly
            ' nothing.
            varLine = CutFirstWord(varLine)
            'Comment/Commandtest
            strFirstChar = Mid(varLine, 1, 1)
            ' This last check also catches a comment that follows the twentieth value.
            If strFirstChar = "#" Then
                ' Example: twenty values followed by "#end" set strTemp to "end" here.
                strTemp = Mid(varLine, 2, varLine.Length)
            End If


            ' Only the first two tokens get a default. VB's = treats Nothing like "", so an empty
            ' or Nothing value becomes "0" through implicit Integer-to-String conversion. Chart
            ' columns 0 and 1 therefore never receive an empty value, while columns 2 to 19 take
            ' whatever FirstWord returned.
            If DataChrvRpm = "" Then DataChrvRpm = 0
            ' Example: "sndintchart 2 650" leaves the second value empty, so column 0 gets "650"
            ' and column 1 gets "0".
            If DataChrvOutput = "" Then DataChrvOutput = 0
            ' Lower-casing makes keyword matching case-insensitive: "SndExtChart" and
            ' "SNDEXTCHART" both match "sndextchart".
            strKey = LCase(strKey)
            ' Mid leaves any blanks that followed the "#". Trim removes them and trailing blanks:
            ' "#  idle " ends as "idle".
            strTemp = Trim(strTemp)
            ' Select Case compares whole strings, so "sndext2" never falls into "sndext", nor
            ' "sndextchart" into "sndext". A first word not listed here leaves arrCheck for that
            ' line unchanged. The ext keywords fill cntSoundEngExt and the int keywords fill
            ' cntSoundEngInt.
            Select Case strKey
                ' The id must pass IsNumeric. With blnSoundTable on and the id no larger than the
                ' item count, the combo box gets the item GetSoundName returns for CInt(id);
                ' otherwise it shows the raw id. And evaluates both sides, but CDbl is reached
                ' only after IsNumeric passed, so it cannot fail here. CInt rounds half to even:
                ' "2.5" passes the count check as 2.5 but is looked up as 2.
                Case "sndabext"
                    'NUMBER
                    If IsNumeric(DataSndId) Then
                        'Sound EngineType CheckBox
                        If blnSoundTable And cntSoundEngExt.cboSndAbExt.Items.Count >= CDbl(DataSndId) Then
                            'text
                            cntSoundEngExt.cboSndAbExt.SelectedItem = GetSoundName(CInt(DataSndId))
                        Else
                            ' This is the fallback when the sound table is off or the id exceeds
                            ' the item count. With 12 items and id "15", the combo box shows "15"
                            ' as typed text.
                            cntSoundEngExt.cboSndAbExt.Text = DataSndId
                        End If
                        ' strTemp is "" when the line has no comment. This assignment then clears
                        ' any text the box held before.
                        cntSoundEngExt.txtSndAbExt.Text = strTemp
                    End If
                    ' Set for every matched keyword, even when the id is not numeric and nothing
                    ' was shown. Such a line still counts as processed. arrCheck must have at
                    ' least arrLines.Length entries.
                    arrCheck(VarNr) = 1
                ' Chart keyword: the id goes into the count control, and a positive id also copies
                ' the line's twenty values into row 0 of the grid. All chart cases below repeat
                ' this pattern with their own control pair.
                Case "sndabextchart"
                    ' IsNumeric, CDec and CDbl all parse with the current culture, so whether
                    ' "2,5" or "2.5" reads as two and a half follows the system settings. An empty
                    ' or non-numeric id skips this block, yet the line is still marked below.
                    If IsNumeric(DataSndId) Then
                        ' NumericUpDown.Value throws ArgumentOutOfRangeException when the number
                        ' lies outside Minimum..Maximum. Nothing here catches it, so the remaining
                        ' lines of arrLines are not read. A fractional id such as "2.5" is passed
                        ' on as a decimal.
                        cntSoundEngExt.numSndAbExtChart.Value = CDec(DataSndId)
                        'Entspricht nicht der Chartdatei daher sinnlos zuweisen
                        If CDbl(DataSndId) > 0 Then
                            ' Only a positive id fills the grid. An id of 0 or below still sets
                            ' the count control above but leaves the grid untouched. Row 0 takes
                            ' the twenty tokens after the id in line order: the first lands in
                            ' column 0 and the twentieth in column 19. Any token after the
                            ' twentieth is not read. The grid must already have at least 20
                            ' columns and a row 0, or Item throws.
                            cntSoundEngExt.dgvSndAbExtChart.Item(0, 0).Value = DataChrvRpm
                            ' Cells are written one at a time in column order. If a later one
                            ' throws, the earlier cells of row 0 already hold the new values.
                            cntSoundEngExt.dgvSndAbExtChart.Item(1, 0).Value = DataChrvOutput
                            cntSoundEngExt.dgvSndAbExtChart.Item(2, 0).Value = DataSndRev
                            cntSoundEngExt.dgvSndAbExtChart.Item(3, 0).Value = DataSndDisCh
                            cntSoundEngExt.dgvSndAbExtChart.Item(4, 0).Value = DataSndDisRev
                            cntSoundEngExt.dgvSndAbExtChart.Item(5, 0).Value = DataSndBr
                            cntSoundEngExt.dgvSndAbExtChart.Item(6, 0).Value = DataSndDisVol
                            cntSoundEngExt.dgvSndAbExtChart.Item(7, 0).Value = DataSndDisPitch
                            cntSoundEngExt.dgvSndAbExtChart.Item(8, 0).Value = DataSndLinVol
                            cntSoundEngExt.dgvSndAbExtChart.Item(9, 0).Value = DataSndLinPitch
                            cntSoundEngExt.dgvSndAbExtChart.Item(10, 0).Value = DataChrvDisVol
                            cntSoundEngExt.dgvSndAbExtChart.Item(11, 0).Value = DataChrvDisPitch
                            cntSoundEngExt.dgvSndAbExtChart.Item(12, 0).Value = DataChrv
                            cntSoundEngExt.dgvSndAbExtChart.Item(13, 0).Value = DataChrvInput
                            cntSoundEngExt.dgvSndAbExtChart.Item(14, 0).Value = DataSndLampId
                            cntSoundEngExt.dgvSndAbExtChart.Item(15, 0).Value = DataSndLampMin
                            cntSoundEngExt.dgvSndAbExtChart.Item(16, 0).Value = DataSndLampMax
                            cntSoundEngExt.dgvSndAbExtChart.Item(17, 0).Value = DataSndAbExtF
                            cntSoundEngExt.dgvSndAbExtChart.Item(18, 0).Value = DataSndAbExtAr
                            ' The twentieth value is the last cell written for this keyword.
                            cntSoundEngExt.dgvSndAbExtChart.Item(19, 0).Value = DataChrvVolume
                        End If
                    End If
                    ' When the count control or a cell above throws, this mark is never set and
                    ' the loop stops at this line.
                    arrCheck(VarNr) = 1
                ' Same as sndabextchart, but for the exterior pitch count and grid. A change to
                ' one chart case needs the same change in all of them.
                Case "sndabextpitchchart"
                    ' Exterior pitch keyword. Its count control and grid are separate from those
                    ' of sndabextchart, so each keyword fills only its own pair.
                    If IsNumeric(DataSndId) Then
                        ' An id of "0.5", with "." as the decimal separator, is handed over as 0.5
                        ' if the control's range allows it. Since 0.5 > 0, the grid is also
                        ' filled.
                        cntSoundEngExt.numSndAbExtPitchChart.Value = CDec(DataSndId)
                        'Entspricht nicht der Chartdatei daher sinnlos zuweisen
                        If CDbl(DataSndId) > 0 Then
                            ' Only row 0 is written, so any further rows of this grid keep what
                            ' they held before the call.
                            cntSoundEngExt.dgvSndAbExtPitchChart.Item(0, 0).Value = DataChrvRpm
                            cntSoundEngExt.dgvSndAbExtPitchChart.Item(1, 0).Value = DataChrvOutput
                            cntSoundEngExt.dgvSndAbExtPitchChart.Item(2, 0).Value = DataSndRev
                            cntSoundEngExt.dgvSndAbExtPitchChart.Item(3, 0).Value = DataSndDisCh
                            cntSoundEngExt.dgvSndAbExtPitchChart.Item(4, 0).Value = DataSndDisRev
                            cntSoundEngExt.dgvSndAbExtPitchChart.Item(5, 0).Value = DataSndBr
                            cntSoundEngExt.dgvSndAbExtPitchChart.Item(6, 0).Value = DataSndDisVol
                            cntSoundEngExt.dgvSndAbExtPitchChart.Item(7, 0).Value = DataSndDisPitch
                            cntSoundEngExt.dgvSndAbExtPitchChart.Item(8, 0).Value = DataSndLinVol
                            cntSoundEngExt.dgvSndAbExtPitchChart.Item(9, 0).Value = DataSndLinPitch
                            cntSoundEngExt.dgvSndAbExtPitchChart.Item(10, 0).Value = DataChrvDisVol
                            cntSoundEngExt.dgvSndAbExtPitchChart.Item(11, 0).Value = DataChrvDisPitch
                            cntSoundEngExt.dgvSndAbExtPitchChart.Item(12, 0).Value = DataChrv
                            cntSoundEngExt.dgvSndAbExtPitchChart.Item(13, 0).Value = DataChrvInput
                            cntSoundEngExt.dgvSndAbExtPitchChart.Item(14, 0).Value = DataSndLampId
                            cntSoundEngExt.dgvSndAbExtPitchChart.Item(15, 0).Value = DataSndLampMin
                            cntSoundEngExt.dgvSndAbExtPitchChart.Item(16, 0).Value = DataSndLampMax
                            cntSoundEngExt.dgvSndAbExtPitchChart.Item(17, 0).Value = DataSndAbExtF
                            cntSoundEngExt.dgvSndAbExtPitchChart.Item(18, 0).Value = DataSndAbExtAr
                            cntSoundEngExt.dgvSndAbExtPitchChart.Item(19, 0).Value = DataChrvVolume
                        End If
                    End If
                    ' A second sndabextpitchchart line in arrLines overwrites the count and row 0
                    ' again, so the last such line decides the result.
                    arrCheck(VarNr) = 1
                ' Same handling as sndabext, for cboSndExt and txtSndExt.
                Case "sndext"
                    ' With blnSoundTable off, the item count has no say in the outcome: id "2"
                    ' becomes the typed text "2" even when the box holds matching items.
                    If IsNumeric(DataSndId) Then
                        'Sound EngineType CheckBox
                        If blnSoundTable And cntSoundEngExt.cboSndExt.Items.Count >= CDbl(DataSndId) Then
                            'text
                            cntSoundEngExt.cboSndExt.SelectedItem = GetSoundName(CInt(DataSndId))
                        Else
                            ' An id above the item count, or a load without the sound table, keeps
                            ' the raw number as text.
                            cntSoundEngExt.cboSndExt.Text = DataSndId
                        End If
                        ' The comment is written in both branches, so a line whose id was shown as
                        ' raw text still updates txtSndExt.
                        cntSoundEngExt.txtSndExt.Text = strTemp
                    End If
                    ' A non-numeric id such as "abc" leaves cboSndExt and txtSndExt as they were,
                    ' yet the line counts as handled.
                    arrCheck(VarNr) = 1
                ' Same as sndabextchart, for numSndExtChart and dgvSndExtChart.
                Case "sndextchart"
                    ' Example: "sndextchart 0 10 20" sets numSndExtChart to 0. As 0 is not above
                    ' 0, dgvSndExtChart stays as it was, and the values 10 and 20 are parsed but
                    ' dropped.
                    If IsNumeric(DataSndId) Then
                        ' A negative id such as "-1" reaches the count control as it stands.
                        ' Whether it is accepted depends only on that control's Minimum.
                        cntSoundEngExt.numSndExtChart.Value = CDec(DataSndId)
                        'Entspricht nicht der Chartdatei daher sinnlos zuweisen
                        If CDbl(DataSndId) > 0 Then
                            ' Example: "sndextchart 1 600 0.8 0.9" puts "600", "0.8" and "0.9"
                            ' into columns 0, 1 and 2 of row 0 as strings, not as numbers.
                            cntSoundEngExt.dgvSndExtChart.Item(0, 0).Value = DataChrvRpm
                            cntSoundEngExt.dgvSndExtChart.Item(1, 0).Value = DataChrvOutput
                            cntSoundEngExt.dgvSndExtChart.Item(2, 0).Value = DataSndRev
                            cntSoundEngExt.dgvSndExtChart.Item(3, 0).Value = DataSndDisCh
                            cntSoundEngExt.dgvSndExtChart.Item(4, 0).Value = DataSndDisRev
                            cntSoundEngExt.dgvSndExtChart.Item(5, 0).Value = DataSndBr
                            cntSoundEngExt.dgvSndExtChart.Item(6, 0).Value = DataSndDisVol
                            cntSoundEngExt.dgvSndExtChart.Item(7, 0).Value = DataSndDisPitch
                            cntSoundEngExt.dgvSndExtChart.Item(8, 0).Value = DataSndLinVol
                            cntSoundEngExt.dgvSndExtChart.Item(9, 0).Value = DataSndLinPitch
                            cntSoundEngExt.dgvSndExtChart.Item(10, 0).Value = DataChrvDisVol
                            cntSoundEngExt.dgvSndExtChart.Item(11, 0).Value = DataChrvDisPitch
                            cntSoundEngExt.dgvSndExtChart.Item(12, 0).Value = DataChrv
                            cntSoundEngExt.dgvSndExtChart.Item(13, 0).Value = DataChrvInput
                            cntSoundEngExt.dgvSndExtChart.Item(14, 0).Value = DataSndLampId
                            cntSoundEngExt.dgvSndExtChart.Item(15, 0).Value = DataSndLampMin
                            cntSoundEngExt.dgvSndExtChart.Item(16, 0).Value = DataSndLampMax
                            cntSoundEngExt.dgvSndExtChart.Item(17, 0).Value = DataSndAbExtF
                            cntSoundEngExt.dgvSndExtChart.Item(18, 0).Value = DataSndAbExtAr
                            cntSoundEngExt.dgvSndExtChart.Item(19, 0).Value = DataChrvVolume
                        End If
                    End If
                    ' Marks the line whichever branch above ran, including an id of 0 or below
                    ' that left the grid alone.
                    arrCheck(VarNr) = 1
                ' Same as sndabextchart, for the exterior pitch chart of the first sound.
                Case "sndextpitchchart"
                    If IsNumeric(DataSndId) Then
                        ' A sndextpitchchart line never touches numSndExtChart or dgvSndExtChart,
                        ' and a sndextchart line never touches this pair.
                        cntSoundEngExt.numSndExtPitchChart.Value = CDec(DataSndId)
                        'Entspricht nicht der Chartdatei daher sinnlos zuweisen
                        If CDbl(DataSndId) > 0 Then
                            ' For "sndextpitchchart 2 0 1000", column 0 gets the token "0" taken
                            ' from the line rather than the default, and column 1 gets "1000".
                            cntSoundEngExt.dgvSndExtPitchChart.Item(0, 0).Value = DataChrvRpm
                            cntSoundEngExt.dgvSndExtPitchChart.Item(1, 0).Value = DataChrvOutput
                            cntSoundEngExt.dgvSndExtPitchChart.Item(2, 0).Value = DataSndRev
                            cntSoundEngExt.dgvSndExtPitchChart.Item(3, 0).Value = DataSndDisCh
                            cntSoundEngExt.dgvSndExtPitchChart.Item(4, 0).Value = DataSndDisRev
                            cntSoundEngExt.dgvSndExtPitchChart.Item(5, 0).Value = DataSndBr
                            cntSoundEngExt.dgvSndExtPitchChart.Item(6, 0).Value = DataSndDisVol
                            cntSoundEngExt.dgvSndExtPitchChart.Item(7, 0).Value = DataSndDisPitch
                            cntSoundEngExt.dgvSndExtPitchChart.Item(8, 0).Value = DataSndLinVol
                            cntSoundEngExt.dgvSndExtPitchChart.Item(9, 0).Value = DataSndLinPitch
                            cntSoundEngExt.dgvSndExtPitchChart.Item(10, 0).Value = DataChrvDisVol
                            cntSoundEngExt.dgvSndExtPitchChart.Item(11, 0).Value = DataChrvDisPitch
                            cntSoundEngExt.dgvSndExtPitchChart.Item(12, 0).Value = DataChrv
                            cntSoundEngExt.dgvSndExtPitchChart.Item(13, 0).Value = DataChrvInput
                            cntSoundEngExt.dgvSndExtPitchChart.Item(14, 0).Value = DataSndLampId
                            cntSoundEngExt.dgvSndExtPitchChart.Item(15, 0).Value = DataSndLampMin
                            cntSoundEngExt.dgvSndExtPitchChart.Item(16, 0).Value = DataSndLampMax
                            cntSoundEngExt.dgvSndExtPitchChart.Item(17, 0).Value = DataSndAbExtF
                            cntSoundEngExt.dgvSndExtPitchChart.Item(18, 0).Value = DataSndAbExtAr
                            cntSoundEngExt.dgvSndExtPitchChart.Item(19, 0).Value = DataChrvVolume
                        End If
                    End If
                    arrCheck(VarNr) = 1
                ' Same handling as sndabext, for the second exterior sound.
                Case "sndext2"
                    ' Example with blnSoundTable on and 8 items: id "8" passes (8 >= 8), and the
                    ' name from GetSoundName(8) is selected. Id "9" fails, and "9" becomes the box
                    ' text.
                    If IsNumeric(DataSndId) Then
                        'Sound EngineType CheckBox
                        If blnSoundTable And cntSoundEngExt.cboSndExt2.Items.Count >= CDbl(DataSndId) Then
                            'text
                            cntSoundEngExt.cboSndExt2.SelectedItem = GetSoundName(CInt(DataSndId))
                        Else
                            ' The raw id keeps its written form, so "03" is shown as "03", not as
                            ' "3".
                            cntSoundEngExt.cboSndExt2.Text = DataSndId
                        End If
                        ' txtSndExt2 gets the comment whether the id was matched to a name or
                        ' shown raw.
                        cntSoundEngExt.txtSndExt2.Text = strTemp
                    End If
                    arrCheck(VarNr) = 1
                ' Same as sndabextchart, for the second exterior sound's chart.
                Case "sndext2chart"
                    ' Example, with "." as the decimal separator: "sndext2chart 2.5 ..." gives
                    ' numSndExt2Chart the value 2.5 and fills the grid, because 2.5 > 0.
                    If IsNumeric(DataSndId) Then
                        cntSoundEngExt.numSndExt2Chart.Value = CDec(DataSndId)
                        'Entspricht nicht der Chartdatei daher sinnlos zuweisen
                        If CDbl(DataSndId) > 0 Then
                            ' The row index is fixed at 0. Id 5 and id 1 lead to the same grid
                            ' writes, and only the count control differs.
                            cntSoundEngExt.dgvSndExt2Chart.Item(0, 0).Value = DataChrvRpm
                            cntSoundEngExt.dgvSndExt2Chart.Item(1, 0).Value = DataChrvOutput
                            cntSoundEngExt.dgvSndExt2Chart.Item(2, 0).Value = DataSndRev
                            cntSoundEngExt.dgvSndExt2Chart.Item(3, 0).Value = DataSndDisCh
                            cntSoundEngExt.dgvSndExt2Chart.Item(4, 0).Value = DataSndDisRev
                            cntSoundEngExt.dgvSndExt2Chart.Item(5, 0).Value = DataSndBr
                            cntSoundEngExt.dgvSndExt2Chart.Item(6, 0).Value = DataSndDisVol
                            cntSoundEngExt.dgvSndExt2Chart.Item(7, 0).Value = DataSndDisPitch
                            cntSoundEngExt.dgvSndExt2Chart.Item(8, 0).Value = DataSndLinVol
                            cntSoundEngExt.dgvSndExt2Chart.Item(9, 0).Value = DataSndLinPitch
                            cntSoundEngExt.dgvSndExt2Chart.Item(10, 0).Value = DataChrvDisVol
                            cntSoundEngExt.dgvSndExt2Chart.Item(11, 0).Value = DataChrvDisPitch
                            cntSoundEngExt.dgvSndExt2Chart.Item(12, 0).Value = DataChrv
                            cntSoundEngExt.dgvSndExt2Chart.Item(13, 0).Value = DataChrvInput
                            cntSoundEngExt.dgvSndExt2Chart.Item(14, 0).Value = DataSndLampId
                            cntSoundEngExt.dgvSndExt2Chart.Item(15, 0).Value = DataSndLampMin
                            cntSoundEngExt.dgvSndExt2Chart.Item(16, 0).Value = DataSndLampMax
                            cntSoundEngExt.dgvSndExt2Chart.Item(17, 0).Value = DataSndAbExtF
                            cntSoundEngExt.dgvSndExt2Chart.Item(18, 0).Value = DataSndAbExtAr
                            cntSoundEngExt.dgvSndExt2Chart.Item(19, 0).Value = DataChrvVolume
                        End If
                    End If
                    arrCheck(VarNr) = 1
                ' Same as sndabextchart, for the second exterior sound's pitch chart.
                Case "sndext2pitchchart"
                    If IsNumeric(DataSndId) Then
                        ' If this assignment throws, no grid cell below is changed for this line,
                        ' since the grid writes follow it.
                        cntSoundEngExt.numSndExt2PitchChart.Value = CDec(DataSndId)
                        'Entspricht nicht der Chartdatei daher sinnlos zuweisen
                        If CDbl(DataSndId) > 0 Then
                            ' Item takes the column index first and the row second. Swapping the
                            ' arguments would write rows 0 to 19 of column 0 instead.
                            cntSoundEngExt.dgvSndExt2PitchChart.Item(0, 0).Value = DataChrvRpm
                            cntSoundEngExt.dgvSndExt2PitchChart.Item(1, 0).Value = DataChrvOutput
                            cntSoundEngExt.dgvSndExt2PitchChart.Item(2, 0).Value = DataSndRev
                            cntSoundEngExt.dgvSndExt2PitchChart.Item(3, 0).Value = DataSndDisCh
                            cntSoundEngExt.dgvSndExt2PitchChart.Item(4, 0).Value = DataSndDisRev
                            cntSoundEngExt.dgvSndExt2PitchChart.Item(5, 0).Value = DataSndBr
                            cntSoundEngExt.dgvSndExt2PitchChart.Item(6, 0).Value = DataSndDisVol
                            cntSoundEngExt.dgvSndExt2PitchChart.Item(7, 0).Value = DataSndDisPitch
                            cntSoundEngExt.dgvSndExt2PitchChart.Item(8, 0).Value = DataSndLinVol
                            cntSoundEngExt.dgvSndExt2PitchChart.Item(9, 0).Value = DataSndLinPitch
                            cntSoundEngExt.dgvSndExt2PitchChart.Item(10, 0).Value = DataChrvDisVol
                            cntSoundEngExt.dgvSndExt2PitchChart.Item(11, 0).Value = DataChrvDisPitch
                            cntSoundEngExt.dgvSndExt2PitchChart.Item(12, 0).Value = DataChrv
                            cntSoundEngExt.dgvSndExt2PitchChart.Item(13, 0).Value = DataChrvInput
                            cntSoundEngExt.dgvSndExt2PitchChart.Item(14, 0).Value = DataSndLampId
                            cntSoundEngExt.dgvSndExt2PitchChart.Item(15, 0).Value = DataSndLampMin
                            cntSoundEngExt.dgvSndExt2PitchChart.Item(16, 0).Value = DataSndLampMax
                            cntSoundEngExt.dgvSndExt2PitchChart.Item(17, 0).Value = DataSndAbExtF
                            cntSoundEngExt.dgvSndExt2PitchChart.Item(18, 0).Value = DataSndAbExtAr
                            cntSoundEngExt.dgvSndExt2PitchChart.Item(19, 0).Value = DataChrvVolume
                        End If
                    End If
                    arrCheck(VarNr) = 1
                ' Same handling as sndabext, for the third exterior sound.
                Case "sndext3"
                    ' A zero id passes the count check for any item count, so with the sound table
                    ' on, GetSoundName receives 0. A negative id such as "-2" reaches it the same
                    ' way.
                    If IsNumeric(DataSndId) Then
                        'Sound EngineType CheckBox
                        If blnSoundTable And cntSoundEngExt.cboSndExt3.Items.Count >= CDbl(DataSndId) Then
                            'text
                            cntSoundEngExt.cboSndExt3.SelectedItem = GetSoundName(CInt(DataSndId))
                        Else
                            ' A very large id such as "99999999999" fails the count check, so CInt
                            ' is never applied to it and the number appears as text.
                            cntSoundEngExt.cboSndExt3.Text = DataSndId
                        End If
                        ' txtSndExt3 gets this line's comment, or becomes empty if the line has
                        ' none.
                        cntSoundEngExt.txtSndExt3.Text = strTemp
                    End If
                    arrCheck(VarNr) = 1
                ' Same as sndabextchart, for the third exterior sound's chart.
                Case "sndext3chart"
                    If IsNumeric(DataSndId) Then
                        ' Setting Value raises the control's ValueChanged event when the number
                        ' differs. A handler of that event therefore runs before row 0 below is
                        ' filled and sees its previous contents.
                        cntSoundEngExt.numSndExt3Chart.Value = CDec(DataSndId)
                        'Entspricht nicht der Chartdatei daher sinnlos zuweisen
                        If CDbl(DataSndId) > 0 Then
                            cntSoundEngExt.dgvSndExt3Chart.Item(0, 0).Value = DataChrvRpm
                            cntSoundEngExt.dgvSndExt3Chart.Item(1, 0).Value = DataChrvOutput
                            cntSoundEngExt.dgvSndExt3Chart.Item(2, 0).Value = DataSndRev
                            cntSoundEngExt.dgvSndExt3Chart.Item(3, 0).Value = DataSndDisCh
                            cntSoundEngExt.dgvSndExt3Chart.Item(4, 0).Value = DataSndDisRev
                            cntSoundEngExt.dgvSndExt3Chart.Item(5, 0).Value = DataSndBr
                            cntSoundEngExt.dgvSndExt3Chart.Item(6, 0).Value = DataSndDisVol
                            cntSoundEngExt.dgvSndExt3Chart.Item(7, 0).Value = DataSndDisPitch
                            cntSoundEngExt.dgvSndExt3Chart.Item(8, 0).Value = DataSndLinVol
                            cntSoundEngExt.dgvSndExt3Chart.Item(9, 0).Value = DataSndLinPitch
                            cntSoundEngExt.dgvSndExt3Chart.Item(10, 0).Value = DataChrvDisVol
                            cntSoundEngExt.dgvSndExt3Chart.Item(11, 0).Value = DataChrvDisPitch
                            cntSoundEngExt.dgvSndExt3Chart.Item(12, 0).Value = DataChrv
                            cntSoundEngExt.dgvSndExt3Chart.Item(13, 0).Value = DataChrvInput
                            cntSoundEngExt.dgvSndExt3Chart.Item(14, 0).Value = DataSndLampId
                            cntSoundEngExt.dgvSndExt3Chart.Item(15, 0).Value = DataSndLampMin
                            cntSoundEngExt.dgvSndExt3Chart.Item(16, 0).Value = DataSndLampMax
                            cntSoundEngExt.dgvSndExt3Chart.Item(17, 0).Value = DataSndAbExtF
                            cntSoundEngExt.dgvSndExt3Chart.Item(18, 0).Value = DataSndAbExtAr
                            ' After this write, row 0 holds all twenty values of the line.
                            cntSoundEngExt.dgvSndExt3Chart.Item(19, 0).Value = DataChrvVolume
                        End If
                    End If
                    arrCheck(VarNr) = 1
                ' Same as sndabextchart, for the third exterior sound's pitch chart.
                Case "sndext3pitchchart"
                    If IsNumeric(DataSndId) Then
                        ' Example: "SNDEXT3PITCHCHART 1 ..." reaches this case after lower-casing,
                        ' and numSndExt3PitchChart shows 1.
                        cntSoundEngExt.numSndExt3PitchChart.Value = CDec(DataSndId)
                        'Entspricht nicht der Chartdatei daher sinnlos zuweisen
                        If CDbl(DataSndId) > 0 Then
                            ' The cells get the strings from the line unchanged, so "0100" stays
                            ' "0100" and is not turned into 100.
                            cntSoundEngExt.dgvSndExt3PitchChart.Item(0, 0).Value = DataChrvRpm
                            cntSoundEngExt.dgvSndExt3PitchChart.Item(1, 0).Value = DataChrvOutput
                            cntSoundEngExt.dgvSndExt3PitchChart.Item(2, 0).Value = DataSndRev
                            cntSoundEngExt.dgvSndExt3PitchChart.Item(3, 0).Value = DataSndDisCh
                            cntSoundEngExt.dgvSndExt3PitchChart.Item(4, 0).Value = DataSndDisRev
                            cntSoundEngExt.dgvSndExt3PitchChart.Item(5, 0).Value = DataSndBr
                            cntSoundEngExt.dgvSndExt3PitchChart.Item(6, 0).Value = DataSndDisVol
                            cntSoundEngExt.dgvSndExt3PitchChart.Item(7, 0).Value = DataSndDisPitch
                            cntSoundEngExt.dgvSndExt3PitchChart.Item(8, 0).Value = DataSndLinVol
                            cntSoundEngExt.dgvSndExt3PitchChart.Item(9, 0).Value = DataSndLinPitch
                            cntSoundEngExt.dgvSndExt3PitchChart.Item(10, 0).Value = DataChrvDisVol
                            cntSoundEngExt.dgvSndExt3PitchChart.Item(11, 0).Value = DataChrvDisPitch
                            cntSoundEngExt.dgvSndExt3PitchChart.Item(12, 0).Value = DataChrv
                            cntSoundEngExt.dgvSndExt3PitchChart.Item(13, 0).Value = DataChrvInput
                            cntSoundEngExt.dgvSndExt3PitchChart.Item(14, 0).Value = DataSndLampId
                            cntSoundEngExt.dgvSndExt3PitchChart.Item(15, 0).Value = DataSndLampMin
                            cntSoundEngExt.dgvSndExt3PitchChart.Item(16, 0).Value = DataSndLampMax
                            cntSoundEngExt.dgvSndExt3PitchChart.Item(17, 0).Value = DataSndAbExtF
                            cntSoundEngExt.dgvSndExt3PitchChart.Item(18, 0).Value = DataSndAbExtAr
                            cntSoundEngExt.dgvSndExt3PitchChart.Item(19, 0).Value = DataChrvVolume
                        End If
                    End If
                    arrCheck(VarNr) = 1
                ' Interior keywords follow the exterior pattern but write to cntSoundEngInt. This
                ' case matches sndabext, for cboSndInt and txtSndInt.
                Case "sndint"
                    ' Interior combos are compared with their own item counts. The same id can
                    ' therefore show a name here and raw text in an exterior box, or the other way
                    ' round.
                    If IsNumeric(DataSndId) Then
                        'Sound EngineType CheckBox
                        If blnSoundTable And cntSoundEngInt.cboSndInt.Items.Count >= CDbl(DataSndId) Then
                            'text
                            cntSoundEngInt.cboSndInt.SelectedItem = GetSoundName(CInt(DataSndId))
                        Else
                            ' Falls back to the raw id, as the exterior boxes do.
                            cntSoundEngInt.cboSndInt.Text = DataSndId
                        End If
                        ' txtSndInt receives the comment after the combo is set, so both controls
                        ' reflect the same line.
                        cntSoundEngInt.txtSndInt.Text = strTemp
                    End If
                    arrCheck(VarNr) = 1
                ' Same as sndabextchart, for numSndIntChart and dgvSndIntChart.
                Case "sndintchart"
                    If IsNumeric(DataSndId) Then
                        ' Example: "sndintchart 3 500 0.2" sets numSndIntChart to 3, column 0 to
                        ' "500" and column 1 to "0.2".
                        cntSoundEngInt.numSndIntChart.Value = CDec(DataSndId)
                        'Entspricht nicht der Chartdatei daher sinnlos zuweisen
                        If CDbl(DataSndId) > 0 Then
                            ' Interior grids are filled with the same twenty-column pattern as the
                            ' exterior ones, in the same column order.
                            cntSoundEngInt.dgvSndIntChart.Item(0, 0).Value = DataChrvRpm
                            cntSoundEngInt.dgvSndIntChart.Item(1, 0).Value = DataChrvOutput
                            cntSoundEngInt.dgvSndIntChart.Item(2, 0).Value = DataSndRev
                            cntSoundEngInt.dgvSndIntChart.Item(3, 0).Value = DataSndDisCh
                            cntSoundEngInt.dgvSndIntChart.Item(4, 0).Value = DataSndDisRev
                            cntSoundEngInt.dgvSndIntChart.Item(5, 0).Value = DataSndBr
                            cntSoundEngInt.dgvSndIntChart.Item(6, 0).Value = DataSndDisVol
                            cntSoundEngInt.dgvSndIntChart.Item(7, 0).Value = DataSndDisPitch
                            cntSoundEngInt.dgvSndIntChart.Item(8, 0).Value = DataSndLinVol
                            cntSoundEngInt.dgvSndIntChart.Item(9, 0).Value = DataSndLinPitch
                            cntSoundEngInt.dgvSndIntChart.Item(10, 0).Value = DataChrvDisVol
                            cntSoundEngInt.dgvSndIntChart.Item(11, 0).Value = DataChrvDisPitch
                            cntSoundEngInt.dgvSndIntChart.Item(12, 0).Value = DataChrv
                            cntSoundEngInt.dgvSndIntChart.Item(13, 0).Value = DataChrvInput
                            cntSoundEngInt.dgvSndIntChart.Item(14, 0).Value = DataSndLampId
                            cntSoundEngInt.dgvSndIntChart.Item(15, 0).Value = DataSndLampMin
                            cntSoundEngInt.dgvSndIntChart.Item(16, 0).Value = DataSndLampMax
                            cntSoundEngInt.dgvSndIntChart.Item(17, 0).Value = DataSndAbExtF
                            cntSoundEngInt.dgvSndIntChart.Item(18, 0).Value = DataSndAbExtAr
                            cntSoundEngInt.dgvSndIntChart.Item(19, 0).Value = DataChrvVolume
                        End If
                    End If
                    ' Exterior and interior lines share arrCheck. The value 1 tells only that some
                    ' case handled the line, not which one.
                    arrCheck(VarNr) = 1
                ' Same as sndabextchart, for the first interior pitch chart.
                Case "sndintpitchchart"
                    ' An empty id fails IsNumeric, so "sndintpitchchart" with nothing after it
                    ' changes no control and is only marked.
                    If IsNumeric(DataSndId) Then
                        cntSoundEngInt.numSndIntPitchChart.Value = CDec(DataSndId)
                        'Entspricht nicht der Chartdatei daher sinnlos zuweisen
                        If CDbl(DataSndId) > 0 Then
                            ' Row 0 of dgvSndIntPitchChart takes the values. The grid of
                            ' sndintchart is not touched by this keyword.
                            cntSoundEngInt.dgvSndIntPitchChart.Item(0, 0).Value = DataChrvRpm
                            cntSoundEngInt.dgvSndIntPitchChart.Item(1, 0).Value = DataChrvOutput
                            cntSoundEngInt.dgvSndIntPitchChart.Item(2, 0).Value = DataSndRev
                            cntSoundEngInt.dgvSndIntPitchChart.Item(3, 0).Value = DataSndDisCh
                            cntSoundEngInt.dgvSndIntPitchChart.Item(4, 0).Value = DataSndDisRev
                            cntSoundEngInt.dgvSndIntPitchChart.Item(5, 0).Value = DataSndBr
                            cntSoundEngInt.dgvSndIntPitchChart.Item(6, 0).Value = DataSndDisVol
                            cntSoundEngInt.dgvSndIntPitchChart.Item(7, 0).Value = DataSndDisPitch
                            cntSoundEngInt.dgvSndIntPitchChart.Item(8, 0).Value = DataSndLinVol
                            cntSoundEngInt.dgvSndIntPitchChart.Item(9, 0).Value = DataSndLinPitch
                            cntSoundEngInt.dgvSndIntPitchChart.Item(10, 0).Value = DataChrvDisVol
                            cntSoundEngInt.dgvSndIntPitchChart.Item(11, 0).Value = DataChrvDisPitch
                            cntSoundEngInt.dgvSndIntPitchChart.Item(12, 0).Value = DataChrv
                            cntSoundEngInt.dgvSndIntPitchChart.Item(13, 0).Value = DataChrvInput
                            cntSoundEngInt.dgvSndIntPitchChart.Item(14, 0).Value = DataSndLampId
                            cntSoundEngInt.dgvSndIntPitchChart.Item(15, 0).Value = DataSndLampMin
                            cntSoundEngInt.dgvSndIntPitchChart.Item(16, 0).Value = DataSndLampMax
                            cntSoundEngInt.dgvSndIntPitchChart.Item(17, 0).Value = DataSndAbExtF
                            cntSoundEngInt.dgvSndIntPitchChart.Item(18, 0).Value = DataSndAbExtAr
                            cntSoundEngInt.dgvSndIntPitchChart.Item(19, 0).Value = DataChrvVolume
                        End If
                    End If
                    arrCheck(VarNr) = 1
                ' Same handling as sndabext, for the second interior sound.
                Case "sndint2"
                    ' An id such as "abc" fails here, so neither cboSndInt2 nor txtSndInt2
                    ' changes, even if the line carries a comment.
                    If IsNumeric(DataSndId) Then
                        'Sound EngineType CheckBox
                        If blnSoundTable And cntSoundEngInt.cboSndInt2.Items.Count >= CDbl(DataSndId) Then
                            'text
                            cntSoundEngInt.cboSndInt2.SelectedItem = GetSoundName(CInt(DataSndId))
                        Else
                            ' The raw id keeps its sign and leading zeros when shown as text.
                            cntSoundEngInt.cboSndInt2.Text = DataSndId
                        End If
                        ' Of two sndint2 lines, the second replaces both the selection and the
                        ' comment. If it has no comment, txtSndInt2 ends empty.
                        cntSoundEngInt.txtSndInt2.Text = strTemp
                    End If
                    arrCheck(VarNr) = 1
                ' Same as sndabextchart, for the second interior sound's chart.
                Case "sndint2chart"
                    If IsNumeric(DataSndId) Then
                        ' The id is not rounded here: CDec keeps "2.5" as 2.5, while the combo
                        ' cases round with CInt for the lookup.
                        cntSoundEngInt.numSndInt2Chart.Value = CDec(DataSndId)
                        'Entspricht nicht der Chartdatei daher sinnlos zuweisen
                        If CDbl(DataSndId) > 0 Then
                            ' For a positive id, every one of the twenty cells is written,
                            ' including those whose tokens were missing from the line.
                            cntSoundEngInt.dgvSndInt2Chart.Item(0, 0).Value = DataChrvRpm
                            cntSoundEngInt.dgvSndInt2Chart.Item(1, 0).Value = DataChrvOutput
                            cntSoundEngInt.dgvSndInt2Chart.Item(2, 0).Value = DataSndRev
                            cntSoundEngInt.dgvSndInt2Chart.Item(3, 0).Value = DataSndDisCh
                            cntSoundEngInt.dgvSndInt2Chart.Item(4, 0).Value = DataSndDisRev
                            cntSoundEngInt.dgvSndInt2Chart.Item(5, 0).Value = DataSndBr
                            cntSoundEngInt.dgvSndInt2Chart.Item(6, 0).Value = DataSndDisVol
                            cntSoundEngInt.dgvSndInt2Chart.Item(7, 0).Value = DataSndDisPitch
                            cntSoundEngInt.dgvSndInt2Chart.Item(8, 0).Value = DataSndLinVol
                            cntSoundEngInt.dgvSndInt2Chart.Item(9, 0).Value = DataSndLinPitch
                            cntSoundEngInt.dgvSndInt2Chart.Item(10, 0).Value = DataChrvDisVol
                            cntSoundEngInt.dgvSndInt2Chart.Item(11, 0).Value = DataChrvDisPitch
                            cntSoundEngInt.dgvSndInt2Chart.Item(12, 0).Value = DataChrv
                            cntSoundEngInt.dgvSndInt2Chart.Item(13, 0).Value = DataChrvInput
                            cntSoundEngInt.dgvSndInt2Chart.Item(14, 0).Value = DataSndLampId
                            cntSoundEngInt.dgvSndInt2Chart.Item(15, 0).Value = DataSndLampMin
                            cntSoundEngInt.dgvSndInt2Chart.Item(16, 0).Value = DataSndLampMax
                            cntSoundEngInt.dgvSndInt2Chart.Item(17, 0).Value = DataSndAbExtF
                            cntSoundEngInt.dgvSndInt2Chart.Item(18, 0).Value = DataSndAbExtAr
                            cntSoundEngInt.dgvSndInt2Chart.Item(19, 0).Value = DataChrvVolume
                        End If
                    End If
                    arrCheck(VarNr) = 1
                ' Same as sndabextchart, for the second interior sound's pitch chart.
                Case "sndint2pitchchart"
                    If IsNumeric(DataSndId) Then
                        ' An id of "0" with twenty values still sets the count to 0 and drops all
                        ' twenty values.
                        cntSoundEngInt.numSndInt2PitchChart.Value = CDec(DataSndId)
                        'Entspricht nicht der Chartdatei daher sinnlos zuweisen
                        If CDbl(DataSndId) > 0 Then
                            ' Row 0 of dgvSndInt2PitchChart receives the values in token order,
                            ' starting with the first value after the id.
                            cntSoundEngInt.dgvSndInt2PitchChart.Item(0, 0).Value = DataChrvRpm
                            cntSoundEngInt.dgvSndInt2PitchChart.Item(1, 0).Value = DataChrvOutput
                            cntSoundEngInt.dgvSndInt2PitchChart.Item(2, 0).Value = DataSndRev
                            cntSoundEngInt.dgvSndInt2PitchChart.Item(3, 0).Value = DataSndDisCh
                            cntSoundEngInt.dgvSndInt2PitchChart.Item(4, 0).Value = DataSndDisRev
                            cntSoundEngInt.dgvSndInt2PitchChart.Item(5, 0).Value = DataSndBr
                            cntSoundEngInt.dgvSndInt2PitchChart.Item(6, 0).Value = DataSndDisVol
                            cntSoundEngInt.dgvSndInt2PitchChart.Item(7, 0).Value = DataSndDisPitch
                            cntSoundEngInt.dgvSndInt2PitchChart.Item(8, 0).Value = DataSndLinVol
                            cntSoundEngInt.dgvSndInt2PitchChart.Item(9, 0).Value = DataSndLinPitch
                            cntSoundEngInt.dgvSndInt2PitchChart.Item(10, 0).Value = DataChrvDisVol
                            cntSoundEngInt.dgvSndInt2PitchChart.Item(11, 0).Value = DataChrvDisPitch
                            cntSoundEngInt.dgvSndInt2PitchChart.Item(12, 0).Value = DataChrv
                            cntSoundEngInt.dgvSndInt2PitchChart.Item(13, 0).Value = DataChrvInput
                            cntSoundEngInt.dgvSndInt2PitchChart.Item(14, 0).Value = DataSndLampId
                            cntSoundEngInt.dgvSndInt2PitchChart.Item(15, 0).Value = DataSndLampMin
                            cntSoundEngInt.dgvSndInt2PitchChart.Item(16, 0).Value = DataSndLampMax
                            cntSoundEngInt.dgvSndInt2PitchChart.Item(17, 0).Value = DataSndAbExtF
                            cntSoundEngInt.dgvSndInt2PitchChart.Item(18, 0).Value = DataSndAbExtAr
                            cntSoundEngInt.dgvSndInt2PitchChart.Item(19, 0).Value = DataChrvVolume
                        End If
                    End If
                    arrCheck(VarNr) = 1
                ' Same handling as sndabext, for the third interior sound.
                Case "sndint3"
                    ' Example with the sound table on and 0 items: id "1" fails (0 >= 1 is false),
                    ' so "1" becomes the text of cboSndInt3.
                    If IsNumeric(DataSndId) Then
                        'Sound EngineType CheckBox
                        If blnSoundTable And cntSoundEngInt.cboSndInt3.Items.Count >= CDbl(DataSndId) Then
                            'text
                            cntSoundEngInt.cboSndInt3.SelectedItem = GetSoundName(CInt(DataSndId))
                        Else
                            ' Falls back to the raw id, which keeps its written form.
                            cntSoundEngInt.cboSndInt3.Text = DataSndId
                        End If
                        ' txtSndInt3 follows the same rule: the line's comment, or empty text when
                        ' there is none.
                        cntSoundEngInt.txtSndInt3.Text = strTemp
                    End If
                    arrCheck(VarNr) = 1
                ' Same as sndabextchart, for the third interior sound's chart.
                Case "sndint3chart"
                    If IsNumeric(DataSndId) Then
                        ' Example: "sndint3chart 4 300" sets numSndInt3Chart to 4, column 0 to
                        ' "300" and column 1 to "0".
                        cntSoundEngInt.numSndInt3Chart.Value = CDec(DataSndId)
                        'Entspricht nicht der Chartdatei daher sinnlos zuweisen
                        If CDbl(DataSndId) > 0 Then
                            ' Writing a cell assigns only its Value. The grid's other rows and any
                            ' columns beyond 19 are not touched.
                            cntSoundEngInt.dgvSndInt3Chart.Item(0, 0).Value = DataChrvRpm
                            cntSoundEngInt.dgvSndInt3Chart.Item(1, 0).Value = DataChrvOutput
                            cntSoundEngInt.dgvSndInt3Chart.Item(2, 0).Value = DataSndRev
                            cntSoundEngInt.dgvSndInt3Chart.Item(3, 0).Value = DataSndDisCh
                            cntSoundEngInt.dgvSndInt3Chart.Item(4, 0).Value = DataSndDisRev
                            cntSoundEngInt.dgvSndInt3Chart.Item(5, 0).Value = DataSndBr
                            cntSoundEngInt.dgvSndInt3Chart.Item(6, 0).Value = DataSndDisVol
                            cntSoundEngInt.dgvSndInt3Chart.Item(7, 0).Value = DataSndDisPitch
                            cntSoundEngInt.dgvSndInt3Chart.Item(8, 0).Value = DataSndLinVol
                            cntSoundEngInt.dgvSndInt3Chart.Item(9, 0).Value = DataSndLinPitch
                            cntSoundEngInt.dgvSndInt3Chart.Item(10, 0).Value = DataChrvDisVol
                            cntSoundEngInt.dgvSndInt3Chart.Item(11, 0).Value = DataChrvDisPitch
                            cntSoundEngInt.dgvSndInt3Chart.Item(12, 0).Value = DataChrv
                            cntSoundEngInt.dgvSndInt3Chart.Item(13, 0).Value = DataChrvInput
                            cntSoundEngInt.dgvSndInt3Chart.Item(14, 0).Value = DataSndLampId
                            cntSoundEngInt.dgvSndInt3Chart.Item(15, 0).Value = DataSndLampMin
                            cntSoundEngInt.dgvSndInt3Chart.Item(16, 0).Value = DataSndLampMax
                            cntSoundEngInt.dgvSndInt3Chart.Item(17, 0).Value = DataSndAbExtF
                            cntSoundEngInt.dgvSndInt3Chart.Item(18, 0).Value = DataSndAbExtAr
                            cntSoundEngInt.dgvSndInt3Chart.Item(19, 0).Value = DataChrvVolume
                        End If
                    End If
                    arrCheck(VarNr) = 1
                ' Same as sndabextchart, for the third interior sound's pitch chart.
                Case "sndint3pitchchart"
                    If IsNumeric(DataSndId) Then
                        ' Mixed-case forms such as "SndInt3PitchChart" also reach this case after
                        ' lower-casing.
                        cntSoundEngInt.numSndInt3PitchChart.Value = CDec(DataSndId)
                        'Entspricht nicht der Chartdatei daher sinnlos zuweisen
                        If CDbl(DataSndId) > 0 Then
                            ' Row 0 of dgvSndInt3PitchChart receives the twenty values in token
                            ' order.
                            cntSoundEngInt.dgvSndInt3PitchChart.Item(0, 0).Value = DataChrvRpm
                            cntSoundEngInt.dgvSndInt3PitchChart.Item(1, 0).Value = DataChrvOutput
                            cntSoundEngInt.dgvSndInt3PitchChart.Item(2, 0).Value = DataSndRev
                            cntSoundEngInt.dgvSndInt3PitchChart.Item(3, 0).Value = DataSndDisCh
                            cntSoundEngInt.dgvSndInt3PitchChart.Item(4, 0).Value = DataSndDisRev
                            cntSoundEngInt.dgvSndInt3PitchChart.Item(5, 0).Value = DataSndBr
                            cntSoundEngInt.dgvSndInt3PitchChart.Item(6, 0).Value = DataSndDisVol
                            cntSoundEngInt.dgvSndInt3PitchChart.Item(7, 0).Value = DataSndDisPitch
                            cntSoundEngInt.dgvSndInt3PitchChart.Item(8, 0).Value = DataSndLinVol
                            cntSoundEngInt.dgvSndInt3PitchChart.Item(9, 0).Value = DataSndLinPitch
                            cntSoundEngInt.dgvSndInt3PitchChart.Item(10, 0).Value = DataChrvDisVol
                            cntSoundEngInt.dgvSndInt3PitchChart.Item(11, 0).Value = DataChrvDisPitch
                            cntSoundEngInt.dgvSndInt3PitchChart.Item(12, 0).Value = DataChrv
                            cntSoundEngInt.dgvSndInt3PitchChart.Item(13, 0).Value = DataChrvInput
                            cntSoundEngInt.dgvSndInt3PitchChart.Item(14, 0).Value = DataSndLampId
                            cntSoundEngInt.dgvSndInt3PitchChart.Item(15, 0).Value = DataSndLampMin
                            cntSoundEngInt.dgvSndInt3PitchChart.Item(16, 0).Value = DataSndLampMax
                            cntSoundEngInt.dgvSndInt3PitchChart.Item(17, 0).Value = DataSndAbExtF
                            cntSoundEngInt.dgvSndInt3PitchChart.Item(18, 0).Value = DataSndAbExtAr
                            cntSoundEngInt.dgvSndInt3PitchChart.Item(19, 0).Value = DataChrvVolume
                        End If
                    End If
                    arrCheck(VarNr) = 1
                ' Same handling as sndabext, for cboSndAbInt and txtSndAbInt.
                Case "sndabint"
                    ' "sndabint" and "sndint" are separate labels. With whole-string matching,
                    ' neither keyword reaches the other's controls.
                    If IsNumeric(DataSndId) Then
                        'Sound EngineType CheckBox
                        If blnSoundTable And cntSoundEngInt.cboSndAbInt.Items.Count >= CDbl(DataSndId) Then
                            'text
                            cntSoundEngInt.cboSndAbInt.SelectedItem = GetSoundName(CInt(DataSndId))
                        Else
                            ' Falls back to the raw id, as in the other combo cases.
                            cntSoundEngInt.cboSndAbInt.Text = DataSndId
                        End If
                        ' txtSndAbInt gets the comment whichever branch ran above.
                        cntSoundEngInt.txtSndAbInt.Text = strTemp
                    End If
                    arrCheck(VarNr) = 1
                ' Same as sndabextchart, for numSndAbIntChart and dgvSndAbIntChart.
                Case "sndabintchart"
                    If IsNumeric(DataSndId) Then
                        ' A fractional id such as "1.5", with "." as the decimal separator,
                        ' reaches numSndAbIntChart as 1.5 and, being above 0, also fills the grid.
                        cntSoundEngInt.numSndAbIntChart.Value = CDec(DataSndId)
                        'Entspricht nicht der Chartdatei daher sinnlos zuweisen
                        If CDbl(DataSndId) > 0 Then
                            ' For "sndabintchart 1 a b", columns 0 and 1 get "a" and "b", and
                            ' columns 2 to 19 are still written for this positive id.
                            cntSoundEngInt.dgvSndAbIntChart.Item(0, 0).Value = DataChrvRpm
                            cntSoundEngInt.dgvSndAbIntChart.Item(1, 0).Value = DataChrvOutput
                            cntSoundEngInt.dgvSndAbIntChart.Item(2, 0).Value = DataSndRev
                            cntSoundEngInt.dgvSndAbIntChart.Item(3, 0).Value = DataSndDisCh
                            cntSoundEngInt.dgvSndAbIntChart.Item(4, 0).Value = DataSndDisRev
                            cntSoundEngInt.dgvSndAbIntChart.Item(5, 0).Value = DataSndBr
                            cntSoundEngInt.dgvSndAbIntChart.Item(6, 0).Value = DataSndDisVol
                            cntSoundEngInt.dgvSndAbIntChart.Item(7, 0).Value = DataSndDisPitch
                            cntSoundEngInt.dgvSndAbIntChart.Item(8, 0).Value = DataSndLinVol
                            cntSoundEngInt.dgvSndAbIntChart.Item(9, 0).Value = DataSndLinPitch
                            cntSoundEngInt.dgvSndAbIntChart.Item(10, 0).Value = DataChrvDisVol
                            cntSoundEngInt.dgvSndAbIntChart.Item(11, 0).Value = DataChrvDisPitch
                            cntSoundEngInt.dgvSndAbIntChart.Item(12, 0).Value = DataChrv
                            cntSoundEngInt.dgvSndAbIntChart.Item(13, 0).Value = DataChrvInput
                            cntSoundEngInt.dgvSndAbIntChart.Item(14, 0).Value = DataSndLampId
                            cntSoundEngInt.dgvSndAbIntChart.Item(15, 0).Value = DataSndLampMin
                            cntSoundEngInt.dgvSndAbIntChart.Item(16, 0).Value = DataSndLampMax
                            cntSoundEngInt.dgvSndAbIntChart.Item(17, 0).Value = DataSndAbExtF
                            cntSoundEngInt.dgvSndAbIntChart.Item(18, 0).Value = DataSndAbExtAr
                            cntSoundEngInt.dgvSndAbIntChart.Item(19, 0).Value = DataChrvVolume
                        End If
                    End If
                    arrCheck(VarNr) = 1
                ' Same as sndabextchart, for the sndabint pitch chart.
                Case "sndabintpitchchart"
                    If IsNumeric(DataSndId) Then
                        ' "sndabintpitchchart 0" changes only numSndAbIntPitchChart. Row 0 of its
                        ' grid keeps its earlier values.
                        cntSoundEngInt.numSndAbIntPitchChart.Value = CDec(DataSndId)
                        'Entspricht nicht der Chartdatei daher sinnlos zuweisen
                        If CDbl(DataSndId) > 0 Then
                            ' The first value after the id lands in column 0 of
                            ' dgvSndAbIntPitchChart.
                            cntSoundEngInt.dgvSndAbIntPitchChart.Item(0, 0).Value = DataChrvRpm
                            cntSoundEngInt.dgvSndAbIntPitchChart.Item(1, 0).Value = DataChrvOutput
                            cntSoundEngInt.dgvSndAbIntPitchChart.Item(2, 0).Value = DataSndRev
                            cntSoundEngInt.dgvSndAbIntPitchChart.Item(3, 0).Value = DataSndDisCh
                            cntSoundEngInt.dgvSndAbIntPitchChart.Item(4, 0).Value = DataSndDisRev
                            cntSoundEngInt.dgvSndAbIntPitchChart.Item(5, 0).Value = DataSndBr
                            cntSoundEngInt.dgvSndAbIntPitchChart.Item(6, 0).Value = DataSndDisVol
                            cntSoundEngInt.dgvSndAbIntPitchChart.Item(7, 0).Value = DataSndDisPitch
                            cntSoundEngInt.dgvSndAbIntPitchChart.Item(8, 0).Value = DataSndLinVol
                            cntSoundEngInt.dgvSndAbIntPitchChart.Item(9, 0).Value = DataSndLinPitch
                            cntSoundEngInt.dgvSndAbIntPitchChart.Item(10, 0).Value = DataChrvDisVol
                            cntSoundEngInt.dgvSndAbIntPitchChart.Item(11, 0).Value = DataChrvDisPitch
                            cntSoundEngInt.dgvSndAbIntPitchChart.Item(12, 0).Value = DataChrv
                            cntSoundEngInt.dgvSndAbIntPitchChart.Item(13, 0).Value = DataChrvInput
                            cntSoundEngInt.dgvSndAbIntPitchChart.Item(14, 0).Value = DataSndLampId
                            cntSoundEngInt.dgvSndAbIntPitchChart.Item(15, 0).Value = DataSndLampMin
                            cntSoundEngInt.dgvSndAbIntPitchChart.Item(16, 0).Value = DataSndLampMax
                            cntSoundEngInt.dgvSndAbIntPitchChart.Item(17, 0).Value = DataSndAbExtF
                            cntSoundEngInt.dgvSndAbIntPitchChart.Item(18, 0).Value = DataSndAbExtAr
                            cntSoundEngInt.dgvSndAbIntPitchChart.Item(19, 0).Value = DataChrvVolume
                        End If
                    End If
                    arrCheck(VarNr) = 1
                ' Same handling as sndabext, for cboSndAbInt2 and txtSndAbInt2.
                Case "sndabint2"
                    ' Example with blnSoundTable on and 20 items: id "20" selects the name from
                    ' GetSoundName(20), while id "21" leaves "21" as text.
                    If IsNumeric(DataSndId) Then
                        'Sound EngineType CheckBox
                        If blnSoundTable And cntSoundEngInt.cboSndAbInt2.Items.Count >= CDbl(DataSndId) Then
                            'text
                            cntSoundEngInt.cboSndAbInt2.SelectedItem = GetSoundName(CInt(DataSndId))
                        Else
                            ' The raw id is shown unchanged when no name is looked up.
                            cntSoundEngInt.cboSndAbInt2.Text = DataSndId
                        End If
                        ' txtSndAbInt2 gets this line's comment, or empty text when there is none.
                        cntSoundEngInt.txtSndAbInt2.Text = strTemp
                    End If
                    arrCheck(VarNr) = 1
                ' Same as sndabextchart, for the sndabint2 chart.
                Case "sndabint2chart"
                    If IsNumeric(DataSndId) Then
                        ' Count control and grid are set by the same line. A sndabint2chart line
                        ' never affects the pitch grid handled by the next case.
                        cntSoundEngInt.numSndAbInt2Chart.Value = CDec(DataSndId)
                        'Entspricht nicht der Chartdatei daher sinnlos zuweisen
                        If CDbl(DataSndId) > 0 Then
                            ' Column 0 here never stays empty: with no values, it shows "0".
                            cntSoundEngInt.dgvSndAbInt2Chart.Item(0, 0).Value = DataChrvRpm
                            cntSoundEngInt.dgvSndAbInt2Chart.Item(1, 0).Value = DataChrvOutput
                            cntSoundEngInt.dgvSndAbInt2Chart.Item(2, 0).Value = DataSndRev
                            cntSoundEngInt.dgvSndAbInt2Chart.Item(3, 0).Value = DataSndDisCh
                            cntSoundEngInt.dgvSndAbInt2Chart.Item(4, 0).Value = DataSndDisRev
                            cntSoundEngInt.dgvSndAbInt2Chart.Item(5, 0).Value = DataSndBr
                            cntSoundEngInt.dgvSndAbInt2Chart.Item(6, 0).Value = DataSndDisVol
                            cntSoundEngInt.dgvSndAbInt2Chart.Item(7, 0).Value = DataSndDisPitch
                            cntSoundEngInt.dgvSndAbInt2Chart.Item(8, 0).Value = DataSndLinVol
                            cntSoundEngInt.dgvSndAbInt2Chart.Item(9, 0).Value = DataSndLinPitch
                            cntSoundEngInt.dgvSndAbInt2Chart.Item(10, 0).Value = DataChrvDisVol
                            cntSoundEngInt.dgvSndAbInt2Chart.Item(11, 0).Value = DataChrvDisPitch
                            cntSoundEngInt.dgvSndAbInt2Chart.Item(12, 0).Value = DataChrv
                            cntSoundEngInt.dgvSndAbInt2Chart.Item(13, 0).Value = DataChrvInput
                            cntSoundEngInt.dgvSndAbInt2Chart.Item(14, 0).Value = DataSndLampId
                            cntSoundEngInt.dgvSndAbInt2Chart.Item(15, 0).Value = DataSndLampMin
                            cntSoundEngInt.dgvSndAbInt2Chart.Item(16, 0).Value = DataSndLampMax
                            cntSoundEngInt.dgvSndAbInt2Chart.Item(17, 0).Value = DataSndAbExtF
                            cntSoundEngInt.dgvSndAbInt2Chart.Item(18, 0).Value = DataSndAbExtAr
                            cntSoundEngInt.dgvSndAbInt2Chart.Item(19, 0).Value = DataChrvVolume
                        End If
                    End If
                    arrCheck(VarNr) = 1
                ' Same as sndabextchart, for the sndabint2 pitch chart.
                Case "sndabint2pitchchart"
                    If IsNumeric(DataSndId) Then
                        ' This is the last chart case. Its handling matches the other chart cases
                        ' cell for cell.
                        cntSoundEngInt.numSndAbInt2PitchChart.Value = CDec(DataSndId)
                        'Entspricht nicht der Chartdatei daher sinnlos zuweisen
                        If CDbl(DataSndId) > 0 Then
                            ' Row 0 receives the values. Other rows of dgvSndAbInt2PitchChart are
                            ' left alone.
                            cntSoundEngInt.dgvSndAbInt2PitchChart.Item(0, 0).Value = DataChrvRpm
                            cntSoundEngInt.dgvSndAbInt2PitchChart.Item(1, 0).Value = DataChrvOutput
                            cntSoundEngInt.dgvSndAbInt2PitchChart.Item(2, 0).Value = DataSndRev
                            cntSoundEngInt.dgvSndAbInt2PitchChart.Item(3, 0).Value = DataSndDisCh
                            cntSoundEngInt.dgvSndAbInt2PitchChart.Item(4, 0).Value = DataSndDisRev
                            cntSoundEngInt.dgvSndAbInt2PitchChart.Item(5, 0).Value = DataSndBr
                            cntSoundEngInt.dgvSndAbInt2PitchChart.Item(6, 0).Value = DataSndDisVol
                            cntSoundEngInt.dgvSndAbInt2PitchChart.Item(7, 0).Value = DataSndDisPitch
                            cntSoundEngInt.dgvSndAbInt2PitchChart.Item(8, 0).Value = DataSndLinVol
                            cntSoundEngInt.dgvSndAbInt2PitchChart.Item(9, 0).Value = DataSndLinPitch
                            cntSoundEngInt.dgvSndAbInt2PitchChart.Item(10, 0).Value = DataChrvDisVol
                            cntSoundEngInt.dgvSndAbInt2PitchChart.Item(11, 0).Value = DataChrvDisPitch
                            cntSoundEngInt.dgvSndAbInt2PitchChart.Item(12, 0).Value = DataChrv
                            cntSoundEngInt.dgvSndAbInt2PitchChart.Item(13, 0).Value = DataChrvInput
                            cntSoundEngInt.dgvSndAbInt2PitchChart.Item(14, 0).Value = DataSndLampId
                            cntSoundEngInt.dgvSndAbInt2PitchChart.Item(15, 0).Value = DataSndLampMin
                            cntSoundEngInt.dgvSndAbInt2PitchChart.Item(16, 0).Value = DataSndLampMax
                            cntSoundEngInt.dgvSndAbInt2PitchChart.Item(17, 0).Value = DataSndAbExtF
                            cntSoundEngInt.dgvSndAbInt2PitchChart.Item(18, 0).Value = DataSndAbExtAr
                            ' Column 19 takes the twentieth value, the final cell written for the
                            ' line.
                            cntSoundEngInt.dgvSndAbInt2PitchChart.Item(19, 0).Value = DataChrvVolume
                        End If
                    End If
                    ' After End Select, the loop moves on to the next line. strKey, strTemp,
                    ' strFirstChar and every Data variable are reassigned before use on that pass,
                    ' so nothing from this line leaks into it.
                    arrCheck(VarNr) = 1
            End Select
        Next
    End Sub

#End Region

End Class
