' ReadViews walks every entry of arrLines and reads it as whitespace-separated fields in a fixed
' order: type, ID, X, Y, Z, RotX, RotY, RotZ and FOV. It pulls each field out with FirstWord and
' then passes what is left through CutFirstWord. For the four top gun camera types it copies these
' values into that camera's controls on cntView. Any text after a "#" becomes the camera's
' comment. Each line handled this way is flagged in arrCheck at the same index, so arrCheck must
' have at least as many slots as arrLines. Option Strict Off is what lets X and Y, declared as
' strings, take the integer 0 and later pass through CSng.
Option Strict Off
Option Explicit On

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "ACDAT Viewer"

    Private Sub ReadViews()
        Dim tmpFirstChar, tmpLine, tmpString, tmpComment As String
        Dim bolFR As Boolean

        tmpString = ""
        tmpComment = ""
        bolFR = False

        Dim i As Integer = 0
        For i = 0 To arrLines.Length - 1

            ' The comment is cleared for each line so text from an earlier line cannot carry over
            ' to a camera that has no comment.
            tmpComment = ""

            tmpLine = arrLines(i)
            ' Mid$ counts from 1 and returns an empty string for an empty line, so a blank entry
            ' does not throw here.
            tmpFirstChar = Mid$(tmpLine, 1, 1)
            If tmpFirstChar = "#" Then
                bolFR = True
            Else
                bolFR = False
            End If

            Dim [Type] As String = FirstWord(tmpLine)
            tmpLine = CutFirstWord(tmpLine)
            Dim ID As String = FirstWord(tmpLine)
            tmpLine = CutFirstWord(tmpLine)
            tmpFirstChar = Mid$(tmpLine, 1, 1)
            ' After each field is cut, a remainder that starts with "#" becomes the comment. Mid$
            ' stops at the end of the string even though tmpLine.Length asks for one character too
            ' many, so "#cam" yields "cam". These checks repeat after every field, and the last
            ' one that sees a "#" sets the value that is kept.
            If tmpFirstChar = "#" Then tmpComment = Mid$(tmpLine, 2, tmpLine.Length)

            Dim X As String = FirstWord(tmpLine)
            tmpLine = CutFirstWord(tmpLine)
            tmpFirstChar = Mid$(tmpLine, 1, 1)
            If tmpFirstChar = "#" Then tmpComment = Mid$(tmpLine, 2, tmpLine.Length)

            Dim Y As String = FirstWord(tmpLine)
            tmpLine = CutFirstWord(tmpLine)
            tmpFirstChar = Mid$(tmpLine, 1, 1)
            If tmpFirstChar = "#" Then tmpComment = Mid$(tmpLine, 2, tmpLine.Length)

            Dim Z As String = FirstWord(tmpLine)
            tmpLine = CutFirstWord(tmpLine)
            tmpFirstChar = Mid$(tmpLine, 1, 1)
            If tmpFirstChar = "#" Then tmpComment = Mid$(tmpLine, 2, tmpLine.Length)

            Dim RotX As String = FirstWord(tmpLine)
            tmpLine = CutFirstWord(tmpLine)
            tmpFirstChar = Mid$(tmpLine, 1, 1)
            If tmpFirstChar = "#" Then tmpComment = Mid$(tmpLine, 2, tmpLine.Length)

            Dim RotY As String = FirstWord(tmpLine)
            tmpLine = CutFirstWord(tmpLine)
            tmpFirstChar = Mid$(tmpLine, 1, 1)
            If tmpFirstChar = "#" Then tmpComment = Mid$(tmpLine, 2, tmpLine.Length)

            Dim RotZ As String = FirstWord(tmpLine)
            tmpLine = CutFirstWord(tmpLine)
            tmpFirstChar = Mid$(tmpLine, 1, 1)
            If tmpFirstChar = "#" Then tmpComment = Mid$(tmpLine, 2, tmpLine.Length)

            Dim FOV As String = FirstWord(tmpLine)
            tmpLine = CutFirstWord(tmpLine)
            tmpFirstChar = Mid$(tmpLine, 1, 1)
            If tmpFirstChar = "#" Then tmpComment = Mid$(tmpLine, 2, tmpLine.Length)

            ' A missing X or Y falls back to 0, which CSng later reads as 0.0. Only these two
            ' fields get a default.
            If X = "" Then
                X = 0
            End If
            If Y = "" Then
                Y = 0
            End If

            ' Matching ignores case, so "TopGunCamera1" selects the same branch as
            ' "topguncamera1". Lines with any other type change nothing and stay unflagged in
            ' arrCheck.
            [Type] = LCase([Type])
            ' Trim drops the spaces left between the "#" and the comment text and any trailing
            ' blanks.
            tmpComment = Trim(tmpComment)

            Select Case [Type]

                Case Is = "topguncamera1"
                    ' The ID must be numeric before any control is touched. If it is not, the
                    ' camera's controls keep their previous values, but the line is still flagged
                    ' below.
                    If IsNumeric(ID) Then
                        cntView.numTopGunCamera1.Value = CDec(ID)
                        Dim floX As Single = CSng(X)
                        Dim floY As Single = CSng(Y)
                        Dim floZ As Single = CSng(Z)
                        ' The format "#0.00" always shows at least one integer digit and rounds to
                        ' two decimals, so 1.5 shows as "1.50" and 0.257 as "0.26".
                        cntView.lblTopGunCamera1Val_X.Text = Format(floX, "#0.00")
                        cntView.lblTopGunCamera1Val_Y.Text = Format(floY, "#0.00")
                        cntView.lblTopGunCamera1Val_Z.Text = Format(floZ, "#0.00")
                        floX = CSng(RotX)
                        floY = CSng(RotY)
                        floZ = CSng(RotZ)
                        cntView.lblTopGunCamera1Val_RotX.Text = Format(floX, "#0.00")
                        cntView.lblTopGunCamera1Val_RotY.Text = Format(floY, "#0.00")
                        cntView.lblTopGunCamera1Val_RotZ.Text = Format(floZ, "#0.00")
                        ' The file's FOV is scaled by ten for this control, so a FOV of 4.5 sets
                        ' the value to 45.
                        cntView.numTopGunCamera1_Fov.Value = CDbl(FOV) * 10
                        cntView.txtTopGunCamera1.Text = tmpComment
                    End If
                    ' The flag is set whether or not the ID was numeric, so it records that the
                    ' type was recognised, not that values were loaded.
                    arrCheck(i) = 1

                ' This branch repeats the camera 1 mapping, but writes to the camera 2 controls.
                Case Is = "topguncamera2"
                    If IsNumeric(ID) Then
                        cntView.numTopGunCamera2.Value = CDec(ID)
                        Dim floX As Single = CSng(X)
                        Dim floY As Single = CSng(Y)
                        Dim floZ As Single = CSng(Z)
                        cntView.lblTopGunCamera2Val_X.Text = Format(floX, "#0.00")
                        cntView.lblTopGunCamera2Val_Y.Text = Format(floY, "#0.00")
                        cntView.lblTopGunCamera2Val_Z.Text = Format(floZ, "#0.00")
                        floX = CSng(RotX)
                        floY = CSng(RotY)
                        floZ = CSng(RotZ)
                        cntView.lblTopGunCamera2Val_RotX.Text = Format(floX, "#0.00")
                        cntView.lblTopGunCamera2Val_RotY.Text = Format(floY, "#0.00")
                        cntView.lblTopGunCamera2Val_RotZ.Text = Format(floZ, "#0.00")
                        cntView.numTopGunCamera2_Fov.Value = CDbl(FOV) * 10
                        cntView.txtTopGunCamera2.Text = tmpComment
                    End If
                    arrCheck(i) = 1

                ' This branch follows the same mapping for camera 3. Its FOV is likewise
                ' multiplied by ten and its comment is trimmed.
                Case Is = "topguncamera3"
                    If IsNumeric(ID) Then
                        cntView.numTopGunCamera3.Value = CDec(ID)
                        Dim floX As Single = CSng(X)
                        Dim floY As Single = CSng(Y)
                        Dim floZ As Single = CSng(Z)
                        cntView.lblTopGunCamera3Val_X.Text = Format(floX, "#0.00")
                        cntView.lblTopGunCamera3Val_Y.Text = Format(floY, "#0.00")
                        cntView.lblTopGunCamera3Val_Z.Text = Format(floZ, "#0.00")
                        floX = CSng(RotX)
                        floY = CSng(RotY)
                        floZ = CSng(RotZ)
                        cntView.lblTopGunCamera3Val_RotX.Text = Format(floX, "#0.00")
                        cntView.lblTopGunCamera3Val_RotY.Text = Format(floY, "#0.00")
                        cntView.lblTopGunCamera3Val_RotZ.Text = Format(floZ, "#0.00")
                        cntView.numTopGunCamera3_Fov.Value = CDbl(FOV) * 10
                        cntView.txtTopGunCamera3.Text = tmpComment
                    End If
                    arrCheck(i) = 1

                ' This is the last recognised type. It fills the camera 4 controls and flags the
                ' line in the same way as the other three branches.
                Case Is = "topguncamera4"
                    If IsNumeric(ID) Then
                        cntView.numTopGunCamera4.Value = CDec(ID)
                        Dim floX As Single = CSng(X)
                        Dim floY As Single = CSng(Y)
                        Dim floZ As Single = CSng(Z)
                        cntView.lblTopGunCamera4Val_X.Text = Format(floX, "#0.00")
                        cntView.lblTopGunCamera4Val_Y.Text = Format(floY, "#0.00")
                        cntView.lblTopGunCamera4Val_Z.Text = Format(floZ, "#0.00")
                        floX = CSng(RotX)
                        floY = CSng(RotY)
                        floZ = CSng(RotZ)
                        cntView.lblTopGunCamera4Val_RotX.Text = Format(floX, "#0.00")
                        cntView.lblTopGunCamera4Val_RotY.Text = Format(floY, "#0.00")
                        cntView.lblTopGunCamera4Val_RotZ.Text = Format(floZ, "#0.00")
                        cntView.numTopGunCamera4_Fov.Value = CDbl(FOV) * 10
                        cntView.txtTopGunCamera4.Text = tmpComment
                    End If
                    arrCheck(i) = 1

            End Select

        Next

    End Sub


#End Region

End Class
