Partial Public Class fclsMain
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Scans every line of arrLines once, from top to bottom, and copies the recognised light
    ''' settings into the cntLights panel. arrCheck must have at least as many entries as arrLines,
    ''' because each recognised line sets the entry at its own index to 1. Lines with other keys
    ''' leave their entry untouched. When a key appears more than once, the later line wins, since
    ''' each match overwrites the controls. Numbers are parsed and formatted with the current
    ''' culture.
    ''' </summary>
    Private Sub ReadLights()
        Dim sComment As String
        Dim sLine As String
        Dim sText As String = ""

        ' Holds one character at a time. First it is the opening character of the whole line, then
        ' the opening character of each remainder after a token is cut. Testing it against "#" is
        ' how a note is spotted partway along the line.
        Dim sPart1 As String

        ' NameBlock is the line's first token. After lower-casing it alone decides which Case, if
        ' any, handles the line.
        Dim NameBlock As String
        ' The first three values stay strings so that each case can test them with IsNumeric
        ' before converting. Converting straight away would throw on a word where a number was
        ' expected.
        Dim Val1 As String
        Dim Val2 As String
        Dim Val3 As String
        ' These receive tokens four to eight. No case reads them. Reading and cutting them moves
        ' sLine forward, so the "#" test after each one can still find a note further along the
        ' line.
        Dim Nameval1 As String
        Dim Nameval2 As String
        Dim Nameval3 As String
        Dim Nameval4 As String
        Dim Nameval5 As String

        ' These are reused for every light and assigned just before each use, so no value carries
        ' over from one case to the next.
        Dim Val1_sgl As Single
        Dim Val2_sgl As Single
        Dim Val3_sgl As Single

        Dim sColor1, sRed1, sGreen1, sBlue1 As String
        Dim sColor2, sRed2, sGreen2, sBlue2 As String
        Dim sColor3, sRed3, sGreen3, sBlue3 As String
        Dim sColor4, sRed4, sGreen4, sBlue4 As String
        Dim sColor5, sRed5, sGreen5, sBlue5 As String
        Dim sColor6, sRed6, sGreen6, sBlue6 As String
        Dim sColor7, sRed7, sGreen7, sBlue7 As String
        Dim sColor8, sRed8, sGreen8, sBlue8 As String
        Dim sColor9, sRed9, sGreen9, sBlue9 As String
        Dim sColor10, sRed10, sGreen10, sBlue10 As String
        Dim sColor11, sRed11, sGreen11, sBlue11 As String
        Dim sColor12, sRed12, sGreen12, sBlue12 As String

        Dim blnIsComment As Boolean
        Dim blnFound As Boolean
        ' s holds the current line's note: the text after the "#" to the end of the remainder
        ' where it was found. Position lines, the four timing lines and the formation-level line
        ' copy it into their note boxes. The other keys ignore it.
        Dim s As String

        s = ""
        blnIsComment = False
        blnFound = False
        sComment = ""
        Dim iStart As Integer = 0

        ' iStart is 0, so the scan always covers the whole array. An empty array runs no
        ' iterations and changes nothing.
        For n As Integer = iStart To arrLines.Length - 1
            ' s is reset for every line, so a note never carries over from the previous line.
            s = ""
            ' sLine is a working copy. Each CutFirstWord below assigns a shorter string back to
            ' sLine only, so arrLines(n) keeps the full line for any later pass over the array.
            sLine = arrLines(n)

            sPart1 = Mid(sLine, 1, 1)
            If sPart1 = "#" Then
                blnIsComment = True
            Else
                blnIsComment = False
            End If

            ' The key is taken before any "#" check, and no check follows it directly. A note is
            ' therefore picked up only after at least one value has been read.
            NameBlock = FirstWord(sLine)
            ' From here on sLine is the part after the key, so the value reads and note tests
            ' below never see the key itself.
            sLine = CutFirstWord(sLine)

            ' For a line such as "light2radius 1.5", Val1 becomes "1.5" and nothing remains after
            ' it. Val2 and Val3 then fall back to "0" below, and s stays empty.
            Val1 = FirstWord(sLine)
            sLine = CutFirstWord(sLine)
            ' After each token is cut, a remainder that begins with "#" is kept, without the "#",
            ' as the note. Mid with a length past the end returns just the rest, and on an empty
            ' remainder it returns an empty string, so short lines need no extra check. A note
            ' found after the first or second value ends the line, so no value is read from it.
            ' For example, a remainder of "# nose" sets s to "
            ' nose", which is trimmed to "nose" below.
            sPart1 = Mid(sLine, 1, 1)
            ' Worked case: "light7position 3 # wing". After Val1 is cut the remainder is "# wing",
            ' so s becomes " wing" and sLine is emptied. Val2 and Val3 then default to "0", giving
            ' X 3.00, Y 0.00, Z 0.00 and the note "wing".
            If sPart1 = "#" Then
                s = Mid(sLine, 2, sLine.Length)
                ' Emptying sLine stops the note's own words from being read as the next values.
                ' Without it the "#" itself would become Val2 and would reach the numeric tests
                ' and conversions below.
                sLine = ""
            End If

            Val2 = FirstWord(sLine)
            sLine = CutFirstWord(sLine)
            sPart1 = Mid(sLine, 1, 1)
            ' Same test after the second value. For a colour line such as "light5color 1 0.2 #
            ' warm", sLine is emptied here, Val3 becomes "0", and the light gets blue 0.
            If sPart1 = "#" Then
                s = Mid(sLine, 2, sLine.Length)
                sLine = ""
            End If
            Val3 = FirstWord(sLine)
            sLine = CutFirstWord(sLine)
            sPart1 = Mid(sLine, 1, 1)
            ' Unlike the two tests above, this one leaves sLine as it is. The five reads below
            ' therefore walk on through the note's own text, and a remainder there that again
            ' starts with "#" replaces s. For example, "# a #b" first gives " a #b", and two
            ' tokens later just "b".
            If sPart1 = "#" Then
                s = Mid(sLine, 2, sLine.Length)
            End If
            ' Five more tokens are read so that a note following as many as eight values is still
            ' found. A "#" after more tokens than that is not picked up.
            Nameval1 = FirstWord(sLine)
            sLine = CutFirstWord(sLine)
            sPart1 = Mid(sLine, 1, 1)
            If sPart1 = "#" Then
                s = Mid(sLine, 2, sLine.Length)
            End If
            Nameval2 = FirstWord(sLine)
            sLine = CutFirstWord(sLine)
            sPart1 = Mid(sLine, 1, 1)
            If sPart1 = "#" Then
                s = Mid(sLine, 2, sLine.Length)
            End If
            Nameval3 = FirstWord(sLine)
            sLine = CutFirstWord(sLine)
            sPart1 = Mid(sLine, 1, 1)
            If sPart1 = "#" Then
                s = Mid(sLine, 2, sLine.Length)
            End If
            Nameval4 = FirstWord(sLine)
            sLine = CutFirstWord(sLine)
            sPart1 = Mid(sLine, 1, 1)
            If sPart1 = "#" Then
                s = Mid(sLine, 2, sLine.Length)
            End If
            Nameval5 = FirstWord(sLine)
            sLine = CutFirstWord(sLine)
            sPart1 = Mid(sLine, 1, 1)
            If sPart1 = "#" Then
                s = Mid(sLine, 2, sLine.Length)
            End If

            ' A missing second or third value becomes "0", because the integer is converted to a
            ' string. A one-value colour line then gets zero green and blue instead of failing
            ' conversion, and a position line shows 0.00 for a missing Y or Z. Val1 gets no
            ' default; each case checks it with IsNumeric instead.
            If Val2 = "" Then
                Val2 = 0
            End If
            If Val3 = "" Then
                Val3 = 0
            End If

            ' Lower-casing makes the key match regardless of case, so "Light1Position" and
            ' "LIGHT1POSITION" are both handled.
            NameBlock = LCase(NameBlock)
            ' Trim removes the spaces around the note, so " nose " becomes "nose".
            s = Trim(s)
            ' There is no Case Else, so a key that matches no label does nothing and leaves its
            ' arrCheck entry as it was. Matching is on the whole key, so "light10position" never
            ' reaches the light1 cases, and a key such as "light13position" matches nothing.
            Select Case NameBlock

                ' Each of the twelve lights is handled by five keys: position, color, type, radius
                ' and attenuation. After them come four timing keys and the formation-level key.
                Case "light1position"
                    ' Any light1position line ticks the include box, even when its coordinates are
                    ' not numeric. A non-numeric coordinate leaves the previous label text in
                    ' place.
                    cntLights.chbLightInclude1.Checked = True
                    ' Each coordinate has its own IsNumeric test. "light1position 1 abc 2" sets X
                    ' to 1.00 and Z to 2.00, while Y keeps whatever text its label had.
                    If IsNumeric(Val1) Then
                        Val1_sgl = CType(Val1, Single)
                        ' "#0.00" always shows at least one integer digit and exactly two
                        ' decimals. For example, 1.234 shows as 1.23, 7 as 7.00 and -0.5 as -0.50.
                        cntLights.lblLight1PositionVal_X.Text = Format(Val1_sgl, "#0.00")
                    End If
                    If IsNumeric(Val2) Then
                        Val2_sgl = CType(Val2, Single)
                        cntLights.lblLight1PositionVal_Y.Text = Format(Val2_sgl, "#0.00")
                    End If
                    If IsNumeric(Val3) Then
                        Val3_sgl = CType(Val3, Single)
                        cntLights.lblLight1PositionVal_Z.Text = Format(Val3_sgl, "#0.00")
                    End If
                    ' The note box is written on every position line, so a position line without a
                    ' note empties it. Colour, type, radius and attenuation lines never touch the
                    ' note box.
                    cntLights.txtLight1.Text = s
                    ' Setting the entry to 1 records that this line was consumed here. Entries for
                    ' lines this method does not recognise keep the value they had before.
                    arrCheck(n) = 1

                Case "light1color"
                    ' Only red is checked with IsNumeric. Green and blue are converted directly,
                    ' so they must be numeric or empty; empty was turned into 0 above.
                    If IsNumeric(Val1) Then
                        sRed1 = Val1
                        sGreen1 = Val2
                        sBlue1 = Val3
                        ' The three channel values go to the panel as Double. The same three, as
                        ' Single, feed LightColorString, and its result becomes the combo box
                        ' text.
                        cntLights.Color1_R = CType(Val1, Double)
                        ' If Val2 or Val3 is text, this conversion throws. There is no handler in
                        ' this method, so the exception leaves ReadLights and the lines after this
                        ' one are not read.
                        cntLights.Color1_G = CType(Val2, Double)
                        cntLights.Color1_B = CType(Val3, Double)
                        ' LightColorString receives the channels as Single, while the Color1
                        ' properties hold them as Double. For a value such as 0.1 the two hold
                        ' slightly different binary approximations.
                        sColor1 = LightColorString(CType(Val1, Single), CType(Val2, Single), CType(Val3, Single))
                        cntLights.cboLight1Color.Text = sColor1
                        ' For light 1 the colour line is marked only when red is numeric. Lights 2
                        ' to 12 mark their colour line in every case.
                        arrCheck(n) = 1
                    End If

                Case "light1type"
                    If IsNumeric(Val1) Then
                        ' Val1 is a string compared with integers, so the comparison is numeric:
                        ' "1" and "1.0" both match 1. Codes 1, 2, 3, 4, 10, 11 and 20 map in that
                        ' order to list indexes 0 to 6. The combo list must keep its items in this
                        ' order for the mapping to hold. Any other code leaves the current
                        ' selection as it was, but the line is still marked as recognised.
                        If Val1 = 1 Then
                            cntLights.cboLight1Type.SelectedIndex = 0
                        ElseIf Val1 = 2 Then
                            cntLights.cboLight1Type.SelectedIndex = 1
                        ElseIf Val1 = 3 Then
                            cntLights.cboLight1Type.SelectedIndex = 2
                        ElseIf Val1 = 4 Then
                            cntLights.cboLight1Type.SelectedIndex = 3
                        ElseIf Val1 = 10 Then
                            ' A code of 10 lands here, on index 4. The list index follows the
                            ' position of the code in the sequence 1, 2, 3, 4, 10, 11, 20, not the
                            ' code's value.
                            cntLights.cboLight1Type.SelectedIndex = 4
                        ElseIf Val1 = 11 Then
                            cntLights.cboLight1Type.SelectedIndex = 5
                        ElseIf Val1 = 20 Then
                            cntLights.cboLight1Type.SelectedIndex = 6
                        End If
                    End If
                    ' The mark sits outside the IsNumeric block, so a type line whose value is
                    ' text is still counted as handled, even though the selection does not change.
                    arrCheck(n) = 1

                Case "light1radius"
                    If IsNumeric(Val1) Then
                        ' NumericUpDown.Value throws ArgumentOutOfRangeException when the value
                        ' lies outside the control's Minimum..Maximum, so the radius in the file
                        ' must fit the configured range.
                        cntLights.numLight1Radius.Value = CType(Val1, Decimal)
                    End If
                    arrCheck(n) = 1

                Case "light1attenuation"
                    ' Val1 is a string, so the multiplication first converts it to Double. "0.25"
                    ' becomes 250.0, and CInt then gives the integer 250 for the bar.
                    If IsNumeric(Val1) Then
                        ' The file value is scaled by 1000 for the integer track bar, so 0.25
                        ' becomes 250 and 1 becomes 1000. CInt rounds to the nearest integer and
                        ' sends halves to the even neighbour. TrackBar.Value throws
                        ' ArgumentOutOfRangeException outside the bar's Minimum..Maximum, so the
                        ' scaled value must lie in that range.
                        cntLights.trbLight1Attenuation.Value = CInt(Val1 * 1000)
                    End If
                    arrCheck(n) = 1

                ' Lights 2 to 12 repeat the light 1 handling with their own numbered controls. A
                ' change to one block needs the same change in the other eleven.
                Case "light2position"
                    ' Worked case: "light2position 1.234 -0.5 7 # tail". The three values show as
                    ' X 1.23, Y -0.50 and Z 7.00. The remainder after the third value is "# tail",
                    ' so the note box gets "tail".
                    cntLights.chbLightInclude2.Checked = True
                    If IsNumeric(Val1) Then
                        Val1_sgl = CType(Val1, Single)
                        cntLights.lblLight2PositionVal_X.Text = Format(Val1_sgl, "#0.00")
                    End If
                    If IsNumeric(Val2) Then
                        Val2_sgl = CType(Val2, Single)
                        cntLights.lblLight2PositionVal_Y.Text = Format(Val2_sgl, "#0.00")
                    End If
                    If IsNumeric(Val3) Then
                        Val3_sgl = CType(Val3, Single)
                        cntLights.lblLight2PositionVal_Z.Text = Format(Val3_sgl, "#0.00")
                    End If
                    cntLights.txtLight2.Text = s
                    arrCheck(n) = 1

                Case "light2color"
                    ' Worked case: "light2color 1 0.5" has no third value, so Val3 is "0".
                    ' Color2_R becomes 1, Color2_G 0.5 and Color2_B 0.
                    If IsNumeric(Val1) Then
                        sRed2 = Val1
                        sGreen2 = Val2
                        sBlue2 = Val3
                        cntLights.Color2_R = CType(Val1, Double)
                        cntLights.Color2_G = CType(Val2, Double)
                        cntLights.Color2_B = CType(Val3, Double)
                        sColor2 = LightColorString(CType(Val1, Single), CType(Val2, Single), CType(Val3, Single))
                        cntLights.cboLight2Color.Text = sColor2
                    End If
                    arrCheck(n) = 1

                Case "light2type"
                    If IsNumeric(Val1) Then
                        ' The comparison is numeric, so "2.0" still selects index 1. A code with a
                        ' fraction, such as "1.5", matches no branch and leaves the selection
                        ' unchanged.
                        If Val1 = 1 Then
                            cntLights.cboLight2Type.SelectedIndex = 0
                        ElseIf Val1 = 2 Then
                            cntLights.cboLight2Type.SelectedIndex = 1
                        ElseIf Val1 = 3 Then
                            cntLights.cboLight2Type.SelectedIndex = 2
                        ElseIf Val1 = 4 Then
                            cntLights.cboLight2Type.SelectedIndex = 3
                        ElseIf Val1 = 10 Then
                            cntLights.cboLight2Type.SelectedIndex = 4
                        ElseIf Val1 = 11 Then
                            cntLights.cboLight2Type.SelectedIndex = 5
                        ElseIf Val1 = 20 Then
                            cntLights.cboLight2Type.SelectedIndex = 6
                        End If
                    End If
                    arrCheck(n) = 1

                Case "light2radius"
                    If IsNumeric(Val1) Then
                        ' Converting the string directly to Decimal keeps the digits as written,
                        ' so "2.50" becomes 2.50. The only range check is the control's own, which
                        ' throws when the value falls outside it.
                        cntLights.numLight2Radius.Value = CType(Val1, Decimal)
                    End If
                    arrCheck(n) = 1

                Case "light2attenuation"
                    If IsNumeric(Val1) Then
                        ' Values below 0.0005 vanish on the integer bar. For example,
                        ' "light2attenuation 0.0004" gives 0.4, which CInt turns into 0.
                        cntLights.trbLight2Attenuation.Value = CInt(Val1 * 1000)
                    End If
                    arrCheck(n) = 1

                Case "light3position"
                    ' The box is ticked before any value is checked. A bare "light3position" line
                    ' ticks it and leaves X unchanged, because an empty Val1 fails IsNumeric,
                    ' while Y and Z show 0.00 from their "0" defaults.
                    cntLights.chbLightInclude3.Checked = True
                    If IsNumeric(Val1) Then
                        Val1_sgl = CType(Val1, Single)
                        cntLights.lblLight3PositionVal_X.Text = Format(Val1_sgl, "#0.00")
                    End If
                    If IsNumeric(Val2) Then
                        Val2_sgl = CType(Val2, Single)
                        cntLights.lblLight3PositionVal_Y.Text = Format(Val2_sgl, "#0.00")
                    End If
                    If IsNumeric(Val3) Then
                        Val3_sgl = CType(Val3, Single)
                        cntLights.lblLight3PositionVal_Z.Text = Format(Val3_sgl, "#0.00")
                    End If
                    ' s was trimmed once above, so only spaces at its ends are gone and a note
                    ' such as "left tip" keeps its inner space.
                    cntLights.txtLight3.Text = s
                    arrCheck(n) = 1

                Case "light3color"
                    If IsNumeric(Val1) Then
                        sRed3 = Val1
                        sGreen3 = Val2
                        sBlue3 = Val3
                        ' No range check is made on colour channels. Values such as 2 or -1 pass
                        ' unchanged to the Color3 properties and to LightColorString.
                        cntLights.Color3_R = CType(Val1, Double)
                        cntLights.Color3_G = CType(Val2, Double)
                        cntLights.Color3_B = CType(Val3, Double)
                        sColor3 = LightColorString(CType(Val1, Single), CType(Val2, Single), CType(Val3, Single))
                        cntLights.cboLight3Color.Text = sColor3
                    End If
                    arrCheck(n) = 1

                Case "light3type"
                    If IsNumeric(Val1) Then
                        ' Worked case: "light3type 20" runs through every earlier branch and
                        ' selects index 6. "light3type 5" matches none and leaves the current
                        ' item, but the line is still marked below.
                        If Val1 = 1 Then
                            cntLights.cboLight3Type.SelectedIndex = 0
                        ElseIf Val1 = 2 Then
                            cntLights.cboLight3Type.SelectedIndex = 1
                        ElseIf Val1 = 3 Then
                            cntLights.cboLight3Type.SelectedIndex = 2
                        ElseIf Val1 = 4 Then
                            cntLights.cboLight3Type.SelectedIndex = 3
                        ElseIf Val1 = 10 Then
                            cntLights.cboLight3Type.SelectedIndex = 4
                        ElseIf Val1 = 11 Then
                            cntLights.cboLight3Type.SelectedIndex = 5
                        ElseIf Val1 = 20 Then
                            cntLights.cboLight3Type.SelectedIndex = 6
                        End If
                    End If
                    arrCheck(n) = 1

                Case "light3radius"
                    If IsNumeric(Val1) Then
                        cntLights.numLight3Radius.Value = CType(Val1, Decimal)
                    End If
                    arrCheck(n) = 1

                Case "light3attenuation"
                    If IsNumeric(Val1) Then
                        ' The scaled value can be negative. "-0.1" gives -100, which must lie
                        ' within the bar's Minimum or the assignment throws.
                        cntLights.trbLight3Attenuation.Value = CInt(Val1 * 1000)
                    End If
                    arrCheck(n) = 1

                Case "light4position"
                    ' When light4position appears twice, the second line's values and note replace
                    ' the first's, and the include box stays ticked. A second line without a note
                    ' empties the note box.
                    cntLights.chbLightInclude4.Checked = True
                    If IsNumeric(Val1) Then
                        Val1_sgl = CType(Val1, Single)
                        cntLights.lblLight4PositionVal_X.Text = Format(Val1_sgl, "#0.00")
                    End If
                    If IsNumeric(Val2) Then
                        Val2_sgl = CType(Val2, Single)
                        cntLights.lblLight4PositionVal_Y.Text = Format(Val2_sgl, "#0.00")
                    End If
                    If IsNumeric(Val3) Then
                        Val3_sgl = CType(Val3, Single)
                        cntLights.lblLight4PositionVal_Z.Text = Format(Val3_sgl, "#0.00")
                    End If
                    cntLights.txtLight4.Text = s
                    arrCheck(n) = 1

                Case "light4color"
                    If IsNumeric(Val1) Then
                        sRed4 = Val1
                        sGreen4 = Val2
                        sBlue4 = Val3
                        ' The Double properties take the file values unchanged, so "0.5" sets
                        ' Color4_R to 0.5. Only attenuation and the timing keys are scaled.
                        cntLights.Color4_R = CType(Val1, Double)
                        cntLights.Color4_G = CType(Val2, Double)
                        cntLights.Color4_B = CType(Val3, Double)
                        sColor4 = LightColorString(CType(Val1, Single), CType(Val2, Single), CType(Val3, Single))
                        cntLights.cboLight4Color.Text = sColor4
                    End If
                    arrCheck(n) = 1

                Case "light4type"
                    If IsNumeric(Val1) Then
                        ' "4.0" compares equal to 4 and selects index 3, the same as "4".
                        If Val1 = 1 Then
                            cntLights.cboLight4Type.SelectedIndex = 0
                        ElseIf Val1 = 2 Then
                            cntLights.cboLight4Type.SelectedIndex = 1
                        ElseIf Val1 = 3 Then
                            cntLights.cboLight4Type.SelectedIndex = 2
                        ElseIf Val1 = 4 Then
                            cntLights.cboLight4Type.SelectedIndex = 3
                        ElseIf Val1 = 10 Then
                            cntLights.cboLight4Type.SelectedIndex = 4
                        ElseIf Val1 = 11 Then
                            cntLights.cboLight4Type.SelectedIndex = 5
                        ElseIf Val1 = 20 Then
                            cntLights.cboLight4Type.SelectedIndex = 6
                        End If
                    End If
                    arrCheck(n) = 1

                Case "light4radius"
                    If IsNumeric(Val1) Then
                        ' "light4radius abc" fails IsNumeric, so the radius keeps its current
                        ' value, but the line is still marked as recognised below.
                        cntLights.numLight4Radius.Value = CType(Val1, Decimal)
                    End If
                    arrCheck(n) = 1

                Case "light4attenuation"
                    If IsNumeric(Val1) Then
                        ' A file value of 1 gives exactly 1000, and 0.5 gives 500, so the bar's
                        ' Maximum must cover the largest value times 1000.
                        cntLights.trbLight4Attenuation.Value = CInt(Val1 * 1000)
                    End If
                    arrCheck(n) = 1

                Case "light5position"
                    ' Worked case: "light5position 1 2 # tip". The note is found after the second
                    ' value, so sLine is emptied and Val3 becomes "0": X 1.00, Y 2.00, Z 0.00,
                    ' note "tip".
                    cntLights.chbLightInclude5.Checked = True
                    If IsNumeric(Val1) Then
                        Val1_sgl = CType(Val1, Single)
                        cntLights.lblLight5PositionVal_X.Text = Format(Val1_sgl, "#0.00")
                    End If
                    If IsNumeric(Val2) Then
                        Val2_sgl = CType(Val2, Single)
                        cntLights.lblLight5PositionVal_Y.Text = Format(Val2_sgl, "#0.00")
                    End If
                    If IsNumeric(Val3) Then
                        Val3_sgl = CType(Val3, Single)
                        cntLights.lblLight5PositionVal_Z.Text = Format(Val3_sgl, "#0.00")
                    End If
                    cntLights.txtLight5.Text = s
                    arrCheck(n) = 1

                Case "light5color"
                    If IsNumeric(Val1) Then
                        sRed5 = Val1
                        sGreen5 = Val2
                        sBlue5 = Val3
                        cntLights.Color5_R = CType(Val1, Double)
                        cntLights.Color5_G = CType(Val2, Double)
                        cntLights.Color5_B = CType(Val3, Double)
                        sColor5 = LightColorString(CType(Val1, Single), CType(Val2, Single), CType(Val3, Single))
                        cntLights.cboLight5Color.Text = sColor5
                    End If
                    arrCheck(n) = 1

                Case "light5type"
                    If IsNumeric(Val1) Then
                        If Val1 = 1 Then
                            cntLights.cboLight5Type.SelectedIndex = 0
                        ElseIf Val1 = 2 Then
                            cntLights.cboLight5Type.SelectedIndex = 1
                        ElseIf Val1 = 3 Then
                            cntLights.cboLight5Type.SelectedIndex = 2
                        ElseIf Val1 = 4 Then
                            cntLights.cboLight5Type.SelectedIndex = 3
                        ElseIf Val1 = 10 Then
                            cntLights.cboLight5Type.SelectedIndex = 4
                        ElseIf Val1 = 11 Then
                            cntLights.cboLight5Type.SelectedIndex = 5
                        ElseIf Val1 = 20 Then
                            cntLights.cboLight5Type.SelectedIndex = 6
                        End If
                    End If
                    arrCheck(n) = 1

                Case "light5radius"
                    If IsNumeric(Val1) Then
                        cntLights.numLight5Radius.Value = CType(Val1, Decimal)
                    End If
                    arrCheck(n) = 1

                Case "light5attenuation"
                    If IsNumeric(Val1) Then
                        cntLights.trbLight5Attenuation.Value = CInt(Val1 * 1000)
                    End If
                    arrCheck(n) = 1

                Case "light6position"
                    ' Positions reach the panel only as label text. This method keeps no numeric
                    ' copy, so anything that needs the numbers back must read them from these
                    ' labels.
                    cntLights.chbLightInclude6.Checked = True
                    If IsNumeric(Val1) Then
                        Val1_sgl = CType(Val1, Single)
                        cntLights.lblLight6PositionVal_X.Text = Format(Val1_sgl, "#0.00")
                    End If
                    If IsNumeric(Val2) Then
                        Val2_sgl = CType(Val2, Single)
                        cntLights.lblLight6PositionVal_Y.Text = Format(Val2_sgl, "#0.00")
                    End If
                    If IsNumeric(Val3) Then
                        Val3_sgl = CType(Val3, Single)
                        cntLights.lblLight6PositionVal_Z.Text = Format(Val3_sgl, "#0.00")
                    End If
                    cntLights.txtLight6.Text = s
                    arrCheck(n) = 1

                Case "light6color"
                    If IsNumeric(Val1) Then
                        sRed6 = Val1
                        sGreen6 = Val2
                        sBlue6 = Val3
                        ' A colour line with only a red value, such as "light6color 0.8", still
                        ' converts cleanly, because green and blue were defaulted to "0" above.
                        cntLights.Color6_R = CType(Val1, Double)
                        cntLights.Color6_G = CType(Val2, Double)
                        cntLights.Color6_B = CType(Val3, Double)
                        sColor6 = LightColorString(CType(Val1, Single), CType(Val2, Single), CType(Val3, Single))
                        cntLights.cboLight6Color.Text = sColor6
                    End If
                    arrCheck(n) = 1

                Case "light6type"
                    If IsNumeric(Val1) Then
                        If Val1 = 1 Then
                            cntLights.cboLight6Type.SelectedIndex = 0
                        ElseIf Val1 = 2 Then
                            cntLights.cboLight6Type.SelectedIndex = 1
                        ElseIf Val1 = 3 Then
                            cntLights.cboLight6Type.SelectedIndex = 2
                        ElseIf Val1 = 4 Then
                            cntLights.cboLight6Type.SelectedIndex = 3
                        ElseIf Val1 = 10 Then
                            cntLights.cboLight6Type.SelectedIndex = 4
                        ElseIf Val1 = 11 Then
                            cntLights.cboLight6Type.SelectedIndex = 5
                        ElseIf Val1 = 20 Then
                            cntLights.cboLight6Type.SelectedIndex = 6
                        End If
                    End If
                    arrCheck(n) = 1

                Case "light6radius"
                    If IsNumeric(Val1) Then
                        cntLights.numLight6Radius.Value = CType(Val1, Decimal)
                    End If
                    arrCheck(n) = 1

                Case "light6attenuation"
                    If IsNumeric(Val1) Then
                        cntLights.trbLight6Attenuation.Value = CInt(Val1 * 1000)
                    End If
                    arrCheck(n) = 1

                Case "light7position"
                    ' With more than three numbers, as in "light7position 1 2 3 4", only the first
                    ' three are shown. The fourth goes to Nameval1 and reaches no control.
                    cntLights.chbLightInclude7.Checked = True
                    If IsNumeric(Val1) Then
                        Val1_sgl = CType(Val1, Single)
                        cntLights.lblLight7PositionVal_X.Text = Format(Val1_sgl, "#0.00")
                    End If
                    If IsNumeric(Val2) Then
                        Val2_sgl = CType(Val2, Single)
                        cntLights.lblLight7PositionVal_Y.Text = Format(Val2_sgl, "#0.00")
                    End If
                    If IsNumeric(Val3) Then
                        Val3_sgl = CType(Val3, Single)
                        cntLights.lblLight7PositionVal_Z.Text = Format(Val3_sgl, "#0.00")
                    End If
                    cntLights.txtLight7.Text = s
                    arrCheck(n) = 1

                Case "light7color"
                    If IsNumeric(Val1) Then
                        sRed7 = Val1
                        sGreen7 = Val2
                        sBlue7 = Val3
                        ' These conversions run in order. If Val3 is text, Color7_R and Color7_G
                        ' are already updated by the time the blue conversion throws.
                        cntLights.Color7_R = CType(Val1, Double)
                        cntLights.Color7_G = CType(Val2, Double)
                        cntLights.Color7_B = CType(Val3, Double)
                        sColor7 = LightColorString(CType(Val1, Single), CType(Val2, Single), CType(Val3, Single))
                        cntLights.cboLight7Color.Text = sColor7
                    End If
                    arrCheck(n) = 1

                Case "light7type"
                    If IsNumeric(Val1) Then
                        If Val1 = 1 Then
                            cntLights.cboLight7Type.SelectedIndex = 0
                        ElseIf Val1 = 2 Then
                            cntLights.cboLight7Type.SelectedIndex = 1
                        ElseIf Val1 = 3 Then
                            cntLights.cboLight7Type.SelectedIndex = 2
                        ElseIf Val1 = 4 Then
                            cntLights.cboLight7Type.SelectedIndex = 3
                        ElseIf Val1 = 10 Then
                            cntLights.cboLight7Type.SelectedIndex = 4
                        ElseIf Val1 = 11 Then
                            cntLights.cboLight7Type.SelectedIndex = 5
                        ElseIf Val1 = 20 Then
                            cntLights.cboLight7Type.SelectedIndex = 6
                        End If
                    End If
                    arrCheck(n) = 1

                Case "light7radius"
                    If IsNumeric(Val1) Then
                        ' "light7radius 3 # wide" still sets the radius to 3. The note is parsed
                        ' into s, but no radius case writes it anywhere.
                        cntLights.numLight7Radius.Value = CType(Val1, Decimal)
                    End If
                    arrCheck(n) = 1

                Case "light7attenuation"
                    If IsNumeric(Val1) Then
                        ' The bar holds whole numbers, so detail finer than 0.001 is lost. For
                        ' example, 0.1234 becomes 123.4 and then 123.
                        cntLights.trbLight7Attenuation.Value = CInt(Val1 * 1000)
                    End If
                    arrCheck(n) = 1

                Case "light8position"
                    ' Nothing in this method clears the include box. If the file has no
                    ' light8position line, chbLightInclude8 keeps the state it had before
                    ' ReadLights ran.
                    cntLights.chbLightInclude8.Checked = True
                    If IsNumeric(Val1) Then
                        Val1_sgl = CType(Val1, Single)
                        cntLights.lblLight8PositionVal_X.Text = Format(Val1_sgl, "#0.00")
                    End If
                    If IsNumeric(Val2) Then
                        Val2_sgl = CType(Val2, Single)
                        cntLights.lblLight8PositionVal_Y.Text = Format(Val2_sgl, "#0.00")
                    End If
                    If IsNumeric(Val3) Then
                        Val3_sgl = CType(Val3, Single)
                        cntLights.lblLight8PositionVal_Z.Text = Format(Val3_sgl, "#0.00")
                    End If
                    cntLights.txtLight8.Text = s
                    arrCheck(n) = 1

                Case "light8color"
                    ' A bare "light8color" line has an empty Val1, which fails IsNumeric, so green
                    ' and blue are ignored even though they were defaulted to "0".
                    If IsNumeric(Val1) Then
                        sRed8 = Val1
                        sGreen8 = Val2
                        sBlue8 = Val3
                        cntLights.Color8_R = CType(Val1, Double)
                        cntLights.Color8_G = CType(Val2, Double)
                        cntLights.Color8_B = CType(Val3, Double)
                        sColor8 = LightColorString(CType(Val1, Single), CType(Val2, Single), CType(Val3, Single))
                        cntLights.cboLight8Color.Text = sColor8
                    End If
                    arrCheck(n) = 1

                Case "light8type"
                    If IsNumeric(Val1) Then
                        If Val1 = 1 Then
                            cntLights.cboLight8Type.SelectedIndex = 0
                        ElseIf Val1 = 2 Then
                            cntLights.cboLight8Type.SelectedIndex = 1
                        ElseIf Val1 = 3 Then
                            cntLights.cboLight8Type.SelectedIndex = 2
                        ElseIf Val1 = 4 Then
                            cntLights.cboLight8Type.SelectedIndex = 3
                        ElseIf Val1 = 10 Then
                            cntLights.cboLight8Type.SelectedIndex = 4
                        ElseIf Val1 = 11 Then
                            cntLights.cboLight8Type.SelectedIndex = 5
                        ElseIf Val1 = 20 Then
                            cntLights.cboLight8Type.SelectedIndex = 6
                        End If
                    End If
                    arrCheck(n) = 1

                Case "light8radius"
                    If IsNumeric(Val1) Then
                        cntLights.numLight8Radius.Value = CType(Val1, Decimal)
                    End If
                    arrCheck(n) = 1

                Case "light8attenuation"
                    If IsNumeric(Val1) Then
                        cntLights.trbLight8Attenuation.Value = CInt(Val1 * 1000)
                    End If
                    arrCheck(n) = 1

                Case "light9position"
                    ' Formatting goes through Single, so a long value such as 12.345678 is first
                    ' held to Single precision and then shown rounded to two decimals, as 12.35.
                    cntLights.chbLightInclude9.Checked = True
                    If IsNumeric(Val1) Then
                        Val1_sgl = CType(Val1, Single)
                        cntLights.lblLight9PositionVal_X.Text = Format(Val1_sgl, "#0.00")
                    End If
                    If IsNumeric(Val2) Then
                        Val2_sgl = CType(Val2, Single)
                        cntLights.lblLight9PositionVal_Y.Text = Format(Val2_sgl, "#0.00")
                    End If
                    If IsNumeric(Val3) Then
                        Val3_sgl = CType(Val3, Single)
                        cntLights.lblLight9PositionVal_Z.Text = Format(Val3_sgl, "#0.00")
                    End If
                    cntLights.txtLight9.Text = s
                    arrCheck(n) = 1

                Case "light9color"
                    If IsNumeric(Val1) Then
                        sRed9 = Val1
                        sGreen9 = Val2
                        sBlue9 = Val3
                        cntLights.Color9_R = CType(Val1, Double)
                        cntLights.Color9_G = CType(Val2, Double)
                        cntLights.Color9_B = CType(Val3, Double)
                        sColor9 = LightColorString(CType(Val1, Single), CType(Val2, Single), CType(Val3, Single))
                        cntLights.cboLight9Color.Text = sColor9
                    End If
                    arrCheck(n) = 1

                Case "light9type"
                    If IsNumeric(Val1) Then
                        ' Worked case: "light9type 10" selects index 4. "light9type 0" matches no
                        ' branch and leaves the selection as it was.
                        If Val1 = 1 Then
                            cntLights.cboLight9Type.SelectedIndex = 0
                        ElseIf Val1 = 2 Then
                            cntLights.cboLight9Type.SelectedIndex = 1
                        ElseIf Val1 = 3 Then
                            cntLights.cboLight9Type.SelectedIndex = 2
                        ElseIf Val1 = 4 Then
                            cntLights.cboLight9Type.SelectedIndex = 3
                        ElseIf Val1 = 10 Then
                            cntLights.cboLight9Type.SelectedIndex = 4
                        ElseIf Val1 = 11 Then
                            cntLights.cboLight9Type.SelectedIndex = 5
                        ElseIf Val1 = 20 Then
                            cntLights.cboLight9Type.SelectedIndex = 6
                        End If
                    End If
                    arrCheck(n) = 1

                Case "light9radius"
                    If IsNumeric(Val1) Then
                        cntLights.numLight9Radius.Value = CType(Val1, Decimal)
                    End If
                    arrCheck(n) = 1

                Case "light9attenuation"
                    If IsNumeric(Val1) Then
                        cntLights.trbLight9Attenuation.Value = CInt(Val1 * 1000)
                    End If
                    arrCheck(n) = 1

                Case "light10position"
                    ' Because the key was lower-cased, "Light10Position" lands here too. A
                    ' shortened key such as "light10pos" does not match and is left unmarked.
                    cntLights.chbLightInclude10.Checked = True
                    If IsNumeric(Val1) Then
                        Val1_sgl = CType(Val1, Single)
                        cntLights.lblLight10PositionVal_X.Text = Format(Val1_sgl, "#0.00")
                    End If
                    If IsNumeric(Val2) Then
                        Val2_sgl = CType(Val2, Single)
                        cntLights.lblLight10PositionVal_Y.Text = Format(Val2_sgl, "#0.00")
                    End If
                    If IsNumeric(Val3) Then
                        Val3_sgl = CType(Val3, Single)
                        cntLights.lblLight10PositionVal_Z.Text = Format(Val3_sgl, "#0.00")
                    End If
                    cntLights.txtLight10.Text = s
                    arrCheck(n) = 1

                Case "light10color"
                    If IsNumeric(Val1) Then
                        sRed10 = Val1
                        sGreen10 = Val2
                        sBlue10 = Val3
                        cntLights.Color10_R = CType(Val1, Double)
                        cntLights.Color10_G = CType(Val2, Double)
                        cntLights.Color10_B = CType(Val3, Double)
                        sColor10 = LightColorString(CType(Val1, Single), CType(Val2, Single), CType(Val3, Single))
                        cntLights.cboLight10Color.Text = sColor10
                    End If
                    arrCheck(n) = 1

                Case "light10type"
                    If IsNumeric(Val1) Then
                        If Val1 = 1 Then
                            cntLights.cboLight10Type.SelectedIndex = 0
                        ElseIf Val1 = 2 Then
                            cntLights.cboLight10Type.SelectedIndex = 1
                        ElseIf Val1 = 3 Then
                            cntLights.cboLight10Type.SelectedIndex = 2
                        ElseIf Val1 = 4 Then
                            cntLights.cboLight10Type.SelectedIndex = 3
                        ElseIf Val1 = 10 Then
                            cntLights.cboLight10Type.SelectedIndex = 4
                        ElseIf Val1 = 11 Then
                            cntLights.cboLight10Type.SelectedIndex = 5
                        ElseIf Val1 = 20 Then
                            cntLights.cboLight10Type.SelectedIndex = 6
                        End If
                    End If
                    arrCheck(n) = 1

                Case "light10radius"
                    If IsNumeric(Val1) Then
                        ' IsNumeric and the Decimal conversion both follow the current culture, so
                        ' the decimal separator in the file must suit that culture for the value
                        ' to be accepted.
                        cntLights.numLight10Radius.Value = CType(Val1, Decimal)
                    End If
                    arrCheck(n) = 1

                Case "light10attenuation"
                    If IsNumeric(Val1) Then
                        cntLights.trbLight10Attenuation.Value = CInt(Val1 * 1000)
                    End If
                    arrCheck(n) = 1

                Case "light11position"
                    cntLights.chbLightInclude11.Checked = True
                    If IsNumeric(Val1) Then
                        Val1_sgl = CType(Val1, Single)
                        cntLights.lblLight11PositionVal_X.Text = Format(Val1_sgl, "#0.00")
                    End If
                    If IsNumeric(Val2) Then
                        Val2_sgl = CType(Val2, Single)
                        cntLights.lblLight11PositionVal_Y.Text = Format(Val2_sgl, "#0.00")
                    End If
                    If IsNumeric(Val3) Then
                        Val3_sgl = CType(Val3, Single)
                        cntLights.lblLight11PositionVal_Z.Text = Format(Val3_sgl, "#0.00")
                    End If
                    cntLights.txtLight11.Text = s
                    arrCheck(n) = 1

                Case "light11color"
                    If IsNumeric(Val1) Then
                        sRed11 = Val1
                        sGreen11 = Val2
                        sBlue11 = Val3
                        cntLights.Color11_R = CType(Val1, Double)
                        cntLights.Color11_G = CType(Val2, Double)
                        cntLights.Color11_B = CType(Val3, Double)
                        sColor11 = LightColorString(CType(Val1, Single), CType(Val2, Single), CType(Val3, Single))
                        cntLights.cboLight11Color.Text = sColor11
                    End If
                    arrCheck(n) = 1

                Case "light11type"
                    If IsNumeric(Val1) Then
                        If Val1 = 1 Then
                            cntLights.cboLight11Type.SelectedIndex = 0
                        ElseIf Val1 = 2 Then
                            cntLights.cboLight11Type.SelectedIndex = 1
                        ElseIf Val1 = 3 Then
                            cntLights.cboLight11Type.SelectedIndex = 2
                        ElseIf Val1 = 4 Then
                            cntLights.cboLight11Type.SelectedIndex = 3
                        ElseIf Val1 = 10 Then
                            cntLights.cboLight11Type.SelectedIndex = 4
                        ElseIf Val1 = 11 Then
                            cntLights.cboLight11Type.SelectedIndex = 5
                        ElseIf Val1 = 20 Then
                            cntLights.cboLight11Type.SelectedIndex = 6
                        End If
                    End If
                    arrCheck(n) = 1

                Case "light11radius"
                    If IsNumeric(Val1) Then
                        cntLights.numLight11Radius.Value = CType(Val1, Decimal)
                    End If
                    arrCheck(n) = 1

                Case "light11attenuation"
                    If IsNumeric(Val1) Then
                        cntLights.trbLight11Attenuation.Value = CInt(Val1 * 1000)
                    End If
                    arrCheck(n) = 1

                Case "light12position"
                    ' Worked case: "light12position # spare". The "#" is the first token, so it
                    ' becomes Val1 and no note is found. Val2 is "spare" and Val3 defaults to "0".
                    ' The box is ticked, X and Y keep their text, Z shows 0.00, and the note box
                    ' is emptied.
                    cntLights.chbLightInclude12.Checked = True
                    If IsNumeric(Val1) Then
                        Val1_sgl = CType(Val1, Single)
                        cntLights.lblLight12PositionVal_X.Text = Format(Val1_sgl, "#0.00")
                    End If
                    If IsNumeric(Val2) Then
                        Val2_sgl = CType(Val2, Single)
                        cntLights.lblLight12PositionVal_Y.Text = Format(Val2_sgl, "#0.00")
                    End If
                    If IsNumeric(Val3) Then
                        Val3_sgl = CType(Val3, Single)
                        cntLights.lblLight12PositionVal_Z.Text = Format(Val3_sgl, "#0.00")
                    End If
                    cntLights.txtLight12.Text = s
                    arrCheck(n) = 1

                Case "light12color"
                    If IsNumeric(Val1) Then
                        sRed12 = Val1
                        sGreen12 = Val2
                        sBlue12 = Val3
                        cntLights.Color12_R = CType(Val1, Double)
                        cntLights.Color12_G = CType(Val2, Double)
                        cntLights.Color12_B = CType(Val3, Double)
                        sColor12 = LightColorString(CType(Val1, Single), CType(Val2, Single), CType(Val3, Single))
                        cntLights.cboLight12Color.Text = sColor12
                    End If
                    arrCheck(n) = 1

                Case "light12type"
                    If IsNumeric(Val1) Then
                        If Val1 = 1 Then
                            cntLights.cboLight12Type.SelectedIndex = 0
                        ElseIf Val1 = 2 Then
                            cntLights.cboLight12Type.SelectedIndex = 1
                        ElseIf Val1 = 3 Then
                            cntLights.cboLight12Type.SelectedIndex = 2
                        ElseIf Val1 = 4 Then
                            cntLights.cboLight12Type.SelectedIndex = 3
                        ElseIf Val1 = 10 Then
                            cntLights.cboLight12Type.SelectedIndex = 4
                        ElseIf Val1 = 11 Then
                            cntLights.cboLight12Type.SelectedIndex = 5
                        ElseIf Val1 = 20 Then
                            cntLights.cboLight12Type.SelectedIndex = 6
                        End If
                    End If
                    arrCheck(n) = 1

                Case "light12radius"
                    If IsNumeric(Val1) Then
                        cntLights.numLight12Radius.Value = CType(Val1, Decimal)
                    End If
                    arrCheck(n) = 1

                Case "light12attenuation"
                    If IsNumeric(Val1) Then
                        cntLights.trbLight12Attenuation.Value = CInt(Val1 * 1000)
                    End If
                    arrCheck(n) = 1

                Case "animstrobeontime"
                    ' Unlike the attenuation bars, the scaled value is not rounded to a whole
                    ' number. For example, 0.0125 becomes 12.5 and is kept as a fraction in the
                    ' Decimal.
                    If IsNumeric(Val1) Then
                        ' The timing is multiplied by 1000 and converted to Decimal for the
                        ' NumericUpDown, so 0.5 becomes 500. The scaled value must fit the
                        ' control's range, or the setter throws.
                        cntLights.numAnimStrobeOnTime.Value = CType(Val1 * 1000, Decimal)
                    End If
                    ' Each timing line writes its note box even when s is empty, so a line without
                    ' a note clears any earlier text.
                    cntLights.txtAnimStrobeOnTime.Text = s
                    arrCheck(n) = 1

                Case "animstrobeofftime"
                    ' The note is written outside the IsNumeric block. "animstrobeofftime x #
                    ' slow" leaves the number unchanged but sets the note box to "slow".
                    If IsNumeric(Val1) Then
                        cntLights.numAnimStrobeOffTime.Value = CType(Val1 * 1000, Decimal)
                    End If
                    cntLights.txtAnimStrobeOffTime.Text = s
                    arrCheck(n) = 1

                Case "animwingflashontime"
                    ' Each on time and off time arrives on its own line, and nothing here checks
                    ' one against the other or requires both to be present.
                    If IsNumeric(Val1) Then
                        cntLights.numAnimWingFlashOnTime.Value = CType(Val1 * 1000, Decimal)
                    End If
                    cntLights.txtAnimWingFlashOnTime.Text = s
                    arrCheck(n) = 1

                Case "animwingflashofftime"
                    If IsNumeric(Val1) Then
                        cntLights.numAnimWingFlashOffTime.Value = CType(Val1 * 1000, Decimal)
                    End If
                    cntLights.txtAnimWingFlashOffTime.Text = s
                    arrCheck(n) = 1

                Case "numformationlightlevels"
                    ' The test is numeric, so "20.5" is clamped to 20 while "19.5" passes through
                    ' as 19.5.
                    If IsNumeric(Val1) Then
                        ' Values above 20 are set to 20, while 20 or less go to the control
                        ' unchanged, so 25 shows as 20 and 7 stays 7. There is no lower clamp, so
                        ' small or negative values must still fit the control's Minimum or the
                        ' setter throws.
                        If Val1 > 20 Then
                            ' The clamp writes the literal 20, so this branch throws unless the
                            ' control's Maximum is at least 20.
                            cntLights.numNumFormationLightLevels.Value = 20
                        Else
                            cntLights.numNumFormationLightLevels.Value = CType(Val1, Decimal)
                        End If
                    End If
                    ' As with the timings, a level line without a note empties this box.
                    cntLights.txtNumFormationLightLevels.Text = s
                    ' The line is marked whether or not Val1 was numeric, as with the timing keys
                    ' above.
                    arrCheck(n) = 1
            End Select
        Next n


    End Sub


End Class
