' Reads aero sound settings from the shared arrLines text lines into the cntSoundAero controls,
' one line at a time. Each line is split with FirstWord and CutFirstWord into a keyword, a sound
' ID and up to twelve further fields, and a "#" found at any field boundary starts a trailing
' comment. The lowercased keyword picks one of four sound slots and one of four targets in that
' slot: the sound selection combo box with its comment text box, or row 0 of its AOA, speed or G
' chart grid together with the matching numeric control. Every recognised keyword sets the same
' index in arrCheck to 1, so arrCheck must hold at least as many entries as arrLines.
Imports Un4seen.Bass

Partial Public Class fclsMain
    Inherits Form

    '-----------------------------------------------------------------------
    '   ReadSoundAero
    '-----------------------------------------------------------------------
    Private Sub ReadSoundAero()
        ' blnIsComment and strFirstChar track whether some text starts with "#"; strComment
        ' collects the text after the last "#" found at a field boundary of the current line.
        Dim blnIsComment As Boolean
        Dim strComment As String
        Dim strFirstChar As String
        Dim intLoop As Integer

        strComment = ""
        blnIsComment = False

        ' Walks every entry of the shared arrLines array; intLoop is also the index written into
        ' arrCheck, so the two arrays are read and written in step. An empty arrLines gives an
        ' upper bound of -1 and the loop body never runs.
        For intLoop = 0 To arrLines.Length - 1
            ' Reset for each line so a comment from an earlier line never leaks into a later
            ' slot's comment text box.
            strComment = ""
            Dim strLine As String = arrLines(intLoop)
            ' Mid returns "" for an empty string rather than throwing, so a blank line simply
            ' compares unequal to "#" here and at every later check.
            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                blnIsComment = True
            Else
                blnIsComment = False
            End If
            ' The first word is the keyword matched by the Select Case below; CutFirstWord then
            ' drops it, so each following FirstWord call reads the next field of the same line.
            Dim strCheck As String = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            ' The second word is the sound ID for the selection keywords and the value for the
            ' numeric control in the chart keywords. After it, a leading "#" in the remaining text
            ' marks a comment: Mid from position 2 with the whole length as count returns
            ' everything after the "#", because Mid stops at the end of the string.
            Dim strSoundID As String = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            Else

            End If

            ' The same read-then-check step repeats for twelve fields, in the order they later
            ' fill grid columns 0 to 11. Each check overwrites strComment, so if a later field
            ' boundary again starts with "#", the comment becomes that shorter tail. Reading does
            ' not stop at a comment, so fields after it are taken from the comment's own words.
            ' Example: if the text left after the sound ID is "#wind noise", strComment becomes
            ' "wind noise" here and this field is read from that text.
            Dim strSndAeroOutMaxVolumeAOA As String = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            Else

            End If

            Dim strSoundOutMaxVolumeNEW As String = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            Else

            End If

            Dim strSndAeroOutScale As String = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            Else

            End If

            Dim strSndAeroOutStandAOA As String = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            Else

            End If

            Dim strSndAeroOutStandMaxVolumeAOA As String = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            Else

            End If


            ' These two fields become grid columns 5 and 6; unlike the first two fields they get
            ' no default when empty.
            Dim strFreqScaleMin As String = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            Else

            End If

            Dim strFreqScaleMax As String = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            Else

            End If

            ' Grid columns 7 and 8 take this pair.
            Dim strVolumeScaleMin As String = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            Else

            End If

            Dim strVolumeScaleMax As String = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            Else

            End If


            ' Grid columns 9 and 10 take this field and the next.
            Dim strAOAVolumeNEW As String = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            Else

            End If


            Dim strAOAFreqNEW As String = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            Else

            End If


            ' Last field read; anything left after it is only examined by the comment check that
            ' follows.
            Dim strNEW As String = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            Else

            End If


            ' Only the first two fields get a default: an empty field becomes "0" through the
            ' implicit Integer-to-String conversion, so chart columns 0 and 1 never receive an
            ' empty string while columns 2 to 11 can.
            If strSndAeroOutMaxVolumeAOA = "" Then strSndAeroOutMaxVolumeAOA = 0
            If strSoundOutMaxVolumeNEW = "" Then strSoundOutMaxVolumeNEW = 0


            ' LCase makes keyword matching case-insensitive, e.g. "SndAero1AOAChart" reaches the
            ' "sndaero1aoachart" case. Trim removes the spaces Mid left around the comment, e.g.
            ' "# wind " becomes " wind " after Mid and "wind" after Trim.
            strCheck = LCase(strCheck)
            strComment = Trim(strComment)


            ' Sixteen cases: four sound slots, each with a selection keyword plus AOA, speed and G
            ' chart keywords. A keyword that matches no case does nothing and leaves
            ' arrCheck(intLoop) unchanged.
            Select Case strCheck
                Case "sndaero1"
                    ' A non-numeric ID skips every control update, but the line is still marked in
                    ' arrCheck below.
                    If IsNumeric(strSoundID) Then
                        ' And does not short-circuit, so both sides are evaluated; the string ID
                        ' is converted and compared numerically with the item count. Example: with
                        ' 40 items, ID "12" selects the item GetSoundName returns for 12, while ID
                        ' "55" fails the check and the raw text "55" is shown instead. With
                        ' blnSoundTable False the raw number is shown for any ID.
                        If blnSoundTable And Me.cntSoundAero.cboSndAero1.Items.Count >= strSoundID Then
                            Me.cntSoundAero.cboSndAero1.SelectedItem = GetSoundName(strSoundID)
                        Else
                            Me.cntSoundAero.cboSndAero1.Text = strSoundID
                        End If
                        ' Only the four selection keywords use the comment; the chart keywords
                        ' leave it unused.
                        Me.cntSoundAero.txtSndAero1.Text = strComment
                    Else
                    End If
                    ' Set even when the ID was not numeric and nothing was loaded, so arrCheck
                    ' records that the keyword was recognised, not that a value was applied.
                    arrCheck(intLoop) = 1
                Case "sndaero1aoachart"
                    If IsNumeric(strSoundID) Then
                        ' Assigning the string to a NumericUpDown Value converts it to Decimal; a
                        ' number outside the control's Minimum and Maximum throws
                        ' ArgumentOutOfRangeException, which nothing in this method catches, so
                        ' the rest of arrLines would not be read.
                        Me.cntSoundAero.numSndAero1AOAChart.Value = strSoundID

                        ' DataGridView.Item takes the column index first and the row index second,
                        ' so the twelve fields land in row 0, columns 0 to 11, in parse order. The
                        ' grid must already have row 0 and at least twelve columns, or the indexer
                        ' throws.
                        Me.cntSoundAero.dgvSndAero1AOAChart.Item(0, 0).Value = strSndAeroOutMaxVolumeAOA
                        Me.cntSoundAero.dgvSndAero1AOAChart.Item(1, 0).Value = strSoundOutMaxVolumeNEW
                        Me.cntSoundAero.dgvSndAero1AOAChart.Item(2, 0).Value = strSndAeroOutScale
                        Me.cntSoundAero.dgvSndAero1AOAChart.Item(3, 0).Value = strSndAeroOutStandAOA
                        Me.cntSoundAero.dgvSndAero1AOAChart.Item(4, 0).Value = strSndAeroOutStandMaxVolumeAOA

                        Me.cntSoundAero.dgvSndAero1AOAChart.Item(5, 0).Value = strFreqScaleMin
                        Me.cntSoundAero.dgvSndAero1AOAChart.Item(6, 0).Value = strFreqScaleMax
                        Me.cntSoundAero.dgvSndAero1AOAChart.Item(7, 0).Value = strVolumeScaleMin

                        Me.cntSoundAero.dgvSndAero1AOAChart.Item(8, 0).Value = strVolumeScaleMax

                        Me.cntSoundAero.dgvSndAero1AOAChart.Item(9, 0).Value = strAOAVolumeNEW
                        Me.cntSoundAero.dgvSndAero1AOAChart.Item(10, 0).Value = strAOAFreqNEW

                        Me.cntSoundAero.dgvSndAero1AOAChart.Item(11, 0).Value = strNEW
                    Else
                    End If
                    ' Marks the chart line as recognised whether or not the ID was numeric.
                    arrCheck(intLoop) = 1
                ' Same field-to-column layout as the AOA chart, aimed at slot 1's speed chart
                ' controls; the ID again goes to the numeric control, not to a combo box.
                Case "sndaero1speedchart"
                    If IsNumeric(strSoundID) Then
                        Me.cntSoundAero.numSndAero1SpeedChart.Value = strSoundID
                        Me.cntSoundAero.dgvSndAero1SpeedChart.Item(0, 0).Value = strSndAeroOutMaxVolumeAOA
                        Me.cntSoundAero.dgvSndAero1SpeedChart.Item(1, 0).Value = strSoundOutMaxVolumeNEW
                        Me.cntSoundAero.dgvSndAero1SpeedChart.Item(2, 0).Value = strSndAeroOutScale
                        Me.cntSoundAero.dgvSndAero1SpeedChart.Item(3, 0).Value = strSndAeroOutStandAOA
                        Me.cntSoundAero.dgvSndAero1SpeedChart.Item(4, 0).Value = strSndAeroOutStandMaxVolumeAOA

                        Me.cntSoundAero.dgvSndAero1SpeedChart.Item(5, 0).Value = strFreqScaleMin
                        Me.cntSoundAero.dgvSndAero1SpeedChart.Item(6, 0).Value = strFreqScaleMax
                        Me.cntSoundAero.dgvSndAero1SpeedChart.Item(7, 0).Value = strVolumeScaleMin

                        Me.cntSoundAero.dgvSndAero1SpeedChart.Item(8, 0).Value = strVolumeScaleMax

                        Me.cntSoundAero.dgvSndAero1SpeedChart.Item(9, 0).Value = strAOAVolumeNEW
                        Me.cntSoundAero.dgvSndAero1SpeedChart.Item(10, 0).Value = strAOAFreqNEW

                        Me.cntSoundAero.dgvSndAero1SpeedChart.Item(11, 0).Value = strNEW
                    Else
                    End If
                    arrCheck(intLoop) = 1
                ' Same layout once more for slot 1's G chart; the three chart cases differ only in
                ' which controls they write.
                Case "sndaero1gchart"
                    If IsNumeric(strSoundID) Then
                        Me.cntSoundAero.numSndAero1GChart.Value = strSoundID
                        Me.cntSoundAero.dgvSndAero1GChart.Item(0, 0).Value = strSndAeroOutMaxVolumeAOA
                        Me.cntSoundAero.dgvSndAero1GChart.Item(1, 0).Value = strSoundOutMaxVolumeNEW
                        Me.cntSoundAero.dgvSndAero1GChart.Item(2, 0).Value = strSndAeroOutScale
                        Me.cntSoundAero.dgvSndAero1GChart.Item(3, 0).Value = strSndAeroOutStandAOA
                        Me.cntSoundAero.dgvSndAero1GChart.Item(4, 0).Value = strSndAeroOutStandMaxVolumeAOA

                        Me.cntSoundAero.dgvSndAero1GChart.Item(5, 0).Value = strFreqScaleMin
                        Me.cntSoundAero.dgvSndAero1GChart.Item(6, 0).Value = strFreqScaleMax
                        Me.cntSoundAero.dgvSndAero1GChart.Item(7, 0).Value = strVolumeScaleMin

                        Me.cntSoundAero.dgvSndAero1GChart.Item(8, 0).Value = strVolumeScaleMax

                        Me.cntSoundAero.dgvSndAero1GChart.Item(9, 0).Value = strAOAVolumeNEW
                        Me.cntSoundAero.dgvSndAero1GChart.Item(10, 0).Value = strAOAFreqNEW

                        Me.cntSoundAero.dgvSndAero1GChart.Item(11, 0).Value = strNEW
                    Else
                    End If
                    arrCheck(intLoop) = 1
                ' Slot 2 repeats slot 1's four cases with its own controls; any change to the
                ' field order or column layout has to be made in all sixteen cases to keep the
                ' slots consistent.
                Case "sndaero2"
                    If IsNumeric(strSoundID) Then
                        ' Same bound check as slot 1, made against slot 2's own combo box item
                        ' count.
                        If blnSoundTable And Me.cntSoundAero.cboSndAero2.Items.Count >= strSoundID Then
                            Me.cntSoundAero.cboSndAero2.SelectedItem = GetSoundName(strSoundID)
                        Else
                            Me.cntSoundAero.cboSndAero2.Text = strSoundID
                        End If
                        ' The comment goes to slot 2's text box only when the ID is numeric;
                        ' otherwise the box keeps its previous text.
                        Me.cntSoundAero.txtSndAero2.Text = strComment
                    Else
                    End If
                    arrCheck(intLoop) = 1
                ' Slot 2's AOA chart takes the same row 0, columns 0 to 11 layout.
                Case "sndaero2aoachart"
                    If IsNumeric(strSoundID) Then
                        Me.cntSoundAero.numSndAero2AOAChart.Value = strSoundID
                        Me.cntSoundAero.dgvSndAero2AOAChart.Item(0, 0).Value = strSndAeroOutMaxVolumeAOA
                        Me.cntSoundAero.dgvSndAero2AOAChart.Item(1, 0).Value = strSoundOutMaxVolumeNEW
                        Me.cntSoundAero.dgvSndAero2AOAChart.Item(2, 0).Value = strSndAeroOutScale
                        Me.cntSoundAero.dgvSndAero2AOAChart.Item(3, 0).Value = strSndAeroOutStandAOA
                        Me.cntSoundAero.dgvSndAero2AOAChart.Item(4, 0).Value = strSndAeroOutStandMaxVolumeAOA

                        Me.cntSoundAero.dgvSndAero2AOAChart.Item(5, 0).Value = strFreqScaleMin
                        Me.cntSoundAero.dgvSndAero2AOAChart.Item(6, 0).Value = strFreqScaleMax
                        Me.cntSoundAero.dgvSndAero2AOAChart.Item(7, 0).Value = strVolumeScaleMin

                        Me.cntSoundAero.dgvSndAero2AOAChart.Item(8, 0).Value = strVolumeScaleMax

                        Me.cntSoundAero.dgvSndAero2AOAChart.Item(9, 0).Value = strAOAVolumeNEW
                        Me.cntSoundAero.dgvSndAero2AOAChart.Item(10, 0).Value = strAOAFreqNEW

                        Me.cntSoundAero.dgvSndAero2AOAChart.Item(11, 0).Value = strNEW
                    Else
                    End If
                    arrCheck(intLoop) = 1
                ' Slot 2's speed chart, same layout.
                Case "sndaero2speedchart"
                    If IsNumeric(strSoundID) Then
                        Me.cntSoundAero.numSndAero2SpeedChart.Value = strSoundID
                        Me.cntSoundAero.dgvSndAero2SpeedChart.Item(0, 0).Value = strSndAeroOutMaxVolumeAOA
                        Me.cntSoundAero.dgvSndAero2SpeedChart.Item(1, 0).Value = strSoundOutMaxVolumeNEW
                        Me.cntSoundAero.dgvSndAero2SpeedChart.Item(2, 0).Value = strSndAeroOutScale
                        Me.cntSoundAero.dgvSndAero2SpeedChart.Item(3, 0).Value = strSndAeroOutStandAOA
                        Me.cntSoundAero.dgvSndAero2SpeedChart.Item(4, 0).Value = strSndAeroOutStandMaxVolumeAOA

                        Me.cntSoundAero.dgvSndAero2SpeedChart.Item(5, 0).Value = strFreqScaleMin
                        Me.cntSoundAero.dgvSndAero2SpeedChart.Item(6, 0).Value = strFreqScaleMax
                        Me.cntSoundAero.dgvSndAero2SpeedChart.Item(7, 0).Value = strVolumeScaleMin

                        Me.cntSoundAero.dgvSndAero2SpeedChart.Item(8, 0).Value = strVolumeScaleMax

                        Me.cntSoundAero.dgvSndAero2SpeedChart.Item(9, 0).Value = strAOAVolumeNEW
                        Me.cntSoundAero.dgvSndAero2SpeedChart.Item(10, 0).Value = strAOAFreqNEW

                        Me.cntSoundAero.dgvSndAero2SpeedChart.Item(11, 0).Value = strNEW
                    Else
                    End If
                    arrCheck(intLoop) = 1
                ' Slot 2's G chart, same layout.
                Case "sndaero2gchart"
                    If IsNumeric(strSoundID) Then
                        Me.cntSoundAero.numSndAero2GChart.Value = strSoundID
                        Me.cntSoundAero.dgvSndAero2GChart.Item(0, 0).Value = strSndAeroOutMaxVolumeAOA
                        Me.cntSoundAero.dgvSndAero2GChart.Item(1, 0).Value = strSoundOutMaxVolumeNEW
                        Me.cntSoundAero.dgvSndAero2GChart.Item(2, 0).Value = strSndAeroOutScale
                        Me.cntSoundAero.dgvSndAero2GChart.Item(3, 0).Value = strSndAeroOutStandAOA
                        Me.cntSoundAero.dgvSndAero2GChart.Item(4, 0).Value = strSndAeroOutStandMaxVolumeAOA

                        Me.cntSoundAero.dgvSndAero2GChart.Item(5, 0).Value = strFreqScaleMin
                        Me.cntSoundAero.dgvSndAero2GChart.Item(6, 0).Value = strFreqScaleMax
                        Me.cntSoundAero.dgvSndAero2GChart.Item(7, 0).Value = strVolumeScaleMin

                        Me.cntSoundAero.dgvSndAero2GChart.Item(8, 0).Value = strVolumeScaleMax

                        Me.cntSoundAero.dgvSndAero2GChart.Item(9, 0).Value = strAOAVolumeNEW
                        Me.cntSoundAero.dgvSndAero2GChart.Item(10, 0).Value = strAOAFreqNEW

                        Me.cntSoundAero.dgvSndAero2GChart.Item(11, 0).Value = strNEW
                    Else
                    End If
                    arrCheck(intLoop) = 1
                ' Slot 3 follows the same pattern, starting with its selection combo box and
                ' comment text box.
                Case "sndaero3"
                    If IsNumeric(strSoundID) Then
                        ' An ID larger than slot 3's item count, or any ID while blnSoundTable is
                        ' False, is shown as raw text instead of a selected name.
                        If blnSoundTable And Me.cntSoundAero.cboSndAero3.Items.Count >= strSoundID Then
                            Me.cntSoundAero.cboSndAero3.SelectedItem = GetSoundName(strSoundID)
                        Else
                            Me.cntSoundAero.cboSndAero3.Text = strSoundID
                        End If
                        Me.cntSoundAero.txtSndAero3.Text = strComment
                    Else
                    End If
                    arrCheck(intLoop) = 1
                ' Slot 3's AOA chart; as in every chart case, a numeric control value outside its
                ' range throws before any grid cell is written.
                Case "sndaero3aoachart"
                    If IsNumeric(strSoundID) Then
                        Me.cntSoundAero.numSndAero3AOAChart.Value = strSoundID
                        Me.cntSoundAero.dgvSndAero3AOAChart.Item(0, 0).Value = strSndAeroOutMaxVolumeAOA
                        Me.cntSoundAero.dgvSndAero3AOAChart.Item(1, 0).Value = strSoundOutMaxVolumeNEW
                        Me.cntSoundAero.dgvSndAero3AOAChart.Item(2, 0).Value = strSndAeroOutScale
                        Me.cntSoundAero.dgvSndAero3AOAChart.Item(3, 0).Value = strSndAeroOutStandAOA
                        Me.cntSoundAero.dgvSndAero3AOAChart.Item(4, 0).Value = strSndAeroOutStandMaxVolumeAOA

                        Me.cntSoundAero.dgvSndAero3AOAChart.Item(5, 0).Value = strFreqScaleMin
                        Me.cntSoundAero.dgvSndAero3AOAChart.Item(6, 0).Value = strFreqScaleMax
                        Me.cntSoundAero.dgvSndAero3AOAChart.Item(7, 0).Value = strVolumeScaleMin

                        Me.cntSoundAero.dgvSndAero3AOAChart.Item(8, 0).Value = strVolumeScaleMax

                        Me.cntSoundAero.dgvSndAero3AOAChart.Item(9, 0).Value = strAOAVolumeNEW
                        Me.cntSoundAero.dgvSndAero3AOAChart.Item(10, 0).Value = strAOAFreqNEW

                        Me.cntSoundAero.dgvSndAero3AOAChart.Item(11, 0).Value = strNEW
                    Else
                    End If
                    arrCheck(intLoop) = 1
                ' Slot 3's speed chart, same layout.
                Case "sndaero3speedchart"
                    If IsNumeric(strSoundID) Then
                        Me.cntSoundAero.numSndAero3SpeedChart.Value = strSoundID
                        Me.cntSoundAero.dgvSndAero3SpeedChart.Item(0, 0).Value = strSndAeroOutMaxVolumeAOA
                        Me.cntSoundAero.dgvSndAero3SpeedChart.Item(1, 0).Value = strSoundOutMaxVolumeNEW
                        Me.cntSoundAero.dgvSndAero3SpeedChart.Item(2, 0).Value = strSndAeroOutScale
                        Me.cntSoundAero.dgvSndAero3SpeedChart.Item(3, 0).Value = strSndAeroOutStandAOA
                        Me.cntSoundAero.dgvSndAero3SpeedChart.Item(4, 0).Value = strSndAeroOutStandMaxVolumeAOA

                        Me.cntSoundAero.dgvSndAero3SpeedChart.Item(5, 0).Value = strFreqScaleMin
                        Me.cntSoundAero.dgvSndAero3SpeedChart.Item(6, 0).Value = strFreqScaleMax
                        Me.cntSoundAero.dgvSndAero3SpeedChart.Item(7, 0).Value = strVolumeScaleMin

                        Me.cntSoundAero.dgvSndAero3SpeedChart.Item(8, 0).Value = strVolumeScaleMax

                        Me.cntSoundAero.dgvSndAero3SpeedChart.Item(9, 0).Value = strAOAVolumeNEW
                        Me.cntSoundAero.dgvSndAero3SpeedChart.Item(10, 0).Value = strAOAFreqNEW

                        Me.cntSoundAero.dgvSndAero3SpeedChart.Item(11, 0).Value = strNEW
                    Else
                    End If
                    arrCheck(intLoop) = 1
                ' Slot 3's G chart, same layout.
                Case "sndaero3gchart"
                    If IsNumeric(strSoundID) Then
                        Me.cntSoundAero.numSndAero3GChart.Value = strSoundID
                        Me.cntSoundAero.dgvSndAero3GChart.Item(0, 0).Value = strSndAeroOutMaxVolumeAOA
                        Me.cntSoundAero.dgvSndAero3GChart.Item(1, 0).Value = strSoundOutMaxVolumeNEW
                        Me.cntSoundAero.dgvSndAero3GChart.Item(2, 0).Value = strSndAeroOutScale
                        Me.cntSoundAero.dgvSndAero3GChart.Item(3, 0).Value = strSndAeroOutStandAOA
                        Me.cntSoundAero.dgvSndAero3GChart.Item(4, 0).Value = strSndAeroOutStandMaxVolumeAOA

                        Me.cntSoundAero.dgvSndAero3GChart.Item(5, 0).Value = strFreqScaleMin
                        Me.cntSoundAero.dgvSndAero3GChart.Item(6, 0).Value = strFreqScaleMax
                        Me.cntSoundAero.dgvSndAero3GChart.Item(7, 0).Value = strVolumeScaleMin

                        Me.cntSoundAero.dgvSndAero3GChart.Item(8, 0).Value = strVolumeScaleMax

                        Me.cntSoundAero.dgvSndAero3GChart.Item(9, 0).Value = strAOAVolumeNEW
                        Me.cntSoundAero.dgvSndAero3GChart.Item(10, 0).Value = strAOAFreqNEW

                        Me.cntSoundAero.dgvSndAero3GChart.Item(11, 0).Value = strNEW
                    Else
                    End If
                    arrCheck(intLoop) = 1
                ' Slot 4, the last slot, with the same four cases as the others.
                Case "sndaero4"
                    If IsNumeric(strSoundID) Then
                        ' Same bound check against slot 4's combo box item count.
                        If blnSoundTable And Me.cntSoundAero.cboSndAero4.Items.Count >= strSoundID Then
                            Me.cntSoundAero.cboSndAero4.SelectedItem = GetSoundName(strSoundID)
                        Else
                            Me.cntSoundAero.cboSndAero4.Text = strSoundID
                        End If
                        Me.cntSoundAero.txtSndAero4.Text = strComment
                    Else
                    End If
                    arrCheck(intLoop) = 1
                ' Slot 4's AOA chart, same layout.
                Case "sndaero4aoachart"
                    If IsNumeric(strSoundID) Then
                        Me.cntSoundAero.numSndAero4AOAChart.Value = strSoundID
                        Me.cntSoundAero.dgvSndAero4AOAChart.Item(0, 0).Value = strSndAeroOutMaxVolumeAOA
                        Me.cntSoundAero.dgvSndAero4AOAChart.Item(1, 0).Value = strSoundOutMaxVolumeNEW
                        Me.cntSoundAero.dgvSndAero4AOAChart.Item(2, 0).Value = strSndAeroOutScale
                        Me.cntSoundAero.dgvSndAero4AOAChart.Item(3, 0).Value = strSndAeroOutStandAOA
                        Me.cntSoundAero.dgvSndAero4AOAChart.Item(4, 0).Value = strSndAeroOutStandMaxVolumeAOA

                        Me.cntSoundAero.dgvSndAero4AOAChart.Item(5, 0).Value = strFreqScaleMin
                        Me.cntSoundAero.dgvSndAero4AOAChart.Item(6, 0).Value = strFreqScaleMax
                        Me.cntSoundAero.dgvSndAero4AOAChart.Item(7, 0).Value = strVolumeScaleMin

                        Me.cntSoundAero.dgvSndAero4AOAChart.Item(8, 0).Value = strVolumeScaleMax

                        Me.cntSoundAero.dgvSndAero4AOAChart.Item(9, 0).Value = strAOAVolumeNEW
                        Me.cntSoundAero.dgvSndAero4AOAChart.Item(10, 0).Value = strAOAFreqNEW

                        Me.cntSoundAero.dgvSndAero4AOAChart.Item(11, 0).Value = strNEW
                    Else
                    End If
                    arrCheck(intLoop) = 1
                ' Slot 4's speed chart, same layout.
                Case "sndaero4speedchart"
                    If IsNumeric(strSoundID) Then
                        Me.cntSoundAero.numSndAero4SpeedChart.Value = strSoundID
                        Me.cntSoundAero.dgvSndAero4SpeedChart.Item(0, 0).Value = strSndAeroOutMaxVolumeAOA
                        Me.cntSoundAero.dgvSndAero4SpeedChart.Item(1, 0).Value = strSoundOutMaxVolumeNEW
                        Me.cntSoundAero.dgvSndAero4SpeedChart.Item(2, 0).Value = strSndAeroOutScale
                        Me.cntSoundAero.dgvSndAero4SpeedChart.Item(3, 0).Value = strSndAeroOutStandAOA
                        Me.cntSoundAero.dgvSndAero4SpeedChart.Item(4, 0).Value = strSndAeroOutStandMaxVolumeAOA

                        Me.cntSoundAero.dgvSndAero4SpeedChart.Item(5, 0).Value = strFreqScaleMin
                        Me.cntSoundAero.dgvSndAero4SpeedChart.Item(6, 0).Value = strFreqScaleMax
                        Me.cntSoundAero.dgvSndAero4SpeedChart.Item(7, 0).Value = strVolumeScaleMin

                        Me.cntSoundAero.dgvSndAero4SpeedChart.Item(8, 0).Value = strVolumeScaleMax

                        Me.cntSoundAero.dgvSndAero4SpeedChart.Item(9, 0).Value = strAOAVolumeNEW
                        Me.cntSoundAero.dgvSndAero4SpeedChart.Item(10, 0).Value = strAOAFreqNEW

                        Me.cntSoundAero.dgvSndAero4SpeedChart.Item(11, 0).Value = strNEW
                    Else
                    End If
                    arrCheck(intLoop) = 1
                ' Slot 4's G chart, the last recognised keyword.
                Case "sndaero4gchart"
                    If IsNumeric(strSoundID) Then
                        Me.cntSoundAero.numSndAero4GChart.Value = strSoundID
                        Me.cntSoundAero.dgvSndAero4GChart.Item(0, 0).Value = strSndAeroOutMaxVolumeAOA
                        Me.cntSoundAero.dgvSndAero4GChart.Item(1, 0).Value = strSoundOutMaxVolumeNEW
                        Me.cntSoundAero.dgvSndAero4GChart.Item(2, 0).Value = strSndAeroOutScale
                        Me.cntSoundAero.dgvSndAero4GChart.Item(3, 0).Value = strSndAeroOutStandAOA
                        Me.cntSoundAero.dgvSndAero4GChart.Item(4, 0).Value = strSndAeroOutStandMaxVolumeAOA

                        Me.cntSoundAero.dgvSndAero4GChart.Item(5, 0).Value = strFreqScaleMin
                        Me.cntSoundAero.dgvSndAero4GChart.Item(6, 0).Value = strFreqScaleMax
                        Me.cntSoundAero.dgvSndAero4GChart.Item(7, 0).Value = strVolumeScaleMin

                        Me.cntSoundAero.dgvSndAero4GChart.Item(8, 0).Value = strVolumeScaleMax

                        Me.cntSoundAero.dgvSndAero4GChart.Item(9, 0).Value = strAOAVolumeNEW
                        Me.cntSoundAero.dgvSndAero4GChart.Item(10, 0).Value = strAOAFreqNEW

                        Me.cntSoundAero.dgvSndAero4GChart.Item(11, 0).Value = strNEW
                    Else
                    End If
                    ' Like every other case, this marks the line as handled for this index even
                    ' when nothing was written to the controls.
                    arrCheck(intLoop) = 1
            End Select

        Next intLoop

    End Sub

End Class
