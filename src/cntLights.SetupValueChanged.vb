' Keeps the lights panel's read-only labels in step with their input controls. Each numeric
' control's ValueChanged handler copies the new value into its matching label, either unchanged or
' divided by 1000 for the strobe and wing-flash timings. SetToolTip fills one shared ToolTip with
' the RGB triple of each of the twelve lights and a fixed attenuation note. Its only caller here
' is the light 1 color combo handler, which calls SetColor first, so the tooltips read whatever
' color field values SetColor leaves behind. No state is kept beyond the controls and the color
' fields.
Partial Public Class cntLights
    Inherits System.Windows.Forms.UserControl

#Region "Load control"

    ''' <summary>
    ''' Nothing runs on load, so no label text or tooltip is filled here at startup; the labels
    ''' change only when their controls raise ValueChanged.
    ''' </summary>
    Private Sub cntLights_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

#End Region

#Region "Maingroup -> advanced options"

    ''' <summary>
    ''' Builds each light's color tooltip by joining its red, green and blue fields with a comma and
    ''' space, so values 255, 128 and 0 show as "255, 128, 0". ToolTip.SetToolTip replaces any
    ''' earlier text for the same control, so calling this again after every color change overwrites
    ''' the tooltips rather than stacking them.
    ''' </summary>
    Private Sub SetToolTip()

        ttpLights.SetToolTip(lblLight1ColorVal, Color1_R & ", " & Color1_G & ", " & Color1_B)

        ttpLights.SetToolTip(lblLight2ColorVal, Color2_R & ", " & Color2_G & ", " & Color2_B)

        ttpLights.SetToolTip(lblLight3ColorVal, Color3_R & ", " & Color3_G & ", " & Color3_B)

        ttpLights.SetToolTip(lblLight4ColorVal, Color4_R & ", " & Color4_G & ", " & Color4_B)

        ttpLights.SetToolTip(lblLight5ColorVal, Color5_R & ", " & Color5_G & ", " & Color5_B)

        ttpLights.SetToolTip(lblLight6ColorVal, Color6_R & ", " & Color6_G & ", " & Color6_B)

        ttpLights.SetToolTip(lblLight7ColorVal, Color7_R & ", " & Color7_G & ", " & Color7_B)

        ttpLights.SetToolTip(lblLight8ColorVal, Color8_R & ", " & Color8_G & ", " & Color8_B)

        ttpLights.SetToolTip(lblLight9ColorVal, Color9_R & ", " & Color9_G & ", " & Color9_B)

        ttpLights.SetToolTip(lblLight10ColorVal, Color10_R & ", " & Color10_G & ", " & Color10_B)

        ttpLights.SetToolTip(lblLight11ColorVal, Color11_R & ", " & Color11_G & ", " & Color11_B)

        ttpLights.SetToolTip(lblLight12ColorVal, Color12_R & ", " & Color12_G & ", " & Color12_B)

        ' The caption label and the value label of every light get the same attenuation text, so
        ' hovering over either one shows it. This text never changes, yet it is reassigned on
        ' every call along with the color tooltips.
        ttpLights.SetToolTip(lblLight1Attenuation, "The gradual loss in intensity, higher nummer is more loss.")
        ttpLights.SetToolTip(lblLight1AttenuationVal, "The gradual loss in intensity, higher nummer is more loss.")

        ttpLights.SetToolTip(lblLight2Attenuation, "The gradual loss in intensity, higher nummer is more loss.")
        ttpLights.SetToolTip(lblLight2AttenuationVal, "The gradual loss in intensity, higher nummer is more loss.")

        ttpLights.SetToolTip(lblLight3Attenuation, "The gradual loss in intensity, higher nummer is more loss.")
        ttpLights.SetToolTip(lblLight3AttenuationVal, "The gradual loss in intensity, higher nummer is more loss.")

        ttpLights.SetToolTip(lblLight4Attenuation, "The gradual loss in intensity, higher nummer is more loss.")
        ttpLights.SetToolTip(lblLight4AttenuationVal, "The gradual loss in intensity, higher nummer is more loss.")

        ttpLights.SetToolTip(lblLight5Attenuation, "The gradual loss in intensity, higher nummer is more loss.")
        ttpLights.SetToolTip(lblLight5AttenuationVal, "The gradual loss in intensity, higher nummer is more loss.")

        ttpLights.SetToolTip(lblLight6Attenuation, "The gradual loss in intensity, higher nummer is more loss.")
        ttpLights.SetToolTip(lblLight6AttenuationVal, "The gradual loss in intensity, higher nummer is more loss.")

        ttpLights.SetToolTip(lblLight7Attenuation, "The gradual loss in intensity, higher nummer is more loss.")
        ttpLights.SetToolTip(lblLight7AttenuationVal, "The gradual loss in intensity, higher nummer is more loss.")

        ttpLights.SetToolTip(lblLight8Attenuation, "The gradual loss in intensity, higher nummer is more loss.")
        ttpLights.SetToolTip(lblLight8AttenuationVal, "The gradual loss in intensity, higher nummer is more loss.")

        ttpLights.SetToolTip(lblLight9Attenuation, "The gradual loss in intensity, higher nummer is more loss.")
        ttpLights.SetToolTip(lblLight9AttenuationVal, "The gradual loss in intensity, higher nummer is more loss.")

        ttpLights.SetToolTip(lblLight10Attenuation, "The gradual loss in intensity, higher nummer is more loss.")
        ttpLights.SetToolTip(lblLight10AttenuationVal, "The gradual loss in intensity, higher nummer is more loss.")

        ttpLights.SetToolTip(lblLight11Attenuation, "The gradual loss in intensity, higher nummer is more loss.")
        ttpLights.SetToolTip(lblLight11AttenuationVal, "The gradual loss in intensity, higher nummer is more loss.")

        ttpLights.SetToolTip(lblLight12Attenuation, "The gradual loss in intensity, higher nummer is more loss.")
        ttpLights.SetToolTip(lblLight12AttenuationVal, "The gradual loss in intensity, higher nummer is more loss.")

    End Sub

    ''' <summary>
    ''' The Decimal is assigned straight to Text through implicit conversion, which follows the
    ''' current culture, so a radius of 12.5 may show as 12.5 or 12,5. Lights 2 to 12 below repeat
    ''' this pattern, each with its own control and label.
    ''' </summary>
    Private Sub numLight1Radius_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLight1Radius.ValueChanged

        lblLight1RadiusVal.Text = numLight1Radius.Value

    End Sub

    Private Sub numLight2Radius_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLight2Radius.ValueChanged

        lblLight2RadiusVal.Text = numLight2Radius.Value

    End Sub

    Private Sub numLight3Radius_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLight3Radius.ValueChanged

        lblLight3RadiusVal.Text = numLight3Radius.Value

    End Sub

    Private Sub numLight4Radius_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLight4Radius.ValueChanged

        lblLight4RadiusVal.Text = numLight4Radius.Value

    End Sub

    Private Sub numLight5Radius_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLight5Radius.ValueChanged

        lblLight5RadiusVal.Text = numLight5Radius.Value

    End Sub

    Private Sub numLight6Radius_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLight6Radius.ValueChanged

        lblLight6RadiusVal.Text = numLight6Radius.Value

    End Sub

    Private Sub numLight7Radius_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLight7Radius.ValueChanged

        lblLight7RadiusVal.Text = numLight7Radius.Value

    End Sub

    Private Sub numLight8Radius_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLight8Radius.ValueChanged

        lblLight8RadiusVal.Text = numLight8Radius.Value

    End Sub

    Private Sub numLight9Radius_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLight9Radius.ValueChanged

        lblLight9RadiusVal.Text = numLight9Radius.Value

    End Sub

    Private Sub numLight10Radius_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLight10Radius.ValueChanged

        lblLight10RadiusVal.Text = numLight10Radius.Value

    End Sub

    Private Sub numLight11Radius_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLight11Radius.ValueChanged

        lblLight11RadiusVal.Text = numLight11Radius.Value

    End Sub

    Private Sub numLight12Radius_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLight12Radius.ValueChanged

        lblLight12RadiusVal.Text = numLight12Radius.Value

    End Sub

    ''' <summary>
    ''' Divides the control value by 1000 and shows exactly three decimals. For example, 1500
    ''' becomes 1.500, 250 becomes 0.250 because the 0 before the point keeps a leading digit, and 5
    ''' becomes 0.005. Format also follows the current culture's decimal separator. The off time and
    ''' both wing-flash timings use the same scaling.
    ''' </summary>
    Private Sub numAnimStrobeOnTime_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAnimStrobeOnTime.ValueChanged

        lblAnimStrobeOnTimeVal.Text = Format(numAnimStrobeOnTime.Value / 1000, "#0.000")

    End Sub

    Private Sub numAnimStrobeOffTime_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAnimStrobeOffTime.ValueChanged

        lblAnimStrobeOffTimeVal.Text = Format(numAnimStrobeOffTime.Value / 1000, "#0.000")

    End Sub

    ''' <summary>
    ''' The _1 suffix is only part of the handler's name; the Handles clause is what binds it to the
    ''' control's event.
    ''' </summary>
    Private Sub numAnimWingFlashOnTime_ValueChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAnimWingFlashOnTime.ValueChanged

        lblAnimWingFlashOnTimeVal.Text = Format(numAnimWingFlashOnTime.Value / 1000, "#0.000")

    End Sub

    Private Sub numAnimWingFlashOffTime_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAnimWingFlashOffTime.ValueChanged

        lblAnimWingFlashOffTimeVal.Text = Format(numAnimWingFlashOffTime.Value / 1000, "#0.000")

    End Sub

    ''' <summary>
    ''' Uses the same implicit, culture-dependent conversion as the radius labels, with no scaling.
    ''' </summary>
    Private Sub numNumFormationLightLevels_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numNumFormationLightLevels.ValueChanged

        lblNumFormationLightLevelsVal.Text = numNumFormationLightLevels.Value

    End Sub

    ''' <summary>
    ''' SetColor runs before SetToolTip so the tooltips are built from the color fields as SetColor
    ''' leaves them. Any selection change for light 1 therefore refreshes the tooltips of all twelve
    ''' lights, not only light 1.
    ''' </summary>
    Private Sub cboLight1Color_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboLight1Color.SelectedIndexChanged
        SetColor()
        SetToolTip()
    End Sub

#End Region

End Class
