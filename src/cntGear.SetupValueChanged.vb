' Keeps the gear settings control's readouts in step with its input controls. On load it sets the
' timer period and runs the tooltip setup, and changing the gear count hands off to SetGearAmount.
' Every other handler copies one input's Value into its matching label, either unscaled or divided
' by 10 or 100 and formatted to one or two decimals. Each handler is bound by its Handles clause
' and touches only its own control and label pair, so the handlers share no state and their order
' does not matter.
Partial Public Class cntGear
    Inherits System.Windows.Forms.UserControl

#Region "Form Setup"

    ''' <summary>
    ''' Runs once, when the control is first loaded. The Interval of 100 is in milliseconds, so
    ''' Timer1 ticks ten times a second whenever it is enabled; this line only sets the period and
    ''' does not start the timer.
    ''' </summary>
    Private Sub cntGear_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Timer1.Interval = 100
        SetToolTip()
    End Sub

    Private Sub SetToolTip()
    End Sub

#End Region

#Region "Track Changes"

    ''' <summary>
    ''' Fires whenever numNrGear's value changes, including when code sets it, and passes all the
    ''' work to SetGearAmount; no other handler in this file calls it.
    ''' </summary>
    Private Sub numNrGear_ValueChanged(sender As Object, e As EventArgs) Handles numNrGear.ValueChanged
        SetGearAmount()
    End Sub


#End Region


#Region "Display value changes"
    ''' <summary>
    ''' Shows the raw value with no scaling. The Value is converted to text implicitly, so it
    ''' appears with no fixed number of decimals, unlike the formatted readouts below.
    ''' </summary>
    Private Sub numMLGWOWPercentage_ValueChanged(sender As Object, e As EventArgs) Handles numMLGWOWPercentage.ValueChanged
        Me.lblMLGWOWPercentageVal.Text = Me.numMLGWOWPercentage.Value
    End Sub

    Private Sub numNLGWOWPercentage_ValueChanged(sender As Object, e As EventArgs) Handles numNLGWOWPercentage.ValueChanged
        Me.lblNLGWOWPercentageVal.Text = Me.numNLGWOWPercentage.Value
    End Sub

    ''' <summary>
    ''' The stored value is ten times the figure shown: 25 / 10 gives 2.5, which "#0.0" renders as
    ''' "2.5". A value of 5 shows as "0.5", because the "0" before the point forces a leading zero.
    ''' Format uses the current culture's decimal separator.
    ''' </summary>
    Private Sub numNWSRateUp_ValueChanged_1(sender As Object, e As EventArgs) Handles numNWSRateUp.ValueChanged
        Me.lblNWSRateUpVal.Text = Format((Me.numNWSRateUp.Value / 10), "#0.0")
    End Sub

    ''' <summary>
    ''' Uses the same one-decimal, divide-by-ten scaling as the rate-up readout, so the two rates
    ''' read alike.
    ''' </summary>
    Private Sub numNWSRateDown_ValueChanged_1(sender As Object, e As EventArgs) Handles numNWSRateDown.ValueChanged
        Me.lblNWSRateDownVal.Text = Format((Me.numNWSRateDown.Value / 10), "#0.0")
    End Sub

    ''' <summary>
    ''' Shows the value as stored, with no scaling or formatting.
    ''' </summary>
    Private Sub numSinkRate_ValueChanged(sender As Object, e As EventArgs) Handles numSinkRate.ValueChanged
        Me.lblSinkRateVal.Text = Me.numSinkRate.Value
    End Sub

    ''' <summary>
    ''' Wheel radii are held in hundredths: 137 / 100 gives 1.37, shown as "1.37". A value of 7
    ''' shows as "0.07", since "#0.00" always keeps two decimals and a leading zero. Handlers 1 to 8
    ''' differ only in the control and label they pair.
    ''' </summary>
    Private Sub numAnimWheelRadius1_ValueChanged(sender As Object, e As EventArgs) Handles numAnimWheelRadius1.ValueChanged
        Me.lblAnimWheelRadius1Val.Text = Format((Me.numAnimWheelRadius1.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimWheelRadius2_ValueChanged(sender As Object, e As EventArgs) Handles numAnimWheelRadius2.ValueChanged
        Me.lblAnimWheelRadius2Val.Text = Format((Me.numAnimWheelRadius2.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimWheelRadius3_ValueChanged(sender As Object, e As EventArgs) Handles numAnimWheelRadius3.ValueChanged
        Me.lblAnimWheelRadius3Val.Text = Format((Me.numAnimWheelRadius3.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimWheelRadius4_ValueChanged(sender As Object, e As EventArgs) Handles numAnimWheelRadius4.ValueChanged
        Me.lblAnimWheelRadius4Val.Text = Format((Me.numAnimWheelRadius4.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimWheelRadius5_ValueChanged(sender As Object, e As EventArgs) Handles numAnimWheelRadius5.ValueChanged
        Me.lblAnimWheelRadius5Val.Text = Format((Me.numAnimWheelRadius5.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimWheelRadius6_ValueChanged(sender As Object, e As EventArgs) Handles numAnimWheelRadius6.ValueChanged
        Me.lblAnimWheelRadius6Val.Text = Format((Me.numAnimWheelRadius6.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimWheelRadius7_ValueChanged(sender As Object, e As EventArgs) Handles numAnimWheelRadius7.ValueChanged
        Me.lblAnimWheelRadius7Val.Text = Format((Me.numAnimWheelRadius7.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimWheelRadius8_ValueChanged(sender As Object, e As EventArgs) Handles numAnimWheelRadius8.ValueChanged
        Me.lblAnimWheelRadius8Val.Text = Format((Me.numAnimWheelRadius8.Value / 100), "#0.00")
    End Sub

    ''' <summary>
    ''' Maximum compression values use the same hundredths scaling as the radii, so 50 becomes
    ''' "0.50".
    ''' </summary>
    Private Sub numAnimGearMaxComp1_ValueChanged(sender As Object, e As EventArgs) Handles numAnimGearMaxComp1.ValueChanged
        Me.lblAnimGearMaxComp1Val.Text = Format((Me.numAnimGearMaxComp1.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimGearMaxComp2_ValueChanged(sender As Object, e As EventArgs) Handles numAnimGearMaxComp2.ValueChanged
        Me.lblAnimGearMaxComp2Val.Text = Format((Me.numAnimGearMaxComp2.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimGearMaxComp3_ValueChanged(sender As Object, e As EventArgs) Handles numAnimGearMaxComp3.ValueChanged
        Me.lblAnimGearMaxComp3Val.Text = Format((Me.numAnimGearMaxComp3.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimGearMaxComp4_ValueChanged(sender As Object, e As EventArgs) Handles numAnimGearMaxComp4.ValueChanged
        Me.lblAnimGearMaxComp4Val.Text = Format((Me.numAnimGearMaxComp4.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimGearMaxComp5_ValueChanged(sender As Object, e As EventArgs) Handles numAnimGearMaxComp5.ValueChanged
        Me.lblAnimGearMaxComp5Val.Text = Format((Me.numAnimGearMaxComp5.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimGearMaxComp6_ValueChanged(sender As Object, e As EventArgs) Handles numAnimGearMaxComp6.ValueChanged
        Me.lblAnimGearMaxComp6Val.Text = Format((Me.numAnimGearMaxComp6.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimGearMaxComp7_ValueChanged(sender As Object, e As EventArgs) Handles numAnimGearMaxComp7.ValueChanged
        Me.lblAnimGearMaxComp7Val.Text = Format((Me.numAnimGearMaxComp7.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimGearMaxComp8_ValueChanged(sender As Object, e As EventArgs) Handles numAnimGearMaxComp8.ValueChanged
        Me.lblAnimGearMaxComp8Val.Text = Format((Me.numAnimGearMaxComp8.Value / 100), "#0.00")
    End Sub

    ''' <summary>
    ''' Extension values follow the same divide-by-100, two-decimal rule. Because the radius,
    ''' compression and extension groups are scaled identically, a change of scale must be made in
    ''' all of them.
    ''' </summary>
    Private Sub numAnimGearMaxExt1_ValueChanged(sender As Object, e As EventArgs) Handles numAnimGearMaxExt1.ValueChanged
        Me.lblAnimGearMaxExt1Val.Text = Format((Me.numAnimGearMaxExt1.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimGearMaxExt2_ValueChanged(sender As Object, e As EventArgs) Handles numAnimGearMaxExt2.ValueChanged
        Me.lblAnimGearMaxExt2Val.Text = Format((Me.numAnimGearMaxExt2.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimGearMaxExt3_ValueChanged(sender As Object, e As EventArgs) Handles numAnimGearMaxExt3.ValueChanged
        Me.lblAnimGearMaxExt3Val.Text = Format((Me.numAnimGearMaxExt3.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimGearMaxExt4_ValueChanged(sender As Object, e As EventArgs) Handles numAnimGearMaxExt4.ValueChanged
        Me.lblAnimGearMaxExt4Val.Text = Format((Me.numAnimGearMaxExt4.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimGearMaxExt5_ValueChanged(sender As Object, e As EventArgs) Handles numAnimGearMaxExt5.ValueChanged
        Me.lblAnimGearMaxExt5Val.Text = Format((Me.numAnimGearMaxExt5.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimGearMaxExt6_ValueChanged(sender As Object, e As EventArgs) Handles numAnimGearMaxExt6.ValueChanged
        Me.lblAnimGearMaxExt6Val.Text = Format((Me.numAnimGearMaxExt6.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimGearMaxExt7_ValueChanged(sender As Object, e As EventArgs) Handles numAnimGearMaxExt7.ValueChanged
        Me.lblAnimGearMaxExt7Val.Text = Format((Me.numAnimGearMaxExt7.Value / 100), "#0.00")
    End Sub
    Private Sub numAnimGearMaxExt8_ValueChanged(sender As Object, e As EventArgs) Handles numAnimGearMaxExt8.ValueChanged
        Me.lblAnimGearMaxExt8Val.Text = Format((Me.numAnimGearMaxExt8.Value / 100), "#0.00")
    End Sub
    ''' <summary>
    ''' Shown unscaled, like the sink rate.
    ''' </summary>
    Private Sub numCATAPULTDist_ValueChanged(sender As Object, e As EventArgs) Handles numCATAPULTDist.ValueChanged
        Me.lblCATAPULTDistVal.Text = Me.numCATAPULTDist.Value
    End Sub

    ''' <summary>
    ''' The percentage is shown as its raw number, with no percent sign added.
    ''' </summary>
    Private Sub numCOMPRESSIONPerc_ValueChanged(sender As Object, e As EventArgs) Handles numCOMPRESSIONPerc.ValueChanged
        Me.lblCOMPRESSIONPercVal.Text = Me.numCOMPRESSIONPerc.Value
    End Sub
#End Region


End Class
