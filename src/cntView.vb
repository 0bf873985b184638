''' <summary>
''' Keeps the settings of four cameras on screen, each with a count spinner, an FOV spinner, an XYZ
''' location and an XYZ rotation. Spinner changes are copied straight into display labels. Location
''' and rotation are edited in a modal fclsLocation dialog, which is seeded from the labels' current
''' text and writes back only when it closes with OK. The control holds no fields, so these label
''' texts are the only copy of each camera's location and rotation. They must stay numeric text, or
''' the next dialog open fails when it parses them. ClearCamera returns all four cameras to their
''' starting values.
''' </summary>
Public Class cntView

    Private Sub cntView_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub numTopGunCamera1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numTopGunCamera1.ValueChanged
        ' The Decimal value reaches the label through implicit string conversion, so a spinner at
        ' 3 shows "3". The camera 2 to 4 handlers below repeat this pattern for their own
        ' controls.
        lblTopGunCamera1Val.Text = numTopGunCamera1.Value
    End Sub

    Private Sub numTopGunCameraFov1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numTopGunCamera1_Fov.ValueChanged
        ' The FOV spinner counts tenths, so dividing by 10 gives the displayed value. For example,
        ' 90 shows "9.0" and 125 shows "12.5". The "#0.0" format keeps a leading zero, so 5 shows
        ' "0.5".
        lblTopGunCamera1Val_Fov.Text = Format(numTopGunCamera1_Fov.Value / 10, "#0.0")
    End Sub

    Private Sub numTopGunCamera2_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numTopGunCamera2.ValueChanged
        lblTopGunCamera2Val.Text = numTopGunCamera2.Value
    End Sub

    Private Sub numTopGunCameraFov2_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numTopGunCamera2_Fov.ValueChanged
        lblTopGunCamera2Val_Fov.Text = Format(numTopGunCamera2_Fov.Value / 10, "#0.0")
    End Sub

    Private Sub numTopGunCamera3_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numTopGunCamera3.ValueChanged
        lblTopGunCamera3Val.Text = numTopGunCamera3.Value
    End Sub

    Private Sub numTopGunCameraFov3_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numTopGunCamera3_Fov.ValueChanged
        lblTopGunCamera3Val_Fov.Text = Format(numTopGunCamera3_Fov.Value / 10, "#0.0")
    End Sub

    Private Sub numTopGunCamera4_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numTopGunCamera4.ValueChanged
        lblTopGunCamera4Val.Text = numTopGunCamera4.Value
    End Sub

    Private Sub numTopGunCameraFov4_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numTopGunCamera4_Fov.ValueChanged
        lblTopGunCamera4Val_Fov.Text = Format(numTopGunCamera4_Fov.Value / 10, "#0.0")
    End Sub

    ''' <summary>
    ''' The location and rotation handlers all share one shape: seed the dialog from three labels,
    ''' show it modally, and copy the results back on OK.
    ''' </summary>
    Private Sub btnCamera1LocChange_Click(sender As System.Object, e As System.EventArgs) Handles btnCamera1LocChange.Click

        Dim frmLoc As New fclsLocation

        frmLoc.ScreenLabel = "Camera 1"
        ' CSng parses the label text using the current culture. If the text is not a number, this
        ' throws before the dialog ever opens.
        frmLoc.LocX = CSng(lblTopGunCamera1Val_X.Text)
        frmLoc.LocY = CSng(lblTopGunCamera1Val_Y.Text)
        frmLoc.LocZ = CSng(lblTopGunCamera1Val_Z.Text)

        ' Cancel or closing the dialog leaves the three labels unchanged. Writing back with
        ' "#0.00" rounds to two places, so 1.234 is stored as "1.23" and the next edit starts from
        ' 1.23.
        If frmLoc.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblTopGunCamera1Val_X.Text = Format(frmLoc.LocX, "#0.00")
            lblTopGunCamera1Val_Y.Text = Format(frmLoc.LocY, "#0.00")
            lblTopGunCamera1Val_Z.Text = Format(frmLoc.LocZ, "#0.00")
        End If
        ' Forms shown with ShowDialog are not disposed when they close, so the handler releases
        ' the dialog itself on both the OK and the cancel path.
        frmLoc.Dispose()

    End Sub

    Private Sub btnCamera2LocChange_Click(sender As System.Object, e As System.EventArgs) Handles btnCamera2LocChange.Click

        Dim frmLoc As New fclsLocation

        frmLoc.ScreenLabel = "Camera 2"
        frmLoc.LocX = CSng(lblTopGunCamera2Val_X.Text)
        frmLoc.LocY = CSng(lblTopGunCamera2Val_Y.Text)
        frmLoc.LocZ = CSng(lblTopGunCamera2Val_Z.Text)

        If frmLoc.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblTopGunCamera2Val_X.Text = Format(frmLoc.LocX, "#0.00")
            lblTopGunCamera2Val_Y.Text = Format(frmLoc.LocY, "#0.00")
            lblTopGunCamera2Val_Z.Text = Format(frmLoc.LocZ, "#0.00")
        End If
        frmLoc.Dispose()
    End Sub

    Private Sub btnCamera3LocChange_Click(sender As System.Object, e As System.EventArgs) Handles btnCamera3LocChange.Click
        Dim frmLoc As New fclsLocation

        frmLoc.ScreenLabel = "Camera 3"
        frmLoc.LocX = CSng(lblTopGunCamera3Val_X.Text)
        frmLoc.LocY = CSng(lblTopGunCamera3Val_Y.Text)
        frmLoc.LocZ = CSng(lblTopGunCamera3Val_Z.Text)

        If frmLoc.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblTopGunCamera3Val_X.Text = Format(frmLoc.LocX, "#0.00")
            lblTopGunCamera3Val_Y.Text = Format(frmLoc.LocY, "#0.00")
            lblTopGunCamera3Val_Z.Text = Format(frmLoc.LocZ, "#0.00")
        End If
        frmLoc.Dispose()
    End Sub

    Private Sub btnCamera4LocChange_Click(sender As System.Object, e As System.EventArgs) Handles btnCamera4LocChange.Click
        Dim frmLoc As New fclsLocation

        frmLoc.ScreenLabel = "Camera 4"
        frmLoc.LocX = CSng(lblTopGunCamera4Val_X.Text)
        frmLoc.LocY = CSng(lblTopGunCamera4Val_Y.Text)
        frmLoc.LocZ = CSng(lblTopGunCamera4Val_Z.Text)

        If frmLoc.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblTopGunCamera4Val_X.Text = Format(frmLoc.LocX, "#0.00")
            lblTopGunCamera4Val_Y.Text = Format(frmLoc.LocY, "#0.00")
            lblTopGunCamera4Val_Z.Text = Format(frmLoc.LocZ, "#0.00")
        End If
        frmLoc.Dispose()
    End Sub

    ''' <summary>
    ''' The rotation handlers differ from the location handlers only by setting strType to
    ''' "rotation". The values still travel through LocX, LocY and LocZ, and the labels are the
    ''' RotX/RotY/RotZ set.
    ''' </summary>
    Private Sub btnCamera1RotChange_Click(sender As System.Object, e As System.EventArgs) Handles btnCamera1RotChange.Click
        Dim frmLoc As New fclsLocation

        frmLoc.ScreenLabel = "Camera 1"
        ' Set this before ShowDialog so the dialog has it while it opens. Without it, the dialog
        ' keeps whatever strType it was created with.
        frmLoc.strType = "rotation"
        frmLoc.LocX = CSng(lblTopGunCamera1Val_RotX.Text)
        frmLoc.LocY = CSng(lblTopGunCamera1Val_RotY.Text)
        frmLoc.LocZ = CSng(lblTopGunCamera1Val_RotZ.Text)

        If frmLoc.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblTopGunCamera1Val_RotX.Text = Format(frmLoc.LocX, "#0.00")
            lblTopGunCamera1Val_RotY.Text = Format(frmLoc.LocY, "#0.00")
            lblTopGunCamera1Val_RotZ.Text = Format(frmLoc.LocZ, "#0.00")
        End If
        frmLoc.Dispose()
    End Sub

    Private Sub btnCamera2RotChange_Click(sender As System.Object, e As System.EventArgs) Handles btnCamera2RotChange.Click
        Dim frmLoc As New fclsLocation

        frmLoc.ScreenLabel = "Camera 2"
        frmLoc.strType = "rotation"
        frmLoc.LocX = CSng(lblTopGunCamera2Val_RotX.Text)
        frmLoc.LocY = CSng(lblTopGunCamera2Val_RotY.Text)
        frmLoc.LocZ = CSng(lblTopGunCamera2Val_RotZ.Text)

        If frmLoc.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblTopGunCamera2Val_RotX.Text = Format(frmLoc.LocX, "#0.00")
            lblTopGunCamera2Val_RotY.Text = Format(frmLoc.LocY, "#0.00")
            lblTopGunCamera2Val_RotZ.Text = Format(frmLoc.LocZ, "#0.00")
        End If
        frmLoc.Dispose()
    End Sub

    Private Sub btnCamera3RotChange_Click(sender As System.Object, e As System.EventArgs) Handles btnCamera3RotChange.Click
        Dim frmLoc As New fclsLocation

        frmLoc.ScreenLabel = "Camera 3"
        frmLoc.strType = "rotation"
        frmLoc.LocX = CSng(lblTopGunCamera3Val_RotX.Text)
        frmLoc.LocY = CSng(lblTopGunCamera3Val_RotY.Text)
        frmLoc.LocZ = CSng(lblTopGunCamera3Val_RotZ.Text)

        If frmLoc.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblTopGunCamera3Val_RotX.Text = Format(frmLoc.LocX, "#0.00")
            lblTopGunCamera3Val_RotY.Text = Format(frmLoc.LocY, "#0.00")
            lblTopGunCamera3Val_RotZ.Text = Format(frmLoc.LocZ, "#0.00")
        End If
        frmLoc.Dispose()
    End Sub

    Private Sub btnCamera4RotChange_Click(sender As System.Object, e As System.EventArgs) Handles btnCamera4RotChange.Click
        Dim frmLoc As New fclsLocation

        frmLoc.ScreenLabel = "Camera 4"
        frmLoc.strType = "rotation"
        frmLoc.LocX = CSng(lblTopGunCamera4Val_RotX.Text)
        frmLoc.LocY = CSng(lblTopGunCamera4Val_RotY.Text)
        frmLoc.LocZ = CSng(lblTopGunCamera4Val_RotZ.Text)

        If frmLoc.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblTopGunCamera4Val_RotX.Text = Format(frmLoc.LocX, "#0.00")
            lblTopGunCamera4Val_RotY.Text = Format(frmLoc.LocY, "#0.00")
            lblTopGunCamera4Val_RotZ.Text = Format(frmLoc.LocZ, "#0.00")
        End If
        frmLoc.Dispose()
    End Sub


    ''' <summary>
    ''' Resets the amount spinners, locations, rotations, FOV spinners and descriptions of all four
    ''' cameras.
    ''' </summary>
    Public Sub ClearCamera()
        ' Nothing converts to a Decimal 0 here. If a spinner's Minimum is above 0, NumericUpDown
        ' throws an ArgumentOutOfRangeException. The count labels are refreshed only through the
        ' ValueChanged handlers, which fire only when the value actually changes. A spinner
        ' already at 0 keeps a label that already matches it.
        numTopGunCamera1.Value = Nothing
        numTopGunCamera2.Value = Nothing
        numTopGunCamera3.Value = Nothing
        numTopGunCamera4.Value = Nothing
        ' 90 is the designer's FOV, shown as 9.0.
        numTopGunCamera1_Fov.Value = 90
        numTopGunCamera2_Fov.Value = 90
        numTopGunCamera3_Fov.Value = 90
        numTopGunCamera4_Fov.Value = 90

        ' "0.00" matches the format the dialog handlers write back, and CSng can parse it on the
        ' next edit.
        lblTopGunCamera1Val_X.Text = "0.00"
        lblTopGunCamera1Val_Y.Text = "0.00"
        lblTopGunCamera1Val_Z.Text = "0.00"
        lblTopGunCamera2Val_X.Text = "0.00"
        lblTopGunCamera2Val_Y.Text = "0.00"
        lblTopGunCamera2Val_Z.Text = "0.00"
        lblTopGunCamera3Val_X.Text = "0.00"
        lblTopGunCamera3Val_Y.Text = "0.00"
        lblTopGunCamera3Val_Z.Text = "0.00"
        lblTopGunCamera4Val_X.Text = "0.00"
        lblTopGunCamera4Val_Y.Text = "0.00"
        lblTopGunCamera4Val_Z.Text = "0.00"


        ' Rotations reset to the same "0.00" text as locations, so the rotation dialogs also start
        ' from zero.
        lblTopGunCamera1Val_RotX.Text = "0.00"
        lblTopGunCamera1Val_RotY.Text = "0.00"
        lblTopGunCamera1Val_RotZ.Text = "0.00"
        lblTopGunCamera2Val_RotX.Text = "0.00"
        lblTopGunCamera2Val_RotY.Text = "0.00"
        lblTopGunCamera2Val_RotZ.Text = "0.00"
        lblTopGunCamera3Val_RotX.Text = "0.00"
        lblTopGunCamera3Val_RotY.Text = "0.00"
        lblTopGunCamera3Val_RotZ.Text = "0.00"
        lblTopGunCamera4Val_RotX.Text = "0.00"
        lblTopGunCamera4Val_RotY.Text = "0.00"
        lblTopGunCamera4Val_RotZ.Text = "0.00"

        ' The description text boxes have no handler in this control, so clearing them changes
        ' nothing else here.
        txtTopGunCamera1.Text = ""
        txtTopGunCamera2.Text = ""
        txtTopGunCamera3.Text = ""
        txtTopGunCamera4.Text = ""
    End Sub

End Class
