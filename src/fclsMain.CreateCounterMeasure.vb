' Builds the counter-measure section of a text output as one string, reading every value from
' controls and dispenser arrays on the cntCounter object. Lines are collected in an array in a
' fixed order: a three-line banner, then the hasEWS, nChaff and nFlare settings, then a flare
' block and a chaff block. Each block is written only when its dispenser count is above zero. A
' block gives the dispenser count, the selected sequence index, and then, for each dispenser from
' 1 up to that count, a position, a vector and a count line. Any non-empty note attached to a
' value is appended after " #", and the collected lines are joined with line breaks to form the
' result.
Option Explicit On

Imports System.IO

Partial Public Class fclsMain
    Inherits Form

    ''' <summary>
    ''' Returns the finished text and does not write it anywhere, so the caller decides where it
    ''' goes. Every output line ends with vbNewLine, including the last one. With both dispenser
    ''' counts at zero the result is six lines: the three banner lines, then hasEWS, nChaff and
    ''' nFlare.
    ''' </summary>
    Private Function CreateCounterMeasure() As String

        ' Holds one output line per slot, filled from index 0 upward. At most 70 lines are
        ' produced: 6 fixed lines, plus 2 + 30 for flares and 2 + 30 for chaff. The 101 slots
        ' created by ReDim strLineTbl(100) therefore cover every case this method can reach.
        Dim strLineTbl() As String
        Dim strOutput As String
        ' These three receive the result of Format, so although they are declared as Object they
        ' carry strings here. They are reused for every Pos and Vec line and carry nothing over
        ' from one line to the next.
        Dim strValStr1 As Object        'value for any value
        Dim strValStr2 As Object        'value for any value
        Dim strValStr3 As Object        'value for any value
        Dim intLineCnt As Integer       'counts lines
        Dim intCnt As Integer           'loop counter

        ' Starts empty so the join loop at the end can append each line with plain concatenation.
        strOutput = ""

        'Resize the line table to a reasonable number of entry's - will be extended later if necessary
        ReDim strLineTbl(100)

        ' intLineCnt serves two purposes. While lines are being added, it is the index of the next
        ' free slot. Once the method finishes, it is the number of lines written.
        intLineCnt = 0


        ' Each line is assigned and then the counter is advanced, so the banner fills slots 0 to 2
        ' and the first setting line lands in slot 3.
        strLineTbl(intLineCnt) = "#-----------------------------------------------------"
        intLineCnt = intLineCnt + 1
        strLineTbl(intLineCnt) = "# Counter measure"
        intLineCnt = intLineCnt + 1
        strLineTbl(intLineCnt) = "#-----------------------------------------------------"
        intLineCnt = intLineCnt + 1

        ' hasEWS is written as 1 or 0 from the check box, never as True or False, so the value
        ' stays numeric in the output.
        If cntCounter.chbhasEWS.Checked = True Then
            strLineTbl(intLineCnt) = "hasEWS 1"
        Else
            strLineTbl(intLineCnt) = "hasEWS 0"
        End If
        ' A note is attached only when the note box has text, separated by a space and #. For
        ' example, a checked box with the note abc gives "hasEWS 1 #abc". The counter is advanced
        ' on the following line, not before this one, because the note must land in the same slot
        ' as its value.
        If cntCounter.txthasEWS.Text <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.txthasEWS.Text

        ' Closes the hasEWS line; nChaff goes into slot 4.
        intLineCnt = intLineCnt + 1
        ' The chaff and flare totals are copied from the label text exactly as displayed. They are
        ' not parsed or reformatted, unlike the dispenser coordinates further down.
        strLineTbl(intLineCnt) = "nChaff " & cntCounter.lblnChaffVal.Text
        If cntCounter.txtnChaff.Text <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.txtnChaff.Text

        intLineCnt = intLineCnt + 1
        ' nFlare follows nChaff in the same form. The order of the three setting lines is fixed
        ' and does not depend on any control.
        strLineTbl(intLineCnt) = "nFlare " & cntCounter.lblnFlareVal.Text
        If cntCounter.txtnFlare.Text <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.txtnFlare.Text


        ' Closes the nFlare line. From here on the pattern changes: each conditional line advances
        ' the counter right after it is written. If the flare block is skipped, the chaff block
        ' starts in the slot this increment leaves free, so no slot is left empty. Example: with
        ' neither block written, intLineCnt ends at 6 and slots 0 to 5 are filled.
        intLineCnt = intLineCnt + 1
        ' The flare block appears only when the label's value is above zero. CDbl converts the
        ' label text using the current culture and throws if the text is not numeric. The label
        ' must therefore hold a number before this method runs.
        If CDbl(cntCounter.lblFlareDispensersVal.Text) > 0 Then

            ' The count is written as the label shows it. Both this text and every threshold test
            ' below come from the same label.
            strLineTbl(intLineCnt) = "FlareDispensers " & cntCounter.lblFlareDispensersVal.Text
            If cntCounter.txtFlareDispensers.Text <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.txtFlareDispensers.Text
            intLineCnt = intLineCnt + 1

            ' Writes the zero-based position of the selected sequence entry, not its text. With no
            ' selection, SelectedIndex is -1 and "FlareSeq -1" is written.
            strLineTbl(intLineCnt) = "FlareSeq " & cntCounter.cboFlareSeq.SelectedIndex
            If cntCounter.txtFlareSeq.Text <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.txtFlareSeq.Text
            intLineCnt = intLineCnt + 1

            ' Dispenser 1 is written when the count is at least 1, which holds for any
            ' whole-number count that passed the test above. Each dispenser gets three lines in
            ' the order Pos, Vec, Count before the next dispenser starts. arrFlares is read from
            ' index 1 upward, so slot 0 of that array is not used by this method.
            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 1 Then
                ' Format with "#0.00" gives at least one digit before the decimal separator and
                ' exactly two after it, using the current culture's separator. For example, 1.5
                ' becomes 1.50 and 0 becomes 0.00.
                strValStr1 = Format(cntCounter.arrFlares(1).PosX, "#0.00")
                strValStr2 = Format(cntCounter.arrFlares(1).PosY, "#0.00")
                strValStr3 = Format(cntCounter.arrFlares(1).PosZ, "#0.00")
                ' The three coordinates follow the key, separated by single spaces, e.g.
                ' "FlarePos1 1.50 0.00 -2.25".
                strLineTbl(intLineCnt) = "FlarePos1 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                ' Pos, Vec and Count each have their own note field on the dispenser entry, so a
                ' note set on one of them never appears on the others.
                If cntCounter.arrFlares(1).PosComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(1).PosComm
                intLineCnt = intLineCnt + 1
            End If

            ' The vector line uses the same formatting and spacing as the position line, but reads
            ' the Vec fields and the VecComm note.
            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 1 Then
                strValStr1 = Format(cntCounter.arrFlares(1).VecX, "#0.00")
                strValStr2 = Format(cntCounter.arrFlares(1).VecY, "#0.00")
                strValStr3 = Format(cntCounter.arrFlares(1).VecZ, "#0.00")
                strLineTbl(intLineCnt) = "FlareVec1 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrFlares(1).VecComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(1).VecComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 1 Then
                ' Count is concatenated without Format, so it appears in its default string form
                ' rather than with two decimals.
                strLineTbl(intLineCnt) = "FlareCount1 " & cntCounter.arrFlares(1).Count
                If cntCounter.arrFlares(1).CountComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(1).CountComm
                intLineCnt = intLineCnt + 1
            End If

            ' The same three lines repeat for dispensers 2 through 10, each group guarded by its
            ' own threshold. Trace for a count of 3: the groups for 1, 2 and 3 are written and the
            ' tests for 4 to 10 fail, giving 2 + 9 = 11 flare lines. A fractional count such as
            ' 2.5 passes the tests for 1 and 2 only, while the FlareDispensers line still shows
            ' 2.5.
            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 2 Then
                strValStr1 = Format(cntCounter.arrFlares(2).PosX, "#0.00")
                strValStr2 = Format(cntCounter.arrFlares(2).PosY, "#0.00")
                strValStr3 = Format(cntCounter.arrFlares(2).PosZ, "#0.00")
                strLineTbl(intLineCnt) = "FlarePos2 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrFlares(2).PosComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(2).PosComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 2 Then
                strValStr1 = Format(cntCounter.arrFlares(2).VecX, "#0.00")
                strValStr2 = Format(cntCounter.arrFlares(2).VecY, "#0.00")
                strValStr3 = Format(cntCounter.arrFlares(2).VecZ, "#0.00")
                strLineTbl(intLineCnt) = "FlareVec2 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrFlares(2).VecComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(2).VecComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 2 Then
                strLineTbl(intLineCnt) = "FlareCount2 " & cntCounter.arrFlares(2).Count
                If cntCounter.arrFlares(2).CountComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(2).CountComm
                intLineCnt = intLineCnt + 1
            End If

            ' Each key carries the dispenser number as a suffix, so FlarePos3, FlareVec3 and
            ' FlareCount3 are all read from arrFlares(3).
            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 3 Then
                strValStr1 = Format(cntCounter.arrFlares(3).PosX, "#0.00")
                strValStr2 = Format(cntCounter.arrFlares(3).PosY, "#0.00")
                strValStr3 = Format(cntCounter.arrFlares(3).PosZ, "#0.00")
                strLineTbl(intLineCnt) = "FlarePos3 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrFlares(3).PosComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(3).PosComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 3 Then
                strValStr1 = Format(cntCounter.arrFlares(3).VecX, "#0.00")
                strValStr2 = Format(cntCounter.arrFlares(3).VecY, "#0.00")
                strValStr3 = Format(cntCounter.arrFlares(3).VecZ, "#0.00")
                strLineTbl(intLineCnt) = "FlareVec3 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrFlares(3).VecComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(3).VecComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 3 Then
                strLineTbl(intLineCnt) = "FlareCount3 " & cntCounter.arrFlares(3).Count
                If cntCounter.arrFlares(3).CountComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(3).CountComm
                intLineCnt = intLineCnt + 1
            End If

            ' The guards test only a lower bound, so groups are always written in ascending order
            ' with no gaps. Dispenser 4 cannot appear unless 1 to 3 were written before it.
            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 4 Then
                strValStr1 = Format(cntCounter.arrFlares(4).PosX, "#0.00")
                strValStr2 = Format(cntCounter.arrFlares(4).PosY, "#0.00")
                strValStr3 = Format(cntCounter.arrFlares(4).PosZ, "#0.00")
                strLineTbl(intLineCnt) = "FlarePos4 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrFlares(4).PosComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(4).PosComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 4 Then
                strValStr1 = Format(cntCounter.arrFlares(4).VecX, "#0.00")
                strValStr2 = Format(cntCounter.arrFlares(4).VecY, "#0.00")
                strValStr3 = Format(cntCounter.arrFlares(4).VecZ, "#0.00")
                strLineTbl(intLineCnt) = "FlareVec4 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrFlares(4).VecComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(4).VecComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 4 Then
                strLineTbl(intLineCnt) = "FlareCount4 " & cntCounter.arrFlares(4).Count
                If cntCounter.arrFlares(4).CountComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(4).CountComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 5 Then
                strValStr1 = Format(cntCounter.arrFlares(5).PosX, "#0.00")
                strValStr2 = Format(cntCounter.arrFlares(5).PosY, "#0.00")
                strValStr3 = Format(cntCounter.arrFlares(5).PosZ, "#0.00")
                strLineTbl(intLineCnt) = "FlarePos5 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrFlares(5).PosComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(5).PosComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 5 Then
                strValStr1 = Format(cntCounter.arrFlares(5).VecX, "#0.00")
                strValStr2 = Format(cntCounter.arrFlares(5).VecY, "#0.00")
                strValStr3 = Format(cntCounter.arrFlares(5).VecZ, "#0.00")
                strLineTbl(intLineCnt) = "FlareVec5 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrFlares(5).VecComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(5).VecComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 5 Then
                strLineTbl(intLineCnt) = "FlareCount5 " & cntCounter.arrFlares(5).Count
                If cntCounter.arrFlares(5).CountComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(5).CountComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 6 Then
                strValStr1 = Format(cntCounter.arrFlares(6).PosX, "#0.00")
                strValStr2 = Format(cntCounter.arrFlares(6).PosY, "#0.00")
                strValStr3 = Format(cntCounter.arrFlares(6).PosZ, "#0.00")
                strLineTbl(intLineCnt) = "FlarePos6 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrFlares(6).PosComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(6).PosComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 6 Then
                strValStr1 = Format(cntCounter.arrFlares(6).VecX, "#0.00")
                strValStr2 = Format(cntCounter.arrFlares(6).VecY, "#0.00")
                strValStr3 = Format(cntCounter.arrFlares(6).VecZ, "#0.00")
                strLineTbl(intLineCnt) = "FlareVec6 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrFlares(6).VecComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(6).VecComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 6 Then
                strLineTbl(intLineCnt) = "FlareCount6 " & cntCounter.arrFlares(6).Count
                If cntCounter.arrFlares(6).CountComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(6).CountComm
                intLineCnt = intLineCnt + 1
            End If

            ' The position, vector and count lines of a group share one threshold, so a group is
            ' written whole or not at all.
            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 7 Then
                strValStr1 = Format(cntCounter.arrFlares(7).PosX, "#0.00")
                strValStr2 = Format(cntCounter.arrFlares(7).PosY, "#0.00")
                strValStr3 = Format(cntCounter.arrFlares(7).PosZ, "#0.00")
                strLineTbl(intLineCnt) = "FlarePos7 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrFlares(7).PosComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(7).PosComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 7 Then
                strValStr1 = Format(cntCounter.arrFlares(7).VecX, "#0.00")
                strValStr2 = Format(cntCounter.arrFlares(7).VecY, "#0.00")
                strValStr3 = Format(cntCounter.arrFlares(7).VecZ, "#0.00")
                strLineTbl(intLineCnt) = "FlareVec7 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrFlares(7).VecComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(7).VecComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 7 Then
                strLineTbl(intLineCnt) = "FlareCount7 " & cntCounter.arrFlares(7).Count
                If cntCounter.arrFlares(7).CountComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(7).CountComm
                intLineCnt = intLineCnt + 1
            End If

            ' Counts above 10 write the same ten groups as a count of 10. Only the FlareDispensers
            ' line shows the larger value.
            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 8 Then
                strValStr1 = Format(cntCounter.arrFlares(8).PosX, "#0.00")
                strValStr2 = Format(cntCounter.arrFlares(8).PosY, "#0.00")
                strValStr3 = Format(cntCounter.arrFlares(8).PosZ, "#0.00")
                strLineTbl(intLineCnt) = "FlarePos8 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrFlares(8).PosComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(8).PosComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 8 Then
                strValStr1 = Format(cntCounter.arrFlares(8).VecX, "#0.00")
                strValStr2 = Format(cntCounter.arrFlares(8).VecY, "#0.00")
                strValStr3 = Format(cntCounter.arrFlares(8).VecZ, "#0.00")
                strLineTbl(intLineCnt) = "FlareVec8 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrFlares(8).VecComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(8).VecComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 8 Then
                strLineTbl(intLineCnt) = "FlareCount8 " & cntCounter.arrFlares(8).Count
                If cntCounter.arrFlares(8).CountComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(8).CountComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 9 Then
                strValStr1 = Format(cntCounter.arrFlares(9).PosX, "#0.00")
                strValStr2 = Format(cntCounter.arrFlares(9).PosY, "#0.00")
                strValStr3 = Format(cntCounter.arrFlares(9).PosZ, "#0.00")
                strLineTbl(intLineCnt) = "FlarePos9 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrFlares(9).PosComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(9).PosComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 9 Then
                strValStr1 = Format(cntCounter.arrFlares(9).VecX, "#0.00")
                strValStr2 = Format(cntCounter.arrFlares(9).VecY, "#0.00")
                strValStr3 = Format(cntCounter.arrFlares(9).VecZ, "#0.00")
                strLineTbl(intLineCnt) = "FlareVec9 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrFlares(9).VecComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(9).VecComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 9 Then
                strLineTbl(intLineCnt) = "FlareCount9 " & cntCounter.arrFlares(9).Count
                If cntCounter.arrFlares(9).CountComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(9).CountComm
                intLineCnt = intLineCnt + 1
            End If

            ' The tenth group is the last one. arrFlares is read at indexes up to 10, so it needs
            ' entries through index 10 whenever the count reaches 10.
            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 10 Then
                strValStr1 = Format(cntCounter.arrFlares(10).PosX, "#0.00")
                strValStr2 = Format(cntCounter.arrFlares(10).PosY, "#0.00")
                strValStr3 = Format(cntCounter.arrFlares(10).PosZ, "#0.00")
                strLineTbl(intLineCnt) = "FlarePos10 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrFlares(10).PosComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(10).PosComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 10 Then
                strValStr1 = Format(cntCounter.arrFlares(10).VecX, "#0.00")
                strValStr2 = Format(cntCounter.arrFlares(10).VecY, "#0.00")
                strValStr3 = Format(cntCounter.arrFlares(10).VecZ, "#0.00")
                strLineTbl(intLineCnt) = "FlareVec10 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrFlares(10).VecComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(10).VecComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblFlareDispensersVal.Text) >= 10 Then
                strLineTbl(intLineCnt) = "FlareCount10 " & cntCounter.arrFlares(10).Count
                If cntCounter.arrFlares(10).CountComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrFlares(10).CountComm
                intLineCnt = intLineCnt + 1
            End If
        End If


        ' The chaff block is tested independently of the flare block, so either, both or neither
        ' may appear. It starts in whatever slot the flare block left free, which is directly
        ' after nFlare when no flare lines were written.
        If CDbl(cntCounter.lblChaffDispensersVal.Text) > 0 Then

            ' As with flares, the dispenser count is written as the label text. That same text
            ' drives every threshold test in this block.
            strLineTbl(intLineCnt) = "ChaffDispensers " & cntCounter.lblChaffDispensersVal.Text
            If cntCounter.txtChaffDispensers.Text <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.txtChaffDispensers.Text
            intLineCnt = intLineCnt + 1

            ' The selected sequence index is written as a number, -1 when nothing is selected,
            ' matching FlareSeq.
            strLineTbl(intLineCnt) = "ChaffSeq " & cntCounter.cboChaffSeq.SelectedIndex
            If cntCounter.txtChaffSeq.Text <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.txtChaffSeq.Text
            intLineCnt = intLineCnt + 1

            ' The chaff dispenser groups mirror the flare ones field for field. They read
            ' arrChaffs from index 1 and write Pos, Vec and Count for each dispenser in turn.
            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 1 Then
                strValStr1 = Format(cntCounter.arrChaffs(1).PosX, "#0.00")
                strValStr2 = Format(cntCounter.arrChaffs(1).PosY, "#0.00")
                strValStr3 = Format(cntCounter.arrChaffs(1).PosZ, "#0.00")
                ' The coordinates use the same two-decimal, culture-dependent formatting as the
                ' flare positions.
                strLineTbl(intLineCnt) = "ChaffPos1 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrChaffs(1).PosComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(1).PosComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 1 Then
                strValStr1 = Format(cntCounter.arrChaffs(1).VecX, "#0.00")
                strValStr2 = Format(cntCounter.arrChaffs(1).VecY, "#0.00")
                strValStr3 = Format(cntCounter.arrChaffs(1).VecZ, "#0.00")
                strLineTbl(intLineCnt) = "ChaffVec1 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrChaffs(1).VecComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(1).VecComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 1 Then
                ' The chaff count is written unformatted, like the flare counts.
                strLineTbl(intLineCnt) = "ChaffCount1 " & cntCounter.arrChaffs(1).Count
                If cntCounter.arrChaffs(1).CountComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(1).CountComm
                intLineCnt = intLineCnt + 1
            End If

            ' Dispenser 2 and each later group appear only when the count reaches that group's
            ' number. A count of 2, for example, yields 2 + 6 = 8 chaff lines.
            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 2 Then
                strValStr1 = Format(cntCounter.arrChaffs(2).PosX, "#0.00")
                strValStr2 = Format(cntCounter.arrChaffs(2).PosY, "#0.00")
                strValStr3 = Format(cntCounter.arrChaffs(2).PosZ, "#0.00")
                strLineTbl(intLineCnt) = "ChaffPos2 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrChaffs(2).PosComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(2).PosComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 2 Then
                strValStr1 = Format(cntCounter.arrChaffs(2).VecX, "#0.00")
                strValStr2 = Format(cntCounter.arrChaffs(2).VecY, "#0.00")
                strValStr3 = Format(cntCounter.arrChaffs(2).VecZ, "#0.00")
                strLineTbl(intLineCnt) = "ChaffVec2 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrChaffs(2).VecComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(2).VecComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 2 Then
                strLineTbl(intLineCnt) = "ChaffCount2 " & cntCounter.arrChaffs(2).Count
                If cntCounter.arrChaffs(2).CountComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(2).CountComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 3 Then
                strValStr1 = Format(cntCounter.arrChaffs(3).PosX, "#0.00")
                strValStr2 = Format(cntCounter.arrChaffs(3).PosY, "#0.00")
                strValStr3 = Format(cntCounter.arrChaffs(3).PosZ, "#0.00")
                strLineTbl(intLineCnt) = "ChaffPos3 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrChaffs(3).PosComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(3).PosComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 3 Then
                strValStr1 = Format(cntCounter.arrChaffs(3).VecX, "#0.00")
                strValStr2 = Format(cntCounter.arrChaffs(3).VecY, "#0.00")
                strValStr3 = Format(cntCounter.arrChaffs(3).VecZ, "#0.00")
                strLineTbl(intLineCnt) = "ChaffVec3 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrChaffs(3).VecComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(3).VecComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 3 Then
                strLineTbl(intLineCnt) = "ChaffCount3 " & cntCounter.arrChaffs(3).Count
                If cntCounter.arrChaffs(3).CountComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(3).CountComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 4 Then
                strValStr1 = Format(cntCounter.arrChaffs(4).PosX, "#0.00")
                strValStr2 = Format(cntCounter.arrChaffs(4).PosY, "#0.00")
                strValStr3 = Format(cntCounter.arrChaffs(4).PosZ, "#0.00")
                strLineTbl(intLineCnt) = "ChaffPos4 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrChaffs(4).PosComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(4).PosComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 4 Then
                strValStr1 = Format(cntCounter.arrChaffs(4).VecX, "#0.00")
                strValStr2 = Format(cntCounter.arrChaffs(4).VecY, "#0.00")
                strValStr3 = Format(cntCounter.arrChaffs(4).VecZ, "#0.00")
                strLineTbl(intLineCnt) = "ChaffVec4 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrChaffs(4).VecComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(4).VecComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 4 Then
                strLineTbl(intLineCnt) = "ChaffCount4 " & cntCounter.arrChaffs(4).Count
                If cntCounter.arrChaffs(4).CountComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(4).CountComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 5 Then
                strValStr1 = Format(cntCounter.arrChaffs(5).PosX, "#0.00")
                strValStr2 = Format(cntCounter.arrChaffs(5).PosY, "#0.00")
                strValStr3 = Format(cntCounter.arrChaffs(5).PosZ, "#0.00")
                strLineTbl(intLineCnt) = "ChaffPos5 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrChaffs(5).PosComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(5).PosComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 5 Then
                strValStr1 = Format(cntCounter.arrChaffs(5).VecX, "#0.00")
                strValStr2 = Format(cntCounter.arrChaffs(5).VecY, "#0.00")
                strValStr3 = Format(cntCounter.arrChaffs(5).VecZ, "#0.00")
                strLineTbl(intLineCnt) = "ChaffVec5 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrChaffs(5).VecComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(5).VecComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 5 Then
                strLineTbl(intLineCnt) = "ChaffCount5 " & cntCounter.arrChaffs(5).Count
                If cntCounter.arrChaffs(5).CountComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(5).CountComm
                intLineCnt = intLineCnt + 1
            End If

            ' Each group is written independently of the flare block, so a chaff dispenser number
            ' may repeat one already used by a flare dispenser without conflict; the keys differ
            ' by prefix.
            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 6 Then
                strValStr1 = Format(cntCounter.arrChaffs(6).PosX, "#0.00")
                strValStr2 = Format(cntCounter.arrChaffs(6).PosY, "#0.00")
                strValStr3 = Format(cntCounter.arrChaffs(6).PosZ, "#0.00")
                strLineTbl(intLineCnt) = "ChaffPos6 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrChaffs(6).PosComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(6).PosComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 6 Then
                strValStr1 = Format(cntCounter.arrChaffs(6).VecX, "#0.00")
                strValStr2 = Format(cntCounter.arrChaffs(6).VecY, "#0.00")
                strValStr3 = Format(cntCounter.arrChaffs(6).VecZ, "#0.00")
                strLineTbl(intLineCnt) = "ChaffVec6 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrChaffs(6).VecComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(6).VecComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 6 Then
                strLineTbl(intLineCnt) = "ChaffCount6 " & cntCounter.arrChaffs(6).Count
                If cntCounter.arrChaffs(6).CountComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(6).CountComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 7 Then
                strValStr1 = Format(cntCounter.arrChaffs(7).PosX, "#0.00")
                strValStr2 = Format(cntCounter.arrChaffs(7).PosY, "#0.00")
                strValStr3 = Format(cntCounter.arrChaffs(7).PosZ, "#0.00")
                strLineTbl(intLineCnt) = "ChaffPos7 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrChaffs(7).PosComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(7).PosComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 7 Then
                strValStr1 = Format(cntCounter.arrChaffs(7).VecX, "#0.00")
                strValStr2 = Format(cntCounter.arrChaffs(7).VecY, "#0.00")
                strValStr3 = Format(cntCounter.arrChaffs(7).VecZ, "#0.00")
                strLineTbl(intLineCnt) = "ChaffVec7 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrChaffs(7).VecComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(7).VecComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 7 Then
                strLineTbl(intLineCnt) = "ChaffCount7 " & cntCounter.arrChaffs(7).Count
                If cntCounter.arrChaffs(7).CountComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(7).CountComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 8 Then
                strValStr1 = Format(cntCounter.arrChaffs(8).PosX, "#0.00")
                strValStr2 = Format(cntCounter.arrChaffs(8).PosY, "#0.00")
                strValStr3 = Format(cntCounter.arrChaffs(8).PosZ, "#0.00")
                strLineTbl(intLineCnt) = "ChaffPos8 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrChaffs(8).PosComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(8).PosComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 8 Then
                strValStr1 = Format(cntCounter.arrChaffs(8).VecX, "#0.00")
                strValStr2 = Format(cntCounter.arrChaffs(8).VecY, "#0.00")
                strValStr3 = Format(cntCounter.arrChaffs(8).VecZ, "#0.00")
                strLineTbl(intLineCnt) = "ChaffVec8 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrChaffs(8).VecComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(8).VecComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 8 Then
                strLineTbl(intLineCnt) = "ChaffCount8 " & cntCounter.arrChaffs(8).Count
                If cntCounter.arrChaffs(8).CountComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(8).CountComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 9 Then
                strValStr1 = Format(cntCounter.arrChaffs(9).PosX, "#0.00")
                strValStr2 = Format(cntCounter.arrChaffs(9).PosY, "#0.00")
                strValStr3 = Format(cntCounter.arrChaffs(9).PosZ, "#0.00")
                strLineTbl(intLineCnt) = "ChaffPos9 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrChaffs(9).PosComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(9).PosComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 9 Then
                strValStr1 = Format(cntCounter.arrChaffs(9).VecX, "#0.00")
                strValStr2 = Format(cntCounter.arrChaffs(9).VecY, "#0.00")
                strValStr3 = Format(cntCounter.arrChaffs(9).VecZ, "#0.00")
                strLineTbl(intLineCnt) = "ChaffVec9 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrChaffs(9).VecComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(9).VecComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 9 Then
                strLineTbl(intLineCnt) = "ChaffCount9 " & cntCounter.arrChaffs(9).Count
                If cntCounter.arrChaffs(9).CountComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(9).CountComm
                intLineCnt = intLineCnt + 1
            End If

            ' The tenth group is the last. arrChaffs is read at indexes up to 10, so it needs
            ' entries through index 10 whenever the count reaches 10.
            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 10 Then
                strValStr1 = Format(cntCounter.arrChaffs(10).PosX, "#0.00")
                strValStr2 = Format(cntCounter.arrChaffs(10).PosY, "#0.00")
                strValStr3 = Format(cntCounter.arrChaffs(10).PosZ, "#0.00")
                strLineTbl(intLineCnt) = "ChaffPos10 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrChaffs(10).PosComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(10).PosComm
                intLineCnt = intLineCnt + 1
            End If

            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 10 Then
                strValStr1 = Format(cntCounter.arrChaffs(10).VecX, "#0.00")
                strValStr2 = Format(cntCounter.arrChaffs(10).VecY, "#0.00")
                strValStr3 = Format(cntCounter.arrChaffs(10).VecZ, "#0.00")
                strLineTbl(intLineCnt) = "ChaffVec10 " & strValStr1 & " " & strValStr2 & " " & strValStr3
                If cntCounter.arrChaffs(10).VecComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(10).VecComm
                intLineCnt = intLineCnt + 1
            End If

            ' After this group, intLineCnt equals the number of lines written. With 3 flare
            ' dispensers and 2 chaff dispensers it is 6 + 11 + 8 = 25.
            If CDbl(cntCounter.lblChaffDispensersVal.Text) >= 10 Then
                strLineTbl(intLineCnt) = "ChaffCount10 " & cntCounter.arrChaffs(10).Count
                If cntCounter.arrChaffs(10).CountComm <> "" Then strLineTbl(intLineCnt) += " #" & cntCounter.arrChaffs(10).CountComm
                intLineCnt = intLineCnt + 1
            End If

        End If

        'Resize the line table to the actual number of entry's
        ReDim Preserve strLineTbl(intLineCnt - 1)

        'Put all File lines together
        '------------------------------
        For intCnt = 0 To intLineCnt - 1

            ' Lines are joined in slot order with vbNewLine after each one, so the result ends
            ' with a line break. The ReDim Preserve above keeps exactly the filled slots 0 to
            ' intLineCnt - 1 and drops the unused tail of the 101-slot table, so the loop bound
            ' and the array size agree.
            strOutput = strOutput & strLineTbl(intCnt) & vbNewLine

        Next

        ' Assigning to the function name sets the return value. The string is returned as built,
        ' including the trailing line break after the last line.
        CreateCounterMeasure = strOutput

    End Function


End Class
