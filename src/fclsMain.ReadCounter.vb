' Loads settings from the text lines in arrLines into the cntCounter control. Each line is split
' word by word, and its first word is lowercased and matched against a fixed set of keywords. The
' values and any trailing '#' comment then go to cntCounter's check box, number boxes and combo
' boxes, or to the numbered entries of arrFlares and arrChaffs. Every line with a recognized
' keyword sets its slot in arrCheck to 1. When a keyword appears on more than one line, the last
' line wins. FillFlares and FillChaffs run once after all lines have been read.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing. It reads arrLines and writes to arrCheck and
    ''' cntCounter, so arrLines must be filled before it is called.
    ''' </summary>
    Private Sub ReadCounter()
        Dim IsComment As Boolean
        Dim FirstChar As String
        Dim Comment As String
        FirstChar = ""
        Comment = ""
        IsComment = False

        ' An empty arrLines makes the loop run zero times, and cntCounter then only receives the
        ' two calls that follow the loop.
        For i As Integer = 0 To arrLines.Length - 1
            ' Comment is cleared for each line, so a comment from an earlier line never lands on a
            ' later line that has no comment of its own.
            Comment = ""
            Dim Line As String = arrLines(i)
            ' Mid with start 1 and length 1 returns an empty string for an empty line instead of
            ' throwing, so blank lines reach the keyword match without an error.
            FirstChar = Mid(Line, 1, 1)
            If FirstChar = "#" Then
                IsComment = True
            Else
                IsComment = False
            End If
            ' Word1 is the keyword and X1 the first value. Each FirstWord and CutFirstWord pair
            ' takes one word and leaves the rest in Line, so the order of these steps decides
            ' which word lands in which variable.
            Dim Word1 As String = FirstWord(Line)
            Line = CutFirstWord(Line)
            Dim X1 As String = FirstWord(Line) ' var for X
            Line = CutFirstWord(Line)
            ' After each word is cut, a remainder that starts with '#' becomes the comment,
            ' without the '#'. Mid with a length of the whole line simply stops at the end of the
            ' string. Example: if the remainder after X1 is "# spare load", Comment becomes "
            ' spare load", which is trimmed later to "spare load".
            FirstChar = Mid(Line, 1, 1)
            If FirstChar = "#" Then
                Comment = Mid(Line, 2, Line.Length)
            End If
            Dim Y1 As String = FirstWord(Line) 'var for Y
            Line = CutFirstWord(Line)
            FirstChar = Mid(Line, 1, 1)
            If FirstChar = "#" Then
                Comment = Mid(Line, 2, Line.Length)
            End If
            Dim Z1 As String = FirstWord(Line) 'var for Z
            Line = CutFirstWord(Line)
            FirstChar = Mid(Line, 1, 1)
            If FirstChar = "#" Then
                Comment = Mid(Line, 2, Line.Length)
            End If
            ' The same cut-and-check step repeats up to eight words past the keyword. This way a
            ' '#' comment is picked up whether it follows one value or several.
            Dim W1 As String = FirstWord(Line)
            Line = CutFirstWord(Line)
            FirstChar = Mid(Line, 1, 1)
            If FirstChar = "#" Then
                Comment = Mid(Line, 2, Line.Length)
            End If
            Dim X2 As String = FirstWord(Line)
            Line = CutFirstWord(Line)
            FirstChar = Mid(Line, 1, 1)
            If FirstChar = "#" Then
                Comment = Mid(Line, 2, Line.Length)
            End If
            Dim Y2 As String = FirstWord(Line)
            Line = CutFirstWord(Line)
            FirstChar = Mid(Line, 1, 1)
            If FirstChar = "#" Then
                Comment = Mid(Line, 2, Line.Length)
            End If
            Dim Z2 As String = FirstWord(Line)
            Line = CutFirstWord(Line)
            FirstChar = Mid(Line, 1, 1)
            If FirstChar = "#" Then
                Comment = Mid(Line, 2, Line.Length)
            End If
            Dim W2 As String = FirstWord(Line)
            Line = CutFirstWord(Line)
            FirstChar = Mid(Line, 1, 1)
            If FirstChar = "#" Then
                Comment = Mid(Line, 2, Line.Length)
            End If

            ' When Y1 is empty or starts with '#', nothing after it counts as a value. Y1 becomes
            ' the string "0", and Z1 is cleared so that the next check also sets it to "0".
            ' Example: X1 = "1.5" with Y1 = "#left" gives Y1 = "0" and Z1 = "0", whatever Z1 held.
            ' X1 = "1" with Y1 = "2" and no third word keeps Y1 and sets only Z1 to "0".
            If Y1 = "" Or Mid(Y1, 1, 1) = "#" Then
                Y1 = 0
                Z1 = ""
            End If
            If Z1 = "" Or Mid(Z1, 1, 1) = "#" Then
                Z1 = 0
            End If
            ' Lowercasing makes keyword matching case-insensitive: "NChaff", "nchaff" and "NCHAFF"
            ' all reach the same case. Trim removes the space usually left right after the '#'.
            Word1 = LCase(Word1)
            Comment = Trim(Comment)
            ' A keyword that matches no case leaves arrCheck(i) as it was. Each handled case sets
            ' arrCheck(i) to 1 even when its value is rejected as non-numeric.
            Select Case Word1
                Case "hasews"
                    ' A non-numeric X1 leaves the check box and its comment text unchanged, but
                    ' the line still counts as handled below.
                    If IsNumeric(X1) Then
                        ' This is a string comparison, so only the exact text "1" checks the box.
                        ' Values such as "1.0" or "01" pass IsNumeric but uncheck it.
                        If X1 = "1" Then
                            cntCounter.chbhasEWS.Checked = True
                        Else
                            cntCounter.chbhasEWS.Checked = False
                        End If
                        cntCounter.txthasEWS.Text = Comment
                    End If
                    ' Marks line i as handled. arrCheck is indexed the same way as arrLines, so it
                    ' must have at least as many entries.
                    arrCheck(i) = 1
                Case "nchaff"
                    If IsNumeric(X1) Then
                        ' Out-of-range amounts are clamped with a warning rather than rejected.
                        ' Example: -5 becomes 0 and 1500 becomes 1200, each with its own message
                        ' box. A value of 600 goes to the box unchanged. The message box waits for
                        ' the user before the next line is read.
                        If CDbl(X1) < 0 Then
                            cntCounter.numNChaff.Value = 0
                            MessageBox.Show("Chaff amount lower than zero not possible." & vbNewLine &
                                            "Changed to zero.", "Warning", MessageBoxButtons.OK)
                        ElseIf CDbl(X1) > 1200 Then
                            cntCounter.numNChaff.Value = 1200
                            MessageBox.Show("Chaff amount higer than 1200 not allowed." & vbNewLine &
                                            "Changed to 1200.", "Warning", MessageBoxButtons.OK)
                        Else
                            cntCounter.numNChaff.Value = CDec(X1)
                        End If
                        ' The comment is stored whether or not the amount was clamped, but only
                        ' when X1 is numeric.
                        cntCounter.txtnChaff.Text = Comment
                    End If
                    arrCheck(i) = 1
                Case "nflare"
                    If IsNumeric(X1) Then
                        ' Uses the same limits of 0 and 1200 and the same kind of warning as the
                        ' chaff amount, applied to the flare box. A file that repeats an
                        ' out-of-range nflare line shows one warning for each occurrence.
                        If CDbl(X1) < 0 Then
                            cntCounter.numNFlare.Value = 0
                            MessageBox.Show("Flare amount lower than zero not possible." & vbNewLine &
                                                                "Changed to zero.", "Warning", MessageBoxButtons.OK)
                        ElseIf CDbl(X1) > 1200 Then
                            cntCounter.numNFlare.Value = 1200
                            MessageBox.Show("Flare amount higer than 1200 not allowed." & vbNewLine &
                                            "Changed to 1200.", "Warning", MessageBoxButtons.OK)
                        Else
                            cntCounter.numNFlare.Value = CDec(X1)
                        End If
                        cntCounter.txtnFlare.Text = Comment
                    End If
                    arrCheck(i) = 1
                Case "flaredispensers"
                    If IsNumeric(X1) Then
                        ' Unlike the chaff and flare amounts, the value is held to the number
                        ' box's own limits without a warning.
                        cntCounter.numFlareDispensers.Value = Math.Min(Math.Max(CDec(X1), cntCounter.numFlareDispensers.Minimum), cntCounter.numFlareDispensers.Maximum)
                        cntCounter.txtFlareDispensers.Text = Comment
                    End If
                    arrCheck(i) = 1
                Case "flareseq"
                    If IsNumeric(X1) Then
                        ' CDbl lets "2.0" count as 2, and CInt then maps it to index 2. Any other
                        ' number, such as 1.5 or 3, shows a warning and falls back to index 0. The
                        ' comment is stored in both branches.
                        If CDbl(X1) = 0 Or CDbl(X1) = 1 Or CDbl(X1) = 2 Then
                            cntCounter.cboFlareSeq.SelectedIndex = CInt(X1)
                        Else
                            MessageBox.Show("Flare Sequence = " & X1 & " not correct!" & vbNewLine &
                                            "Changed to 0 - alternating", "Warning", MessageBoxButtons.OK)
                            cntCounter.cboFlareSeq.SelectedIndex = 0
                        End If
                        cntCounter.txtFlareSeq.Text = Comment
                    End If
                    arrCheck(i) = 1
                ' Each of the ten flarepos keywords writes into its own entry of arrFlares, chosen
                ' by the number in the keyword. A repeated keyword overwrites the earlier values
                ' and comment of that entry.
                Case "flarepos1"
                    If IsNumeric(X1) Then
                        ' Only X1 is checked as numeric. Y1 and Z1 are stored as read, or as "0"
                        ' if the defaulting above replaced them. Because the keywords use indices
                        ' 1 through 10, arrFlares must hold entries at those indices.
                        cntCounter.arrFlares(1).PosX = X1
                        cntCounter.arrFlares(1).PosY = Y1
                        cntCounter.arrFlares(1).PosZ = Z1
                        cntCounter.arrFlares(1).PosComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarepos2"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(2).PosX = X1
                        cntCounter.arrFlares(2).PosY = Y1
                        cntCounter.arrFlares(2).PosZ = Z1
                        cntCounter.arrFlares(2).PosComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarepos3"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(3).PosX = X1
                        cntCounter.arrFlares(3).PosY = Y1
                        cntCounter.arrFlares(3).PosZ = Z1
                        cntCounter.arrFlares(3).PosComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarepos4"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(4).PosX = X1
                        cntCounter.arrFlares(4).PosY = Y1
                        cntCounter.arrFlares(4).PosZ = Z1
                        cntCounter.arrFlares(4).PosComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarepos5"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(5).PosX = X1
                        cntCounter.arrFlares(5).PosY = Y1
                        cntCounter.arrFlares(5).PosZ = Z1
                        cntCounter.arrFlares(5).PosComm = Comment
                    End If
                    arrCheck(i) = 1

                ' Entries 6 through 10 follow exactly the same pattern as 1 through 5.
                Case "flarepos6"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(6).PosX = X1
                        cntCounter.arrFlares(6).PosY = Y1
                        cntCounter.arrFlares(6).PosZ = Z1
                        cntCounter.arrFlares(6).PosComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarepos7"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(7).PosX = X1
                        cntCounter.arrFlares(7).PosY = Y1
                        cntCounter.arrFlares(7).PosZ = Z1
                        cntCounter.arrFlares(7).PosComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarepos8"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(8).PosX = X1
                        cntCounter.arrFlares(8).PosY = Y1
                        cntCounter.arrFlares(8).PosZ = Z1
                        cntCounter.arrFlares(8).PosComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarepos9"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(9).PosX = X1
                        cntCounter.arrFlares(9).PosY = Y1
                        cntCounter.arrFlares(9).PosZ = Z1
                        cntCounter.arrFlares(9).PosComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarepos10"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(10).PosX = X1
                        cntCounter.arrFlares(10).PosY = Y1
                        cntCounter.arrFlares(10).PosZ = Z1
                        cntCounter.arrFlares(10).PosComm = Comment
                    End If
                    arrCheck(i) = 1

                Case "flarevec1"
                    If IsNumeric(X1) Then
                        ' Same pattern as flarepos, but into the Vec fields of the same entry. A
                        ' flarepos line and a flarevec line with the same number therefore combine
                        ' into one entry, whichever comes first in the file.
                        cntCounter.arrFlares(1).VecX = X1
                        cntCounter.arrFlares(1).VecY = Y1
                        cntCounter.arrFlares(1).VecZ = Z1
                        cntCounter.arrFlares(1).VecComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarevec2"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(2).VecX = X1
                        cntCounter.arrFlares(2).VecY = Y1
                        cntCounter.arrFlares(2).VecZ = Z1
                        cntCounter.arrFlares(2).VecComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarevec3"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(3).VecX = X1
                        cntCounter.arrFlares(3).VecY = Y1
                        cntCounter.arrFlares(3).VecZ = Z1
                        cntCounter.arrFlares(3).VecComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarevec4"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(4).VecX = X1
                        cntCounter.arrFlares(4).VecY = Y1
                        cntCounter.arrFlares(4).VecZ = Z1
                        cntCounter.arrFlares(4).VecComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarevec5"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(5).VecX = X1
                        cntCounter.arrFlares(5).VecY = Y1
                        cntCounter.arrFlares(5).VecZ = Z1
                        cntCounter.arrFlares(5).VecComm = Comment
                    End If
                    arrCheck(i) = 1

                ' As with the position keywords, a missing or commented-out Y or Z value reaches
                ' these fields as "0".
                Case "flarevec6"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(6).VecX = X1
                        cntCounter.arrFlares(6).VecY = Y1
                        cntCounter.arrFlares(6).VecZ = Z1
                        cntCounter.arrFlares(6).VecComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarevec7"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(7).VecX = X1
                        cntCounter.arrFlares(7).VecY = Y1
                        cntCounter.arrFlares(7).VecZ = Z1
                        cntCounter.arrFlares(7).VecComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarevec8"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(8).VecX = X1
                        cntCounter.arrFlares(8).VecY = Y1
                        cntCounter.arrFlares(8).VecZ = Z1
                        cntCounter.arrFlares(8).VecComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarevec9"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(9).VecX = X1
                        cntCounter.arrFlares(9).VecY = Y1
                        cntCounter.arrFlares(9).VecZ = Z1
                        cntCounter.arrFlares(9).VecComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarevec10"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(10).VecX = X1
                        cntCounter.arrFlares(10).VecY = Y1
                        cntCounter.arrFlares(10).VecZ = Z1
                        cntCounter.arrFlares(10).VecComm = Comment
                    End If
                    arrCheck(i) = 1

                Case "flarecount1"
                    If IsNumeric(X1) Then
                        ' Only X1 is used here; Y1 and Z1 are ignored. Count takes the text as it
                        ' is, with no range check, unlike the nflare amount.
                        cntCounter.arrFlares(1).Count = X1
                        cntCounter.arrFlares(1).CountComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarecount2"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(2).Count = X1
                        cntCounter.arrFlares(2).CountComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarecount3"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(3).Count = X1
                        cntCounter.arrFlares(3).CountComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarecount4"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(4).Count = X1
                        cntCounter.arrFlares(4).CountComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarecount5"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(5).Count = X1
                        cntCounter.arrFlares(5).CountComm = Comment
                    End If
                    arrCheck(i) = 1

                ' A non-numeric value leaves Count and CountComm unchanged, while the line still
                ' counts as handled.
                Case "flarecount6"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(6).Count = X1
                        cntCounter.arrFlares(6).CountComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarecount7"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(7).Count = X1
                        cntCounter.arrFlares(7).CountComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarecount8"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(8).Count = X1
                        cntCounter.arrFlares(8).CountComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarecount9"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(9).Count = X1
                        cntCounter.arrFlares(9).CountComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "flarecount10"
                    If IsNumeric(X1) Then
                        cntCounter.arrFlares(10).Count = X1
                        cntCounter.arrFlares(10).CountComm = Comment
                    End If
                    arrCheck(i) = 1

                Case "chaffdispensers"
                    If IsNumeric(X1) Then
                        ' Held to the number box's limits, the same as for the flare dispensers.
                        cntCounter.numChaffDispensers.Value = Math.Min(Math.Max(CDec(X1), cntCounter.numChaffDispensers.Minimum), cntCounter.numChaffDispensers.Maximum)
                        cntCounter.txtChaffDispensers.Text = Comment
                    End If
                    arrCheck(i) = 1
                ' Uses the same 0 to 2 rule and the same fallback to index 0 as flareseq, with its
                ' own warning text and its own combo box.
                Case "chaffseq"
                    If IsNumeric(X1) Then
                        If CDbl(X1) = 0 Or CDbl(X1) = 1 Or CDbl(X1) = 2 Then
                            cntCounter.cboChaffSeq.SelectedIndex = CInt(X1)
                        Else
                            MessageBox.Show("Chaff Sequence = " & X1 & " not correct!" & vbNewLine &
                                            "Changed to 0 - alternating", "Warning", MessageBoxButtons.OK)
                            cntCounter.cboChaffSeq.SelectedIndex = 0
                        End If
                        cntCounter.txtChaffSeq.Text = Comment
                    End If
                    arrCheck(i) = 1
                ' Mirrors flarepos for arrChaffs, which therefore also needs entries at indices 1
                ' through 10. Flare and chaff entries with the same number are separate objects.
                Case "chaffpos1"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(1).PosX = X1
                        cntCounter.arrChaffs(1).PosY = Y1
                        cntCounter.arrChaffs(1).PosZ = Z1
                        cntCounter.arrChaffs(1).PosComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffpos2"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(2).PosX = X1
                        cntCounter.arrChaffs(2).PosY = Y1
                        cntCounter.arrChaffs(2).PosZ = Z1
                        cntCounter.arrChaffs(2).PosComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffpos3"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(3).PosX = X1
                        cntCounter.arrChaffs(3).PosY = Y1
                        cntCounter.arrChaffs(3).PosZ = Z1
                        cntCounter.arrChaffs(3).PosComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffpos4"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(4).PosX = X1
                        cntCounter.arrChaffs(4).PosY = Y1
                        cntCounter.arrChaffs(4).PosZ = Z1
                        cntCounter.arrChaffs(4).PosComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffpos5"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(5).PosX = X1
                        cntCounter.arrChaffs(5).PosY = Y1
                        cntCounter.arrChaffs(5).PosZ = Z1
                        cntCounter.arrChaffs(5).PosComm = Comment
                    End If
                    arrCheck(i) = 1

                ' Indices 6 through 10 repeat the pattern. A chaffpos line with an index that has
                ' no case here matches nothing and leaves arrCheck(i) untouched.
                Case "chaffpos6"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(6).PosX = X1
                        cntCounter.arrChaffs(6).PosY = Y1
                        cntCounter.arrChaffs(6).PosZ = Z1
                        cntCounter.arrChaffs(6).PosComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffpos7"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(7).PosX = X1
                        cntCounter.arrChaffs(7).PosY = Y1
                        cntCounter.arrChaffs(7).PosZ = Z1
                        cntCounter.arrChaffs(7).PosComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffpos8"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(8).PosX = X1
                        cntCounter.arrChaffs(8).PosY = Y1
                        cntCounter.arrChaffs(8).PosZ = Z1
                        cntCounter.arrChaffs(8).PosComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffpos9"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(9).PosX = X1
                        cntCounter.arrChaffs(9).PosY = Y1
                        cntCounter.arrChaffs(9).PosZ = Z1
                        cntCounter.arrChaffs(9).PosComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffpos10"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(10).PosX = X1
                        cntCounter.arrChaffs(10).PosY = Y1
                        cntCounter.arrChaffs(10).PosZ = Z1
                        cntCounter.arrChaffs(10).PosComm = Comment
                    End If
                    arrCheck(i) = 1

                ' Like flarevec, these fill the Vec fields of the chaff entry that chaffpos with
                ' the same number also writes to.
                Case "chaffvec1"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(1).VecX = X1
                        cntCounter.arrChaffs(1).VecY = Y1
                        cntCounter.arrChaffs(1).VecZ = Z1
                        cntCounter.arrChaffs(1).VecComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffvec2"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(2).VecX = X1
                        cntCounter.arrChaffs(2).VecY = Y1
                        cntCounter.arrChaffs(2).VecZ = Z1
                        cntCounter.arrChaffs(2).VecComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffvec3"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(3).VecX = X1
                        cntCounter.arrChaffs(3).VecY = Y1
                        cntCounter.arrChaffs(3).VecZ = Z1
                        cntCounter.arrChaffs(3).VecComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffvec4"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(4).VecX = X1
                        cntCounter.arrChaffs(4).VecY = Y1
                        cntCounter.arrChaffs(4).VecZ = Z1
                        cntCounter.arrChaffs(4).VecComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffvec5"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(5).VecX = X1
                        cntCounter.arrChaffs(5).VecY = Y1
                        cntCounter.arrChaffs(5).VecZ = Z1
                        cntCounter.arrChaffs(5).VecComm = Comment
                    End If
                    arrCheck(i) = 1

                ' The Y and Z defaulting applies here as well, so "chaffvec6 1" stores X as "1"
                ' and both Y and Z as "0".
                Case "chaffvec6"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(6).VecX = X1
                        cntCounter.arrChaffs(6).VecY = Y1
                        cntCounter.arrChaffs(6).VecZ = Z1
                        cntCounter.arrChaffs(6).VecComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffvec7"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(7).VecX = X1
                        cntCounter.arrChaffs(7).VecY = Y1
                        cntCounter.arrChaffs(7).VecZ = Z1
                        cntCounter.arrChaffs(7).VecComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffvec8"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(8).VecX = X1
                        cntCounter.arrChaffs(8).VecY = Y1
                        cntCounter.arrChaffs(8).VecZ = Z1
                        cntCounter.arrChaffs(8).VecComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffvec9"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(9).VecX = X1
                        cntCounter.arrChaffs(9).VecY = Y1
                        cntCounter.arrChaffs(9).VecZ = Z1
                        cntCounter.arrChaffs(9).VecComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffvec10"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(10).VecX = X1
                        cntCounter.arrChaffs(10).VecY = Y1
                        cntCounter.arrChaffs(10).VecZ = Z1
                        cntCounter.arrChaffs(10).VecComm = Comment
                    End If
                    arrCheck(i) = 1

                ' As with flarecount, only X1 is read, and the count is stored without any range
                ' check.
                Case "chaffcount1"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(1).Count = X1
                        cntCounter.arrChaffs(1).CountComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffcount2"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(2).Count = X1
                        cntCounter.arrChaffs(2).CountComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffcount3"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(3).Count = X1
                        cntCounter.arrChaffs(3).CountComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffcount4"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(4).Count = X1
                        cntCounter.arrChaffs(4).CountComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffcount5"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(5).Count = X1
                        cntCounter.arrChaffs(5).CountComm = Comment
                    End If
                    arrCheck(i) = 1

                ' A non-numeric X1 leaves the entry's Count and CountComm as they were, while
                ' arrCheck(i) is still set to 1.
                Case "chaffcount6"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(6).Count = X1
                        cntCounter.arrChaffs(6).CountComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffcount7"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(7).Count = X1
                        cntCounter.arrChaffs(7).CountComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffcount8"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(8).Count = X1
                        cntCounter.arrChaffs(8).CountComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffcount9"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(9).Count = X1
                        cntCounter.arrChaffs(9).CountComm = Comment
                    End If
                    arrCheck(i) = 1
                Case "chaffcount10"
                    If IsNumeric(X1) Then
                        cntCounter.arrChaffs(10).Count = X1
                        cntCounter.arrChaffs(10).CountComm = Comment
                    End If
                    arrCheck(i) = 1
            End Select

        Next
        ' Called once, after the loop, so every arrFlares entry written by any line, in any order,
        ' is already in place when it runs. It is also reached when no line matched any keyword.
        cntCounter.FillFlares()
        ' Runs after FillFlares under the same conditions, after every arrChaffs entry has been
        ' written.
        cntCounter.FillChaffs()
    End Sub

End Class
