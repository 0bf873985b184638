Partial Public Class fclsMain
	Inherits Form

	''' <summary>
	''' Shows Img in Pic and disposes the image Pic showed before, unless one of the enlarged graph
	''' Windows still shows that one.
	''' </summary>
	Private Sub SetChartImage(ByVal Pic As PictureBox, ByVal Img As Image, ByVal ParamArray Windows() As fclsGraph)
		Dim OldImage As Image = Pic.BackgroundImage
		Pic.BackgroundImage = Img
		If OldImage IsNot Nothing AndAlso Not Windows.Any(Function(w) w.BackgroundImage Is OldImage) Then OldImage.Dispose()
	End Sub
	''' <summary>
	''' Draws the idle thrust chart (Thrust1, curves chosen by the Graph column of dgvThrust1)
	''' through DrawThrust, as DrawThrustMil draws the military one, and shows it in
	''' cntPropulsion.picIdle. When SavePic is True, it also writes the chart as a JPEG.
	''' </summary>
	Public Sub DrawThrustIdle(ByVal SavePic As Boolean)
		DrawThrust(SavePic, Thrust1, cntPropulsion.dgvThrust1, "Thrust Idle Power", cntPropulsion.picIdle, "_Thrust0_Idle.jpg")
	End Sub

	''' <summary>
	''' Writes the propulsion text to ProgramPath\&lt;title&gt;_Thrust.txt, the file the Import button
	''' proposes, and reports either the saved path or the exception message.
	''' </summary>
	Public Sub ExportThrust()
		Try
			ExportText(CreateExportPropulsion(), "Thrust")
		Catch e As Exception
			MsgBox("File could not be created or written to." & vbCrLf & _
				"Please verify that the filename is correct, and that you have write permissions for the desired directory." _
				& vbCrLf & vbCrLf & "Exception: " & e.Message)
		End Try
	End Sub

	''' <summary>
	''' True airspeed in ft/s for a Mach number at an altitude in ft: Mach times the speed of sound
	''' of the standard atmosphere FillLift uses (1116.45 ft/s at sea level).
	''' </summary>
	Private Function GetTasFromMach(ByVal Mach As Single, ByVal Alt As Single) As Single
		Dim Theta As Single

		If Alt <= 36089 Then
			Theta = 1 - (Alt / 145442)
		Else
			Theta = 0.751865
		End If
		Return Mach * 1116.45 * Math.Sqrt(Theta)
	End Function

	''' <summary>
	''' Speed calculator of the roll tab: shows the CAS (kt) and altitude (thousands of ft) sliders
	''' and, from them, TAS (kt), Mach and Qbar (lb/ft^2, the unit of the roll table's Qbar
	''' breakpoints) in the standard atmosphere FillLift uses.
	''' </summary>
	Private Sub SetSpeeds()
		Dim Alt As Single = trbAlt.Value * 1000
		Dim Vc As Double = trbAirspeed.Value / 661.4788
		Dim Theta, Den, Qc, Mach, Tas As Double

		If Alt <= 36089 Then
			Theta = 1 - (Alt / 145442)
			Den = Theta ^ 4.255876
		Else
			Theta = 0.751865
			Den = 0.297076 * Math.Exp((36089 - Alt) / 20806)
		End If

		' Pitot impact pressure over sea-level pressure for this CAS (Rayleigh formula above Mach 1),
		' then over the pressure at altitude, which is Den * Theta of the sea-level one.
		If Vc <= 1 Then
			Qc = (1 + 0.2 * Vc ^ 2) ^ 3.5 - 1
		Else
			Qc = 166.9216 * Vc ^ 7 / (7 * Vc ^ 2 - 1) ^ 2.5 - 1
		End If
		Qc = Qc / (Den * Theta)

		Mach = Math.Sqrt(5 * ((Qc + 1) ^ (2 / 7) - 1))
		If Mach > 1 Then
			For i As Integer = 1 To 20
				Mach = 0.881285 * Math.Sqrt((Qc + 1) * (1 - 1 / (7 * Mach ^ 2)) ^ 2.5)
			Next
		End If
		Tas = GetTasFromMach(Mach, Alt)

		lblAirspeed.Text = trbAirspeed.Value
		lblSelAlt.Text = trbAlt.Value
		lblTas.Text = Format(Tas / 1.68781, "0")
		lblMach.Text = Format(Mach, "0.00")
		lblQbar.Text = "Qbar = " & Format(0.5 * 0.0023769 * Den * Tas ^ 2, "0")
	End Sub

	Private Sub trbAirspeed_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trbAirspeed.ValueChanged, trbAlt.ValueChanged
		SetSpeeds()
	End Sub

	''' <summary>
	''' The engine option flags follow their boxes, so saving and exporting write the engopt lines
	''' that are ticked.
	''' </summary>
	Private Sub chbFuelflow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbFuelflow.CheckedChanged
		engOptFuelFlow = chbFuelflow.Checked
	End Sub
	Private Sub chbAdvancedDynamics_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbAdvancedDynamics.CheckedChanged
		engOptAdvDynamics = chbAdvancedDynamics.Checked
	End Sub
	Private Sub chbAdvancedThrust_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbAdvancedThrust.CheckedChanged
		engOptAdvThrust = chbAdvancedThrust.Checked
	End Sub

End Class
