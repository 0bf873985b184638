' Walks every line held in arrLines, splits each into a keyword, up to eight following tokens and
' an optional trailing '#' comment, and loads the values of known brakes, drag chute and hook
' keywords into the matching controls on cntBrakes, putting the comment text beside them.
' FirstWord and CutFirstWord peel the tokens off one at a time. Each recognized keyword sets its
' index in arrCheck to 1, so arrCheck must be at least as long as arrLines. The rate factor
' keywords read numAirbrakeMaxAngle, so an airbrakemaxangle line should come before them in
' arrLines. Otherwise the control's earlier value is used.
Option Strict Off
Option Explicit On
Partial Public Class fclsMain
	Inherits System.Windows.Forms.Form
#Region "Declares"
	
#End Region
	
	
#Region "ReadBrakes"
	'This function reads the Brakes section of the falcon4.ini file and sets the corresponding Brakes controls
	Private Sub ReadBrakes()

        Dim i As Integer
        Dim Line As String
        Dim Val1 As String
        Dim Comment As String
        Dim CheckIfComment As String
        Dim FirstItem As String
        Dim IsComment As Boolean

        Comment = ""
        IsComment = False

        For i = 0 To arrLines.Length - 1

            ' Reset for every line so a trailing comment from one line is never shown against the
            ' next line's setting.
            Comment = ""
            Line = arrLines(i)
            ' Mid on an empty line returns "", so blank lines are not flagged as comments.
            CheckIfComment = Microsoft.VisualBasic.Mid(Line, 1, 1)
            If CheckIfComment = "#" Then
                Rem It is a comment
                Rem Set comment flag
                IsComment = True
            Else
                IsComment = False
            End If
            ' On a '#' line the keyword keeps its leading '#', so it matches no Case below and the
            ' line falls through unmarked.
            FirstItem = FirstWord(Line)
            Line = CutFirstWord(Line)

            Val1 = FirstWord(Line)
            Line = CutFirstWord(Line)

            ' After each token is cut, the rest of the line is tested for '#'. A later match
            ' overwrites Comment, and any tokens taken after the '#' end up in the later Val
            ' variables.
            CheckIfComment = Microsoft.VisualBasic.Mid(Line, 1, 1)
            If CheckIfComment = "#" Then
                ' Starting at 2 drops the '#', and Mid accepts a length longer than what remains,
                ' so this takes the rest of the line.
                Comment = Microsoft.VisualBasic.Mid(Line, 2, Line.Length)
            End If


            ' Only Val2 and Val3 are read after parsing. They supply Y and Z for the hook tip
            ' location.
            Dim Val2 As String
            Dim Val3 As String
            Dim Val4 As String
            Dim Val5 As String
            Dim Val6 As String
            Dim Val7 As String
            Dim Val8 As String

            Val2 = FirstWord(Line)
            Line = CutFirstWord(Line)

            CheckIfComment = Microsoft.VisualBasic.Mid(Line, 1, 1)
            If CheckIfComment = "#" Then
                Comment = Microsoft.VisualBasic.Mid(Line, 2, Line.Length)
            End If

            Val3 = FirstWord(Line)
            Line = CutFirstWord(Line)
            CheckIfComment = Microsoft.VisualBasic.Mid(Line, 1, 1)
            If CheckIfComment = "#" Then
                Comment = Microsoft.VisualBasic.Mid(Line, 2, Line.Length)
            End If

            Val4 = FirstWord(Line)
            Line = CutFirstWord(Line)
            CheckIfComment = Microsoft.VisualBasic.Mid(Line, 1, 1)
            If CheckIfComment = "#" Then
                Comment = Microsoft.VisualBasic.Mid(Line, 2, Line.Length)
            End If

            Val5 = FirstWord(Line)
            Line = CutFirstWord(Line)
            CheckIfComment = Microsoft.VisualBasic.Mid(Line, 1, 1)
            If CheckIfComment = "#" Then
                Comment = Microsoft.VisualBasic.Mid(Line, 2, Line.Length)
            End If

            Val6 = FirstWord(Line)
            Line = CutFirstWord(Line)
            CheckIfComment = Microsoft.VisualBasic.Mid(Line, 1, 1)
            If CheckIfComment = "#" Then
                Comment = Microsoft.VisualBasic.Mid(Line, 2, Line.Length)
            End If

            Val7 = FirstWord(Line)
            Line = CutFirstWord(Line)
            CheckIfComment = Microsoft.VisualBasic.Mid(Line, 1, 1)
            If CheckIfComment = "#" Then
                Comment = Microsoft.VisualBasic.Mid(Line, 2, Line.Length)
            End If

            Val8 = FirstWord(Line)
            Line = CutFirstWord(Line)
            CheckIfComment = Microsoft.VisualBasic.Mid(Line, 1, 1)
            If CheckIfComment = "#" Then
                Comment = Microsoft.VisualBasic.Mid(Line, 2, Line.Length)
            End If

            ' Hook tip location needs three numbers, so missing Y or Z, or a '#' comment in their
            ' place, read as 0 instead of failing in CSng.
            If Val2 = "" Or Microsoft.VisualBasic.Mid(Val2, 1, 1) = "#" Then Val2 = 0 : Val3 = 0
            ' Kept separate from the Val2 test so a line such as "hooktiplocation 1.5 2.0" still
            ' gets Z = 0 while Y keeps 2.0.
            If Val3 = "" Or Microsoft.VisualBasic.Mid(Val3, 1, 1) = "#" Then Val3 = 0

            ' Lowercasing makes keyword matching case-insensitive. Trim removes the space that
            ' usually follows the '#'.
            FirstItem = LCase(FirstItem)
            Comment = Trim(Comment)

            ' Keywords that match no Case leave their arrCheck entry untouched.
            Select Case FirstItem

                Case "cdspdbfactor"
                    If IsNumeric(Val1) Then
                        ' The factor is held ×1000 so a small fraction fits the control's integer
                        ' steps, e.g. 0.025 becomes 25. Option Strict Off lets the string multiply
                        ' implicitly.
                        cntBrakes.numCDSPDB.Value = Val1 * 1000
                        cntBrakes.txtCDSPDB.Text = Comment
                    End If

                    ' Marked even when the value was not numeric and no control changed.
                    arrCheck(i) = 1

                Case "airbrakemaxangle"
                    If IsNumeric(Val1) Then

                        cntBrakes.numAirbrakeMaxAngle.Value = Val1
                        cntBrakes.txtAirbrakeMaxAngle.Text = Comment
                    End If

                    arrCheck(i) = 1

                Case "airbrakeoutratefactor"
                    If IsNumeric(Val1) Then

                        ' Accepted factors are 0 to 2. The fallback 20 is 2.0 on this control's
                        ' ×10 scale.
                        If Val1 < 0 Or Val1 > 2 Then
                            MessageBox.Show("Airbrake Out Rate Factor was not a good value, reverted to default.", "Warning", System.Windows.Forms.MessageBoxButtons.OK)
                            cntBrakes.numAirbrakeOutRateFactor.Value = 20
                        ElseIf Val1 = 0 Then
                            ' A factor of 0 never moves the airbrake: the longest time the control holds.
                            cntBrakes.numAirbrakeOutRateFactor.Value = cntBrakes.numAirbrakeOutRateFactor.Maximum
                        Else
                            ' Turns the rate factor into a travel time: max angle / (factor × 60),
                            ' rounded to 0.1 and stored ×10. With a 60 degree max angle and factor
                            ' 0.5 that is 60 / 30 = 2.0, stored as 20.
                            cntBrakes.numAirbrakeOutRateFactor.Value = Math.Round(Convert.ToDouble(cntBrakes.numAirbrakeMaxAngle.Value) / (Val1 * 60), 1) * 10
                        End If

                        cntBrakes.txtAirbrakeOutRateFactor.Text = Comment
                    End If

                    arrCheck(i) = 1

                Case "airbrakeinratefactor"
                    If IsNumeric(Val1) Then

                        If Val1 < 0 Or Val1 > 2 Then
                            MessageBox.Show("Airbrake In Rate Factor was not a good value, reverted to default.", "Warning", System.Windows.Forms.MessageBoxButtons.OK)
                            ' Fallback 50 is 5.0 on the same ×10 time scale as the out rate.
                            cntBrakes.numAirbrakeInRateFactor.Value = 50
                        ElseIf Val1 = 0 Then
                            ' A factor of 0 never moves the airbrake: the longest time the control holds.
                            cntBrakes.numAirbrakeInRateFactor.Value = cntBrakes.numAirbrakeInRateFactor.Maximum
                        Else
                            ' Same conversion as the out rate. With a 60 degree max angle and
                            ' factor 0.25 that is 60 / 15 = 4.0, stored as 40.
                            cntBrakes.numAirbrakeInRateFactor.Value = Math.Round(Convert.ToDouble(cntBrakes.numAirbrakeMaxAngle.Value) / (Val1 * 60), 1) * 10
                        End If

                        cntBrakes.txtAirbrakeInRateFactor.Text = Comment
                    End If

                    arrCheck(i) = 1

                Case "airbrakeapproachangle"
                    If IsNumeric(Val1) Then

                        cntBrakes.numAirbrakeApproachAngle.Value = Val1
                        cntBrakes.txtAirbrakeApproachAngle.Text = Comment
                    End If

                    arrCheck(i) = 1

                Case "dragchutecd"
                    If IsNumeric(Val1) Then

                        ' Held ×100, so a drag coefficient of 0.75 shows as 75.
                        cntBrakes.numDragChuteCd.Value = Val1 * 100
                        cntBrakes.txtDragChuteCd.Text = Comment
                    End If

                    arrCheck(i) = 1

                Case "dragchutemaxspeed"
                    If IsNumeric(Val1) Then

                        ' Out-of-range speeds are clamped to 0–200 instead of rejected, and no
                        ' warning is shown.
                        If Val1 > 200 Then
                            cntBrakes.numDragChuteMaxSpeed.Value = 200
                        ElseIf Val1 < 0 Then
                            cntBrakes.numDragChuteMaxSpeed.Value = 0
                        Else
                            cntBrakes.numDragChuteMaxSpeed.Value = Val1
                        End If

                        cntBrakes.txtDragChuteMaxSpeed.Text = Comment
                    End If

                    arrCheck(i) = 1

                Case "dragchutedelay"
                    If IsNumeric(Val1) Then

                        ' Both bounds are exclusive, so 0, negatives and 20 or more all become 2.
                        If Val1 > 0 And Val1 < 20 Then
                            cntBrakes.numDragChuteDelay.Value = Val1
                        Else
                            cntBrakes.numDragChuteDelay.Value = 2
                        End If

                        cntBrakes.txtDragChuteDelay.Text = Comment
                    End If

                    arrCheck(i) = 1

                Case "dragchuteminrunwaylength"
                    If IsNumeric(Val1) Then

                        ' Held ÷100, so 8000 becomes 80. This is the reverse of the other scaled
                        ' fields.
                        cntBrakes.numDragChuteMinRunwayLength.Value = Val1 / 100
                        cntBrakes.txtDragChuteMinRunwayLength.Text = Comment
                    End If

                    arrCheck(i) = 1

                Case "dragchutedropspeed"
                    If IsNumeric(Val1) Then

                        cntBrakes.numDragChuteDropSpeed.Value = Val1
                        cntBrakes.txtDragChuteDropSpeed.Text = Comment
                    End If

                    arrCheck(i) = 1

                Case "hooktiplocation"
                    If IsNumeric(Val1) Then
                        Dim valx, valy, valz As Single
                        ' CSng gets 0 for Y and Z through the fallback above when they are missing
                        ' or replaced by a comment.
                        valx = CSng(Val1)
                        valy = CSng(Val2)
                        valz = CSng(Val3)

                        ' "#0.00" always shows at least one integer digit and two decimals, e.g.
                        ' -0.5 shows as "-0.50".
                        cntBrakes.lblHookVal_X.Text = Format(valx, "#0.00")
                        cntBrakes.lblHookVal_Y.Text = Format(valy, "#0.00")
                        cntBrakes.lblHookVal_Z.Text = Format(valz, "#0.00")

                        cntBrakes.txtHook.Text = Comment
                    End If

                    arrCheck(i) = 1

                Case "animhookangle"
                    If IsNumeric(Val1) Then

                        ' Held ×10, e.g. 45.5 becomes 455. Ticking the checkbox records that the
                        ' optional key was present. A file without the key leaves the box as it
                        ' was.
                        cntBrakes.numAnimHookAngle.Value = Val1 * 10
                        cntBrakes.chbAnimHookAngle.Checked = True
                        cntBrakes.txtAnimHookAngle.Text = Comment
                    End If

                    arrCheck(i) = 1

                Case "animhookrate"
                    If IsNumeric(Val1) Then

                        ' Same ×10 scale and checkbox handling as the hook angle, e.g. a rate of
                        ' 1.5 becomes 15.
                        cntBrakes.numAnimHookRate.Value = Val1 * 10
                        cntBrakes.chbAnimHookRate.Checked = True
                        cntBrakes.txtAnimHookRate.Text = Comment
                    End If

                    arrCheck(i) = 1

            End Select
        Next i

    End Sub
#End Region
End Class
