' Fills the sound settings on cntSound from the text lines held in arrLines. ReadSounds walks
' every line, takes a command word and a value with FirstWord and CutFirstWord, and keeps any text
' after a '#' marker as that line's comment. The lowercased command picks one combo box and one
' text box. The value goes through GetSoundName when blnSoundTable is set and the combo holds at
' least that many items; otherwise it is written as raw text. Each recognised command sets
' arrCheck at the line's index to 1, so arrLines must be loaded and arrCheck be at least as long
' before the call.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns nothing. Its results are the Text, SelectedItem, Value and Checked properties it
    ''' writes on cntSound controls and the flags it writes into arrCheck. Lines are handled
    ''' strictly in order, so when the same command appears twice, the later line overwrites what
    ''' the earlier one set. Lines whose command matches no case are passed over and leave both the
    ''' controls and arrCheck untouched.
    ''' </summary>
    Private Sub ReadSounds()

        ' Loop index, used both to read arrLines and to flag the same slot in arrCheck, which ties
        ' the two arrays to the same line numbering.
        Dim I As Integer
        Dim strOne As String
        Dim strTwo As String
        Dim strThree As String
        Dim strFour As String
        Dim strFive As String
        Dim strSixth As String
        Dim strSeventh As String
        Dim strEight As String
        Dim strNine As String
        Dim strTen As String
        Dim strEleven As String
        Dim strTwelve As String
        ' Holds the not yet consumed rest of the current line; it shrinks by one CutFirstWord call
        ' per token, and every '#' test looks at its first character.
        Dim strLine As String
        Dim strCommand As String
        ' Comment text found on the current line; it is what ends up in the text box beside each
        ' combo.
        Dim strComment As String
        Dim blnComment As Boolean

        strLine = ""
        strComment = ""

        blnComment = False
        '************************************************************************************************************************
        '*** Durchläuft alle imortierten Zeilen und filtert aus allen Zeilen, die mit einer Raute (#) beginnen und belegt ***
        '*** Korrekturvariabe mit Null                                                                                         ***
        '************************************************************************************************************************
        For I = 0 To arrLines.Length - 1
            ' Cleared for every line so that a comment found on an earlier line is never written
            ' to the text box of a later line that has none.
            strComment = ""

            strLine = arrLines(I)                                                       'Eine Zeile wird Strings zugewiesen

            strOne = Mid(strLine, 1, 1)                                                 'Durchläuft die jeweils erste Stelle eines Strings

            If strOne = "#" Then                                                        'Setzt Korrekturvariable Null
                blnComment = True
            Else
                blnComment = False
            End If

            ' The first token is treated as the command name; it is lowercased further down before
            ' the Select Case compares it.
            strCommand = FirstWord(strLine)                                             'Ordnet nun danach die Befehle (Commandos) den Variablen zu.
            ' From here on strLine is only the remainder after the command; each following
            ' FirstWord/CutFirstWord pair consumes one more token in the same way.
            strLine = CutFirstWord(strLine)

            ' The second token is the only value the cases below read; it stays a string and is
            ' tested with IsNumeric before any use.
            strTwo = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            ' After the command and the value have been cut off, a remainder starting with '#'
            ' means a trailing comment. For example, if the remainder is "# flaps down",
            ' strComment becomes " flaps down" and is trimmed to "flaps down" later.
            strOne = Mid(strLine, 1, 1)
            If strOne = "#" Then
                ' Mid starting at position 2 drops the '#'. The length argument strLine.Length is
                ' larger than what is left after that position, so Mid simply returns everything
                ' up to the end of the string.
                strComment = Mid(strLine, 2, strLine.Length)
            End If

            ' The tokens taken from here on are not read by the cases; pulling them off only moves
            ' strLine forward, so the '#' test can also find a comment that follows extra words.
            strThree = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            ' Each match replaces strComment. If a later cut leaves a remainder that again begins
            ' with '#', the comment shrinks to the text after that later marker, so the last
            ' matching position wins.
            strOne = Mid(strLine, 1, 1)
            If strOne = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            End If

            strFour = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            ' Same marker test after the fourth cut. Because every test looks only at the first
            ' character, a '#' inside a word is never treated as the start of a comment.
            strOne = Mid(strLine, 1, 1)
            If strOne = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            End If

            strFive = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            strOne = Mid(strLine, 1, 1)
            If strOne = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            End If

            strSixth = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            strOne = Mid(strLine, 1, 1)
            If strOne = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            End If

            strSeventh = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            strOne = Mid(strLine, 1, 1)
            If strOne = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            End If

            strEight = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            ' The tests continue one per cut. An empty remainder yields an empty first character,
            ' so short lines simply stop matching without any error.
            strOne = Mid(strLine, 1, 1)
            If strOne = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            End If

            strNine = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            strOne = Mid(strLine, 1, 1)
            If strOne = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            End If

            strTen = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            strOne = Mid(strLine, 1, 1)
            If strOne = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            End If

            strEleven = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            strOne = Mid(strLine, 1, 1)
            If strOne = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            End If

            ' Twelfth and last token taken from the line; nothing past this point is inspected.
            strTwelve = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            ' Final marker test, after twelve tokens have been cut. A '#' that would only appear
            ' after more words than that is never found, and such a line gets no comment.
            strOne = Mid(strLine, 1, 1)
            If strOne = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            End If

            If strThree = "" Then
                strThree = 0
            End If

            If strFour = "" Then
                strFour = 0
            End If

            ' Lowercasing makes the command match case-insensitive, so "SndGunStart",
            ' "SNDGUNSTART" and "sndgunstart" all reach the same case.
            strCommand = LCase(strCommand)
            ' Trimming removes the blank that usually sits between '#' and the comment text, as
            ' well as any trailing spaces left at the end of the line.
            strComment = Trim(strComment)

            '******************************************************************************************************************************
            '*** Durchläuft die Befehlleiste und prüft welcher Befehl bzw. welches Wort vorhanden ist und weist die Werte zu.          ***
            '***                                                                                                                        ***
            '*** Nach der Zuweisung Legt es einen Eintrag in einem Array mit dem Wert eins an um zu kennzeichnen,                      ***
            '*** das dieser Befehl in der Befehlzeile der Flightmodel Datei kommentiert wurde.                                         ***
            '******************************************************************************************************************************
            'Sektion SndSpdBrakeStart
            Select Case strCommand
                ' Every case follows the same pattern: check the value, fill the combo, copy the
                ' comment, flag the line. The only exceptions are sndwind, which also ticks a
                ' checkbox, and sndexternalvol, which sets a slider. There is no Case Else, so
                ' lines with other commands stay unflagged in arrCheck.
                Case "sndspdbrakestart"
                    ' A missing or non-numeric value skips both the combo and the comment text
                    ' box. The line is still flagged below, so a malformed entry counts as handled
                    ' while the control keeps its previous content.
                    If IsNumeric(strTwo) Then
                        ' And, not AndAlso, so both sides are always evaluated. Items.Count is
                        ' compared with the string value through an implicit numeric conversion.
                        ' With 40 items and a value of "12", 40 >= 12 holds and the name lookup
                        ' runs; with "55" the test fails and the raw number is shown instead.
                        If blnSoundTable And cntSound.cboSndSpdBrakeStart.Items.Count >= strTwo Then
                            ' GetSoundName receives the raw value string, and its result is
                            ' assigned as the selected item. The combo therefore only shows a
                            ' selection when that result equals one of its entries.
                            cntSound.cboSndSpdBrakeStart.SelectedItem = GetSoundName(strTwo)
                        Else
                            ' Fallback when there is no sound table or the value exceeds the item
                            ' count: the number itself becomes the combo's text, so it is still
                            ' visible and editable.
                            cntSound.cboSndSpdBrakeStart.Text = strTwo
                        End If
                        ' The comment is only written when the value was numeric; for a line with
                        ' a bad value and a comment, the comment is dropped.
                        cntSound.txtSndSpdBrakeStart.Text = strComment
                    End If
                    ' Marks this line as recognised. arrCheck must have an element at every index
                    ' of arrLines; otherwise this assignment throws for the first line at or
                    ' beyond arrCheck's length.
                    arrCheck(I) = 1
                    'Sektion SndSpdBrakeLoop
                Case "sndspdbrakeloop"
                    ' The comparison uses >=, so a value exactly equal to the item count still
                    ' goes through GetSoundName. With 30 items, "30" is looked up while "31" is
                    ' written as text.
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndSpdBrakeLoop.Items.Count >= strTwo Then
                            cntSound.cboSndSpdBrakeLoop.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndSpdBrakeLoop.Text = strTwo
                        End If
                        cntSound.txtSndSpdBrakeLoop.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndSpdBrakeEnd
                Case "sndspdbrakeend"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndSpdBrakeEnd.Items.Count >= strTwo Then
                            cntSound.cboSndSpdBrakeEnd.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndSpdBrakeEnd.Text = strTwo
                        End If
                        cntSound.txtSndSpdBrakeEnd.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndSpdBrakeWind
                Case "sndspdbrakewind"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndSpdBrakeWind.Items.Count >= strTwo Then
                            cntSound.cboSndSpdBrakeWind.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndSpdBrakeWind.Text = strTwo
                        End If
                        cntSound.txtSndSpdBrakeWind.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndOverSpeed1
                Case "sndoverspeed1"
                    ' A value of "0" passes IsNumeric, and any item count is >= 0. So with the
                    ' sound table loaded, zero always goes through GetSoundName, even when the
                    ' combo is empty.
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndOverSpeed1.Items.Count >= strTwo Then
                            cntSound.cboSndOverSpeed1.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndOverSpeed1.Text = strTwo
                        End If
                        cntSound.txtSndOverSpeed1.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndOverSpeed2
                Case "sndoverspeed2"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndOverSpeed2.Items.Count >= strTwo Then
                            cntSound.cboSndOverSpeed2.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndOverSpeed2.Text = strTwo
                        End If
                        cntSound.txtsndOverSpeed2.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndGunStart
                Case "sndgunstart"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndGunStart.Items.Count >= strTwo Then
                            cntSound.cboSndGunStart.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndGunStart.Text = strTwo
                        End If
                        cntSound.txtSndGunStart.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndGunLoop
                Case "sndgunloop"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndGunLoop.Items.Count >= strTwo Then
                            cntSound.cboSndGunLoop.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndGunLoop.Text = strTwo
                        End If
                        cntSound.txtSndGunLoop.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndGunEnd
                Case "sndgunend"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndGunEnd.Items.Count >= strTwo Then
                            cntSound.cboSndGunEnd.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndGunEnd.Text = strTwo
                        End If
                        cntSound.txtSndGunEnd.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndBBPullup
                Case "sndbbpullup"
                    ' IsNumeric accepts a leading minus sign, so "-1" reaches the comparison. The
                    ' count is always >= -1, so a negative value is passed to GetSoundName
                    ' whenever blnSoundTable is set.
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndBBPullup.Items.Count >= strTwo Then
                            cntSound.cboSndBBPullup.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndBBPullup.Text = strTwo
                        End If
                        cntSound.txtSndBBPullup.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndBBBingo
                Case "sndbbbingo"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndBBBingo.Items.Count >= strTwo Then
                            cntSound.cboSndBBBingo.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndBBBingo.Text = strTwo
                        End If
                        cntSound.txtSndBBBingo.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndBBWarning
                Case "sndbbwarning"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndBBWarning.Items.Count >= strTwo Then
                            cntSound.cboSndBBWarning.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndBBWarning.Text = strTwo
                        End If
                        cntSound.txtSndBBWarning.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndBBCaution
                Case "sndbbcaution"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndBBCaution.Items.Count >= strTwo Then
                            cntSound.cboSndBBCaution.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndBBCaution.Text = strTwo
                        End If
                        cntSound.txtSndBBCaution.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndBBChaffFlareLow
                Case "sndbbchaffflarelow"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndBBChaffFlareLow.Items.Count >= strTwo Then
                            cntSound.cboSndBBChaffFlareLow.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndBBChaffFlareLow.Text = strTwo
                        End If
                        cntSound.txtSndBBChaffFlareLow.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndBBFlare
                Case "sndbbflare"
                    ' A decimal value such as "3.5" also passes IsNumeric and is compared as a
                    ' number. With 4 items, 4 >= 3.5 holds, and the unrounded string is handed to
                    ' GetSoundName.
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndBBFlare.Items.Count >= strTwo Then
                            cntSound.cboSndBBFlare.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndBBFlare.Text = strTwo
                        End If
                        cntSound.txtSndBBFlare.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndBBChaffFlare
                Case "sndbbchaffflare"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndBBChaffFlare.Items.Count >= strTwo Then
                            cntSound.cboSndBBChaffFlare.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndBBChaffFlare.Text = strTwo
                        End If
                        cntSound.txtSndBBChaffFlare.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndBBChaffFlareOut
                Case "sndbbchaffflareout"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndBBChaffFlareOut.Items.Count >= strTwo Then
                            cntSound.cboSndBBChaffFlareOut.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndBBChaffFlareOut.Text = strTwo
                        End If
                        cntSound.txtSndBBChaffFlareOut.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndBBAltitude
                Case "sndbbaltitude"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndBBAltitude.Items.Count >= strTwo Then
                            cntSound.cboSndBBAltitude.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndBBAltitude.Text = strTwo
                        End If
                        cntSound.txtSndBBAltitude.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndBBLock
                Case "sndbblock"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndBBLock.Items.Count >= strTwo Then
                            cntSound.cboSndBBLock.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndBBLock.Text = strTwo
                        End If
                        cntSound.txtSndBBLock.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndTouchDown
                Case "sndtouchdown"
                    ' When the combo has no items, only values of zero or less satisfy the count
                    ' test. Positive numbers then always fall back to being shown as text.
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndTouchDown.Items.Count >= strTwo Then
                            cntSound.cboSndTouchDown.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndTouchDown.Text = strTwo
                        End If
                        cntSound.txtSndTouchDown.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndWheelBrakes
                Case "sndwheelbrakes"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndWheelBrakes.Items.Count >= strTwo Then
                            cntSound.cboSndWheelBrakes.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndWheelBrakes.Text = strTwo
                        End If
                        cntSound.txtSndWheelBrakes.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndDragChute
                Case "snddragchute"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndDragChute.Items.Count >= strTwo Then
                            cntSound.cboSndDragChute.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndDragChute.Text = strTwo
                        End If
                        cntSound.txtSndDragChute.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndLowSpeed
                Case "sndlowspeed"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndLowSpeed.Items.Count >= strTwo Then
                            cntSound.cboSndLowSpeed.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndLowSpeed.Text = strTwo
                        End If
                        cntSound.txtSndLowSpeed.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndFlapStart
                Case "sndflapstart"
                    ' When blnSoundTable is False, the count is still read because of And, but the
                    ' condition is false regardless, and the value is always written to Text.
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndFlapStart.Items.Count >= strTwo Then
                            cntSound.cboSndFlapStart.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndFlapStart.Text = strTwo
                        End If
                        cntSound.txtSndFlapStart.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndFlapLoop
                Case "sndflaploop"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndFlapLoop.Items.Count >= strTwo Then
                            cntSound.cboSndFlapLoop.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndFlapLoop.Text = strTwo
                        End If
                        cntSound.txtSndFlapLoop.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndFlapEnd
                Case "sndflapend"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndFlapEnd.Items.Count >= strTwo Then
                            cntSound.cboSndFlapEnd.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndFlapEnd.Text = strTwo
                        End If
                        cntSound.txtSndFlapEnd.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndHookStart
                Case "sndhookstart"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndHookStart.Items.Count >= strTwo Then
                            cntSound.cboSndHookStart.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndHookStart.Text = strTwo
                        End If
                        cntSound.txtSndHookStart.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndHookLoop
                Case "sndhookloop"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndHookLoop.Items.Count >= strTwo Then
                            cntSound.cboSndHookLoop.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndHookLoop.Text = strTwo
                        End If
                        cntSound.txtSndHookLoop.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndHookend
                Case "sndhookend"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndHookEnd.Items.Count >= strTwo Then
                            cntSound.cboSndHookEnd.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndHookEnd.Text = strTwo
                        End If
                        cntSound.txtSndHookEnd.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndGearCloseStart
                Case "sndgearclosestart"
                    ' The gear, canopy and other entries below fill their own control pairs. A new
                    ' command needs its own case with its own combo box and comment text box added
                    ' alongside these.
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndGearCloseStart.Items.Count >= strTwo Then
                            cntSound.cboSndGearCloseStart.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndGearCloseStart.Text = strTwo
                        End If
                        cntSound.txtSndGearCloseStart.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndGearCloseEnd
                Case "sndgearcloseend"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndGearCloseEnd.Items.Count >= strTwo Then
                            cntSound.cboSndGearCloseEnd.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndGearCloseEnd.Text = strTwo
                        End If
                        cntSound.txtSndGearCloseEnd.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndGearOpenStart
                Case "sndgearopenstart"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndGearOpenStart.Items.Count >= strTwo Then
                            cntSound.cboSndGearOpenStart.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndGearOpenStart.Text = strTwo
                        End If
                        cntSound.txtSndGearOpenStart.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndGearOpenEnd
                Case "sndgearopenend"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndGearOpenEnd.Items.Count >= strTwo Then
                            cntSound.cboSndGearOpenEnd.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndGearOpenEnd.Text = strTwo
                        End If
                        cntSound.txtSndGearOpenEnd.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndGearLoop
                Case "sndgearloop"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndGearLoop.Items.Count >= strTwo Then
                            cntSound.cboSndGearLoop.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndGearLoop.Text = strTwo
                        End If
                        cntSound.txtSndGearLoop.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndCanopyOpenStart
                Case "sndcanopyopenstart"
                    ' As elsewhere, a second line with the same command later in arrLines
                    ' overwrites both the combo and the comment set by this one.
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndCanopyOpenStart.Items.Count >= strTwo Then
                            cntSound.cboSndCanopyOpenStart.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndCanopyOpenStart.Text = strTwo
                        End If
                        cntSound.txtSndCanopyOpenStart.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndCanopyOpenEnd
                Case "sndcanopyopenend"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndCanopyOpenEnd.Items.Count >= strTwo Then
                            cntSound.cboSndCanopyOpenEnd.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndCanopyOpenEnd.Text = strTwo
                        End If
                        cntSound.txtSndCanopyOpenEnd.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndCanopyCloseStart
                Case "sndcanopyclosestart"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndCanopyCloseStart.Items.Count >= strTwo Then
                            cntSound.cboSndCanopyCloseStart.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndCanopyCloseStart.Text = strTwo
                        End If
                        cntSound.txtSndCanopyCloseStart.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndCanopyCloseEnd
                Case "sndcanopycloseend"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndCanopyCloseEnd.Items.Count >= strTwo Then
                            cntSound.cboSndCanopyCloseEnd.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndCanopyCloseEnd.Text = strTwo
                        End If
                        cntSound.txtSndCanopyCloseEnd.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndCanopyOpenLoop
                Case "sndcanopyopenloop"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndCanopyOpenLoop.Items.Count >= strTwo Then
                            cntSound.cboSndCanopyOpenLoop.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndCanopyOpenLoop.Text = strTwo
                        End If
                        cntSound.txtSndCanopyOpenLoop.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndCanopyCloseLoop
                Case "sndcanopycloseloop"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndCanopyCloseLoop.Items.Count >= strTwo Then
                            cntSound.cboSndCanopyCloseLoop.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndCanopyCloseLoop.Text = strTwo
                        End If
                        cntSound.txtSndCanopyCloseLoop.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndWind
                Case "sndwind"
                    If IsNumeric(strTwo) Then
                        ' Only this command also ticks an include checkbox, and only for a numeric
                        ' value. The box is set here but never cleared, so it stays ticked from
                        ' earlier content when no sndwind line is present.
                        cntSound.chbSndWindInclude.Checked = True
                        If blnSoundTable And cntSound.cboSndWind.Items.Count >= strTwo Then
                            cntSound.cboSndWind.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndWind.Text = strTwo
                        End If
                        cntSound.txtSndWind.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndEject
                Case "sndeject"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndEject.Items.Count >= strTwo Then
                            cntSound.cboSndEject.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndEject.Text = strTwo
                        End If
                        cntSound.txtSndEject.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndBattery
                Case "sndbattery"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndBattery.Items.Count >= strTwo Then
                            cntSound.cboSndBattery.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndBattery.Text = strTwo
                        End If
                        cntSound.txtSndBattery.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndRadioBuzz
                Case "sndradiobuzz"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndRadioBuzz.Items.Count >= strTwo Then
                            cntSound.cboSndRadioBuzz.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndRadioBuzz.Text = strTwo
                        End If
                        cntSound.txtSndRadioBuzz.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndExternalVol
                Case "sndexternalvol"
                    ' Unlike the other cases, the value feeds a slider directly, with no sound
                    ' table lookup and no count test.
                    If IsNumeric(strTwo) Then
                        ' The string is implicitly converted to the slider's integer Value.
                        ' TrackBar throws ArgumentOutOfRangeException for a number outside its
                        ' Minimum to Maximum range, and nothing in this method catches it, so one
                        ' such line stops the whole read.
                        cntSound.trbSndExternalVol.Value = strTwo
                        cntSound.txtSndExternalVol.Text = strComment
                    End If
                    ' The volume line is flagged even when its value was not numeric, in the same
                    ' way as the sound entries.
                    arrCheck(I) = 1
                    'Sektion SndJFSStart
                Case "sndjfsstart"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndJFSStart.Items.Count >= strTwo Then
                            cntSound.cboSndJFSStart.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndJFSStart.Text = strTwo
                        End If
                        cntSound.txtSndJFSStart.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndJFSLoop
                Case "sndjfsloop"
                    ' The JFS entries follow the same lookup-or-text rule; a value like "7" with
                    ' blnSoundTable set and at least 7 items is shown by name, otherwise as the
                    ' digit itself.
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndJFSLoop.Items.Count >= strTwo Then
                            cntSound.cboSndJFSLoop.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndJFSLoop.Text = strTwo
                        End If
                        cntSound.txtSndJFSLoop.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndJFSEnd
                Case "sndjfsend"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndJFSEnd.Items.Count >= strTwo Then
                            cntSound.cboSndJFSEnd.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndJFSEnd.Text = strTwo
                        End If
                        cntSound.txtSndJFSEnd.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndJFSStartInt
                Case "sndjfsstartint"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndJFSStartInt.Items.Count >= strTwo Then
                            cntSound.cboSndJFSStartInt.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndJFSStartInt.Text = strTwo
                        End If
                        cntSound.txtSndJFSStartInt.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndJFSLoopInt
                Case "sndjfsloopint"
                    If IsNumeric(strTwo) Then
                        If blnSoundTable And cntSound.cboSndJFSLoopInt.Items.Count >= strTwo Then
                            cntSound.cboSndJFSLoopInt.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndJFSLoopInt.Text = strTwo
                        End If
                        cntSound.txtSndJFSLoopInt.Text = strComment
                    End If
                    arrCheck(I) = 1
                    'Sektion SndJFSEndInt
                Case "sndjfsendint"
                    If IsNumeric(strTwo) Then
                        ' Last case handled. Any command after this in the file, or not listed at
                        ' all, falls through the Select without touching a control or arrCheck.
                        If blnSoundTable And cntSound.cboSndJFSendInt.Items.Count >= strTwo Then
                            cntSound.cboSndJFSendInt.SelectedItem = GetSoundName(strTwo)
                        Else
                            cntSound.cboSndJFSendInt.Text = strTwo
                        End If
                        cntSound.txtSndJFSendInt.Text = strComment
                    End If
                    ' After the loop, every processed line with a recognised sound command has a 1
                    ' in arrCheck, and other slots keep whatever value they had before this method
                    ' ran.
                    arrCheck(I) = 1

            End Select

        Next

    End Sub

End Class
