' Edits the weapon settings of a user control. Two default buttons put fixed values into the
' air-to-ground altitude and rocket spinners, and a dialog edits the gun position held in three
' labels. Each spinner's ValueChanged handler copies its value into a companion label, multiplied
' by 100 for altitudes and ranges, divided by 100 for gun pitch and yaw, or unchanged otherwise.
' The public Clear routines reset the same controls and also empty the paired text boxes. Setting
' a spinner's Value updates its label only when the value actually changes, and a value outside
' the spinner's Minimum and Maximum throws ArgumentOutOfRangeException.
Partial Public Class cntWeapons
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Resets the eight air-to-ground altitudes and the ripple count. ClearWeapons writes the same
    ''' eight altitudes but leaves the ripple count unchanged, so an edit to these numbers belongs
    ''' in both places.
    ''' </summary>
    Private Sub btnWpnDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWpnDefault.Click
        numA2GHarmAlt.Value = 200
        numA2GAGMAlt.Value = 80
        numA2GGBUAlt.Value = 200
        numA2GDumbHDAlt.Value = 15
        numA2GClusterAlt.Value = 140
        numA2GDumbLDAlt.Value = 160
        numA2GGunRocketAlt.Value = 35
        numA2GCameraAlt.Value = 120

        numMaxRippleCount.Value = 99
    End Sub

    ''' <summary>
    ''' The rocket defaults match the ones in ClearWeapons. The -1 popup range only works if that
    ''' spinner's Minimum allows negative values.
    ''' </summary>
    Private Sub btnRocketDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRocketDefault.Click
        chbRktAltIsAgl.Checked = False
        numRktHighAlt.Value = 30
        numRktPreferedAlt.Value = 20
        numRktLowAlt.Value = 10
        numRktEmergencyAlt.Value = 7
        numRktFireRange.Value = 100
        numRktPopupRange.Value = -1
        numRktPopupAlt.Value = 0
    End Sub

    Private Sub btnGunLocChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGunLocChange.Click
        ' Seeds the dialog from the label text. CSng parses with the current culture, so the
        ' labels must hold numeric text such as the "0.00" that ClearGun writes, or the cast
        ' throws.
        Dim objCurrLocation As New fclsLocation

        objCurrLocation.ScreenLabel = "Gun"
        objCurrLocation.LocX = CSng(lblGunLocationXVal.Text)
        objCurrLocation.LocY = CSng(lblGunLocationYVal.Text)
        objCurrLocation.LocZ = CSng(lblGunLocationZVal.Text)

        ' Only OK writes the values back, rounded to two places: 1.234 becomes "1.23". On cancel
        ' the labels keep their old text.
        If objCurrLocation.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            lblGunLocationXVal.Text = Format(objCurrLocation.LocX, "#0.00")
            lblGunLocationYVal.Text = Format(objCurrLocation.LocY, "#0.00")
            lblGunLocationZVal.Text = Format(objCurrLocation.LocZ, "#0.00")
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
        objCurrLocation.Dispose()
    End Sub

    Private Sub numA2GHarmAlt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numA2GHarmAlt.ValueChanged
        ' The label shows the spinner value times 100, rounded to a whole number: 200 shows as
        ' "20000". The other air-to-ground handlers down to the camera altitude use the same rule.
        lblA2GHarmAltVal.Text = Math.Round(numA2GHarmAlt.Value * 100, 0)
    End Sub
    Private Sub numA2GAGMAlt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numA2GAGMAlt.ValueChanged
        lblA2GAGMAltVal.Text = Math.Round(numA2GAGMAlt.Value * 100, 0)
    End Sub
    Private Sub numA2GGBUAlt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numA2GGBUAlt.ValueChanged
        lblA2GGBUAltVal.Text = Math.Round(numA2GGBUAlt.Value * 100, 0)
    End Sub
    Private Sub numA2GDumbHDAlt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numA2GDumbHDAlt.ValueChanged
        lblA2GDumbHDAltVal.Text = Math.Round(numA2GDumbHDAlt.Value * 100, 0)
    End Sub
    Private Sub numA2GDumbLDAlt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numA2GDumbLDAlt.ValueChanged
        lblA2GDumbLDAltVal.Text = Math.Round(numA2GDumbLDAlt.Value * 100, 0)
    End Sub
    Private Sub numA2GClusterAlt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numA2GClusterAlt.ValueChanged
        lblA2GClusterAltVal.Text = Math.Round(numA2GClusterAlt.Value * 100, 0)
    End Sub
    Private Sub numA2GGunRocketAlt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numA2GGunRocketAlt.ValueChanged
        lblA2GGunRocketAltVal.Text = Math.Round(numA2GGunRocketAlt.Value * 100, 0)
    End Sub
    Private Sub numA2GCameraAlt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numA2GCameraAlt.ValueChanged
        lblA2GCameraAltVal.Text = Math.Round(numA2GCameraAlt.Value * 100, 0)
    End Sub

    Private Sub numMaxRippleCount_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numMaxRippleCount.ValueChanged
        ' The ripple count is shown unscaled, so 99 shows as "99".
        lblMaxRippleCountVal.Text = numMaxRippleCount.Value
    End Sub
    Private Sub numRktHighAlt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRktHighAlt.ValueChanged
        ' The rocket altitude and range labels also scale by 100 but format with "#0": the default
        ' 7 shows as "700".
        lblRktHighAltVal.Text = Format(numRktHighAlt.Value * 100, "#0")
    End Sub
    Private Sub numRktPreferedAlt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRktPreferedAlt.ValueChanged
        lblRktPreferedAltVal.Text = Format(numRktPreferedAlt.Value * 100, "#0")
    End Sub
    Private Sub numRktLowAlt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRktLowAlt.ValueChanged
        lblRktLowAltVal.Text = Format(numRktLowAlt.Value * 100, "#0")
    End Sub
    Private Sub numRktEmergencyAlt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRktEmergencyAlt.ValueChanged
        lblRktEmergencyAltVal.Text = Format(numRktEmergencyAlt.Value * 100, "#0")
    End Sub
    Private Sub numRktFireRange_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRktFireRange.ValueChanged
        lblRktFireRangeVal.Text = Format(numRktFireRange.Value * 100, "#0")
    End Sub
    Private Sub numRktPopupRange_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRktPopupRange.ValueChanged
        ' Popup range and popup altitude are shown without scaling, so the default -1 shows as
        ' "-1".
        lblRktPopupRangeVal.Text = numRktPopupRange.Value
    End Sub
    Private Sub numRktPopupAlt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRktPopupAlt.ValueChanged
        lblRktPopupAltVal.Text = numRktPopupAlt.Value
    End Sub
    ''' <summary>
    ''' Trail ID and effect are shown unscaled, so 5900 shows as "5900".
    ''' </summary>
    Private Sub numGunTrailID_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numGunTrailID.ValueChanged
        lblGunTrailIDVal.Text = numGunTrailID.Value
    End Sub
    Private Sub numGunEffect_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numGunEffect.ValueChanged
        lblGunEffectVal.Text = numGunEffect.Value
    End Sub
    Private Sub numGunPitch_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numGunPitch.ValueChanged
        ' Pitch and yaw are stored times 100 and shown divided back: a value of 250 shows as
        ' "2.50".
        lblGunPitchVal.Text = Format(numGunPitch.Value / 100, "#0.00")
    End Sub
    Private Sub numGunYaw_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numGunYaw.ValueChanged
        lblGunYawVal.Text = Format(numGunYaw.Value / 100, "#0.00")
    End Sub

    '==============================================================
    'Clear UI routines
    '==============================================================
    Public Sub ClearHardpoints()
        ' Empties all sixteen hardpoint group boxes and their group lists.
        txtHardpointGrp1.Text = ""
        txtHardpointGrp2.Text = ""
        txtHardpointGrp3.Text = ""
        txtHardpointGrp4.Text = ""
        txtHardpointGrp5.Text = ""
        txtHardpointGrp6.Text = ""
        txtHardpointGrp7.Text = ""
        txtHardpointGrp8.Text = ""
        txtHardpointGrp9.Text = ""
        txtHardpointGrp10.Text = ""
        txtHardpointGrp11.Text = ""
        txtHardpointGrp12.Text = ""
        txtHardpointGrp13.Text = ""
        txtHardpointGrp14.Text = ""
        txtHardpointGrp15.Text = ""
        txtHardpointGrp16.Text = ""
        cboHardpoint1Grp.Text = ""
        cboHardpoint2Grp.Text = ""
        cboHardpoint3Grp.Text = ""
        cboHardpoint4Grp.Text = ""
        cboHardpoint5Grp.Text = ""
        cboHardpoint6Grp.Text = ""
        cboHardpoint7Grp.Text = ""
        cboHardpoint8Grp.Text = ""
        cboHardpoint9Grp.Text = ""
        cboHardpoint10Grp.Text = ""
        cboHardpoint11Grp.Text = ""
        cboHardpoint12Grp.Text = ""
        cboHardpoint13Grp.Text = ""
        cboHardpoint14Grp.Text = ""
        cboHardpoint15Grp.Text = ""
        cboHardpoint16Grp.Text = ""
    End Sub
    ''' <summary>
    ''' Brings together both default sets, the air-to-ground altitudes and the rocket values, but
    ''' not the ripple count. It then empties each text box that shares a setting's name.
    ''' </summary>
    Public Sub ClearWeapons()
        numA2GHarmAlt.Value = 200
        numA2GAGMAlt.Value = 80
        numA2GGBUAlt.Value = 200
        numA2GDumbHDAlt.Value = 15
        numA2GClusterAlt.Value = 140
        numA2GDumbLDAlt.Value = 160
        numA2GGunRocketAlt.Value = 35
        numA2GCameraAlt.Value = 120

        ' Unchecking the AGL box here matches the rocket default button.
        chbRktAltIsAgl.Checked = False
        numRktHighAlt.Value = 30
        numRktPreferedAlt.Value = 20
        numRktLowAlt.Value = 10
        numRktEmergencyAlt.Value = 7
        numRktFireRange.Value = 100
        numRktPopupRange.Value = -1
        numRktPopupAlt.Value = 0

        ' The text boxes are separate controls from the spinners, so setting the spinners above
        ' does not change them; each is emptied on its own.
        txtA2GAGMAlt.Text = ""
        txtA2GCameraAlt.Text = ""
        txtA2GClusterAlt.Text = ""
        txtA2GDumbHDAlt.Text = ""
        txtA2GGunRocketAlt.Text = ""
        txtA2GDumbLDAlt.Text = ""
        txtA2GGBUAlt.Text = ""
        txtA2GHarmAlt.Text = ""

        txtRktAltIsAgl.Text = ""
        txtRktEmergencyAlt.Text = ""
        txtRktFireRange.Text = ""
        txtRktHighAlt.Text = ""
        txtRktLowAlt.Text = ""
        txtRktPopupAlt.Text = ""
        txtRktPopupRange.Text = ""
        txtRktPreferedAlt.Text = ""
    End Sub
    ''' <summary>
    ''' The location labels are set directly because they have no spinner. "0.00" is the same format
    ''' the location dialog writes back, so btnGunLocChange can parse it again.
    ''' </summary>
    Public Sub ClearGun()
        lblGunLocationXVal.Text = "0.00"
        lblGunLocationYVal.Text = "0.00"
        lblGunLocationZVal.Text = "0.00"
        ' Trail ID 11 and effect 5900 must lie within those spinners' ranges. If a value equals
        ' the current one, the label keeps its existing text.
        numGunTrailID.Value = 11
        numGunEffect.Value = 5900
        numGunPitch.Value = 0
        numGunYaw.Value = 0
        chbCanDoGunStrafe.Checked = False

        ' Empties the gun text boxes, which the spinner and checkbox resets above do not touch.
        txtGunLocation.Text = ""
        txtGunTrailID.Text = ""
        txtGunEffect.Text = ""
        txtGunPitch.Text = ""
        txtGunYaw.Text = ""
        txtCanDoGunStrafe.Text = ""
    End Sub

End Class
