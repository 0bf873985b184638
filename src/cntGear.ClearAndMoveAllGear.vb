' Resets the landing-gear and catapult input controls to fixed defaults, and on each Timer1 tick
' shifts the gear coordinates shown in the location labels. The label text is the only store of
' those coordinates: each animation routine parses a label with CSng, adds or subtracts 0.01 and
' writes the value back formatted to two decimals. Timer1_Tick picks the routines from four
' Boolean flags, so ClearGear, which writes "0.00" into every location label, is what gives the
' routines numeric text to parse.
#Region " Option Statements "

Option Strict On
Option Explicit On
Option Infer Off

#End Region

#Region " Imports "

#End Region

Partial Public Class cntGear
    Inherits System.Windows.Forms.UserControl

#Region " Class-level fields "

#End Region

#Region " Public Methods "

    ''' <summary>
    '''     Clear user-controls linked to the class objectSandardFDM
    ''' </summary>
    Public Sub ClearGear()
        ' NumericUpDown.Value throws ArgumentOutOfRangeException when set outside
        ' Minimum..Maximum, so the designer ranges must include these defaults: 90 and 50 for the
        ' two WOW percentages, 15 and 40 for the NWS rates, and 0 elsewhere.
        trbGearDrag.Value = 0
        numMLGWOWPercentage.Value = 90
        numNLGWOWPercentage.Value = 50
        numNWSRateUp.Value = 15
        numNWSRateDown.Value = 40
        ' The eight radius, max-compression and max-extension controls are indexed 1 to 8, the
        ' same numbering as the gear location labels further down.
        numAnimWheelRadius1.Value = 0
        numAnimWheelRadius2.Value = 0
        numAnimWheelRadius3.Value = 0
        numAnimWheelRadius4.Value = 0
        numAnimWheelRadius5.Value = 0
        numAnimWheelRadius6.Value = 0
        numAnimWheelRadius7.Value = 0
        numAnimWheelRadius8.Value = 0
        numAnimGearMaxComp1.Value = 0
        numAnimGearMaxComp2.Value = 0
        numAnimGearMaxComp3.Value = 0
        numAnimGearMaxComp4.Value = 0
        numAnimGearMaxComp5.Value = 0
        numAnimGearMaxComp6.Value = 0
        numAnimGearMaxComp7.Value = 0
        numAnimGearMaxComp8.Value = 0
        numAnimGearMaxExt1.Value = 0
        numAnimGearMaxExt2.Value = 0
        numAnimGearMaxExt3.Value = 0
        numAnimGearMaxExt4.Value = 0
        numAnimGearMaxExt5.Value = 0
        numAnimGearMaxExt6.Value = 0
        numAnimGearMaxExt7.Value = 0
        numAnimGearMaxExt8.Value = 0
        chbAnimGearInverted.Checked = False

        'Debug calculations
        lblGear1LocationXVal.Text = "0.00"
        ' These labels get "0.00" rather than an empty string because AllGearUp and the other
        ' animation routines convert them with CSng, which throws InvalidCastException on
        ' non-numeric text.
        lblGear1LocationYVal.Text = "0.00"
        lblGear1LocationZVal.Text = "0.00"
        lblGear1RngVal.Text = "0.00"
        lblGear2LocationXVal.Text = "0.00"
        lblGear2LocationYVal.Text = "0.00"
        lblGear2LocationZVal.Text = "0.00"
        lblGear2RngVal.Text = "0.00"
        lblGear3LocationXVal.Text = "0.00"
        lblGear3LocationYVal.Text = "0.00"
        lblGear3LocationZVal.Text = "0.00"
        lblGear3RngVal.Text = "0.00"
        lblGear4LocationXVal.Text = "0.00"
        lblGear4LocationYVal.Text = "0.00"
        lblGear4LocationZVal.Text = "0.00"
        lblGear4RngVal.Text = "0.00"
        lblGear5LocationXVal.Text = "0.00"
        lblGear5LocationYVal.Text = "0.00"
        lblGear5LocationZVal.Text = "0.00"
        lblGear5RngVal.Text = "0.00"
        lblGear6LocationXVal.Text = "0.00"
        lblGear6LocationYVal.Text = "0.00"
        lblGear6LocationZVal.Text = "0.00"
        lblGear6RngVal.Text = "0.00"
        lblGear7LocationXVal.Text = "0.00"
        lblGear7LocationYVal.Text = "0.00"
        lblGear7LocationZVal.Text = "0.00"
        lblGear7RngVal.Text = "0.00"
        lblGear8LocationXVal.Text = "0.00"
        lblGear8LocationYVal.Text = "0.00"
        lblGear8LocationZVal.Text = "0.00"
        lblGear8RngVal.Text = "0.00"

        'Clear all textboxes in the "Gear" Tab
        txtNrGear.Text = ""
        ' Text boxes are emptied rather than zeroed; nothing in this file parses them, so an empty
        ' value is fine here.
        txtGear1Location.Text = ""
        txtGear2Location.Text = ""
        txtGear3Location.Text = ""
        txtGear4Location.Text = ""
        txtGear5Location.Text = ""
        txtGear6Location.Text = ""
        txtGear7Location.Text = ""
        txtGear8Location.Text = ""
        txtLgDrag.Text = ""

        'Clear sink-rate textbox 
        txtSinkRate.Text = ""
        ' The four text boxes paired with the WOW and NWS numeric controls reset earlier are
        ' emptied here as well, so each reset control's text twin is cleared too.
        txtMLGWOWPercentage.Text = ""
        txtNLGWOWPercentage.Text = ""
        txtNWSRateDown.Text = ""
        txtNWSRateUp.Text = ""

        'Part B - Landing gear page
        txtAnimGearMaxComp1.Text = ""
        txtAnimGearMaxComp2.Text = ""
        txtAnimGearMaxComp3.Text = ""
        txtAnimGearMaxComp4.Text = ""
        txtAnimGearMaxComp5.Text = ""
        txtAnimGearMaxComp6.Text = ""
        txtAnimGearMaxComp7.Text = ""
        txtAnimGearMaxComp8.Text = ""
        txtAnimGearMaxExt1.Text = ""
        txtAnimGearMaxExt2.Text = ""
        txtAnimGearMaxExt3.Text = ""
        txtAnimGearMaxExt4.Text = ""
        txtAnimGearMaxExt5.Text = ""
        txtAnimGearMaxExt6.Text = ""
        txtAnimGearMaxExt7.Text = ""
        txtAnimGearMaxExt8.Text = ""
        txtAnimWheelRadius1.Text = ""
        txtAnimWheelRadius2.Text = ""
        txtAnimWheelRadius3.Text = ""
        txtAnimWheelRadius4.Text = ""
        txtAnimWheelRadius5.Text = ""
        txtAnimWheelRadius6.Text = ""
        txtAnimWheelRadius7.Text = ""
        txtAnimWheelRadius8.Text = ""
        ' Both the checkbox and its text box for the inverted setting are reset, the checkbox
        ' earlier in this method.
        txtAnimGearInverted.Text = ""


    End Sub

    ''' <summary>
    ''' Resets only the catapult controls, to carrier unchecked, distance 150 and compression 40,
    ''' and empties their text boxes. ClearGear does not call it, so a caller wanting a full reset
    ''' must call both.
    ''' </summary>
    Public Sub ClearCatapult()
        chbCarrierBased.Checked = False
        numCATAPULTDist.Value = 150
        numCOMPRESSIONPerc.Value = 40

        txtCATAPULTDist.Text = ""
        txtCOMPRESSIONPerc.Text = ""

    End Sub

#End Region

#Region " Private Methods "

#End Region

#Region " GUI methods "

#End Region

#Region " Animation Functions "

    'Function used to raise landing gear
    Private Sub AllGearUp()

        ' The running coordinate lives only in the label text, so each call starts from the
        ' rounded two-decimal value shown.
        Dim position As Single
        ' The step must be at least 0.005: the result is rounded to two decimals and re-read on
        ' the next call, so a smaller step would round back to the same text and the gear would
        ' never move.
        Dim valueToIncrement As Single = 0.01F


        ' Gears 1 to 3 are moved unconditionally, so their labels must always hold numeric text;
        ' gears 4 to 8 are checked for Enabled first.
        position = CSng(lblGear1LocationZVal.Text)
        ' Raising lowers Z, for example "0.00" becomes -0.01 and is written as "-0.01"; the "#0"
        ' part keeps at least one integer digit.
        position -= valueToIncrement
        lblGear1LocationZVal.Text = Format(position, "#0.00")

        position = CSng(lblGear2LocationZVal.Text)
        position -= valueToIncrement
        lblGear2LocationZVal.Text = Format(position, "#0.00")

        position = CSng(lblGear3LocationZVal.Text)
        position -= valueToIncrement
        lblGear3LocationZVal.Text = Format(position, "#0.00")

        ' A disabled label is left untouched, so gears not in use keep their last shown value.
        If lblGear4LocationZVal.Enabled = True Then
            position = CSng(lblGear4LocationZVal.Text)
            position -= valueToIncrement
            lblGear4LocationZVal.Text = Format(position, "#0.00")
        End If

        If lblGear5LocationZVal.Enabled = True Then
            position = CSng(lblGear5LocationZVal.Text)
            position -= valueToIncrement
            lblGear5LocationZVal.Text = Format(position, "#0.00")
        End If

        If lblGear6LocationZVal.Enabled = True Then
            position = CSng(lblGear6LocationZVal.Text)
            position -= valueToIncrement
            lblGear6LocationZVal.Text = Format(position, "#0.00")
        End If

        If lblGear7LocationZVal.Enabled = True Then
            position = CSng(lblGear7LocationZVal.Text)
            position -= valueToIncrement
            lblGear7LocationZVal.Text = Format(position, "#0.00")
        End If

        If lblGear8LocationZVal.Enabled = True Then
            position = CSng(lblGear8LocationZVal.Text)
            position -= valueToIncrement
            lblGear8LocationZVal.Text = Format(position, "#0.00")
        End If

    End Sub

    'Function used to extend landing gear
    Private Sub AllGearDown()

        ' Mirrors AllGearUp on the same Z labels with the opposite sign, so one up step and one
        ' down step return the text to where it started.
        Dim position As Single
        Dim valueToIncrement As Single = 0.01F


        ' For example "-0.01" plus 0.01 is formatted back to "0.00".
        position = CSng(lblGear1LocationZVal.Text)
        position += valueToIncrement
        lblGear1LocationZVal.Text = Format(position, "#0.00")

        position = CSng(lblGear2LocationZVal.Text)
        position += valueToIncrement
        lblGear2LocationZVal.Text = Format(position, "#0.00")

        position = CSng(lblGear3LocationZVal.Text)
        position += valueToIncrement
        lblGear3LocationZVal.Text = Format(position, "#0.00")

        ' Same Enabled rule as AllGearUp: only gears 1 to 3 move regardless of their label state.
        If lblGear4LocationZVal.Enabled = True Then
            position = CSng(lblGear4LocationZVal.Text)
            position += valueToIncrement
            lblGear4LocationZVal.Text = Format(position, "#0.00")
        End If

        If lblGear5LocationZVal.Enabled = True Then
            position = CSng(lblGear5LocationZVal.Text)
            position += valueToIncrement
            lblGear5LocationZVal.Text = Format(position, "#0.00")
        End If

        If lblGear6LocationZVal.Enabled = True Then
            position = CSng(lblGear6LocationZVal.Text)
            position += valueToIncrement
            lblGear6LocationZVal.Text = Format(position, "#0.00")
        End If

        If lblGear7LocationZVal.Enabled = True Then
            position = CSng(lblGear7LocationZVal.Text)
            position += valueToIncrement
            lblGear7LocationZVal.Text = Format(position, "#0.00")
        End If


        If lblGear8LocationZVal.Enabled = True Then
            position = CSng(lblGear8LocationZVal.Text)
            position += valueToIncrement
            lblGear8LocationZVal.Text = Format(position, "#0.00")
        End If

    End Sub

    'Function used to move all gear forward
    Private Sub AllGearFwd()

        ' Moves the gears forward by decreasing X, using the same parse, step and format pattern
        ' as the Z routines.
        Dim position As Single
        Dim valueToIncrement As Single = 0.01F


        ' For example "1.25" becomes 1.24 and is shown as "1.24".
        position = CSng(lblGear1LocationXVal.Text)
        position -= valueToIncrement
        lblGear1LocationXVal.Text = Format(position, "#0.00")

        position = CSng(lblGear2LocationXVal.Text)
        position -= valueToIncrement
        lblGear2LocationXVal.Text = Format(position, "#0.00")

        position = CSng(lblGear3LocationXVal.Text)
        position -= valueToIncrement
        lblGear3LocationXVal.Text = Format(position, "#0.00")

        ' Disabled X labels for gears 4 to 8 are skipped, so those gears stay where they are.
        If lblGear4LocationXVal.Enabled = True Then
            position = CSng(lblGear4LocationXVal.Text)
            position -= valueToIncrement
            lblGear4LocationXVal.Text = Format(position, "#0.00")
        End If

        If lblGear5LocationXVal.Enabled = True Then
            position = CSng(lblGear5LocationXVal.Text)
            position -= valueToIncrement
            lblGear5LocationXVal.Text = Format(position, "#0.00")
        End If

        If lblGear6LocationXVal.Enabled = True Then
            position = CSng(lblGear6LocationXVal.Text)
            position -= valueToIncrement
            lblGear6LocationXVal.Text = Format(position, "#0.00")
        End If

        If lblGear7LocationXVal.Enabled = True Then
            position = CSng(lblGear7LocationXVal.Text)
            position -= valueToIncrement
            lblGear7LocationXVal.Text = Format(position, "#0.00")
        End If

        If lblGear8LocationXVal.Enabled = True Then
            position = CSng(lblGear8LocationXVal.Text)
            position -= valueToIncrement
            lblGear8LocationXVal.Text = Format(position, "#0.00")
        End If


    End Sub

    'Function used to move all gear aft
    Private Sub AllGearAft()

        ' The opposite of AllGearFwd: it adds 0.01 to each X label, so one forward step and one
        ' aft step cancel out in the shown text.
        Dim position As Single
        Dim valueToIncrement As Single = 0.01F


        position = CSng(lblGear1LocationXVal.Text)
        position += valueToIncrement
        lblGear1LocationXVal.Text = Format(position, "#0.00")

        position = CSng(lblGear2LocationXVal.Text)
        position += valueToIncrement
        lblGear2LocationXVal.Text = Format(position, "#0.00")

        position = CSng(lblGear3LocationXVal.Text)
        position += valueToIncrement
        lblGear3LocationXVal.Text = Format(position, "#0.00")

        ' Gears 4 to 8 move only while their X labels are enabled, matching the other three
        ' routines.
        If lblGear4LocationXVal.Enabled = True Then
            position = CSng(lblGear4LocationXVal.Text)
            position += valueToIncrement
            lblGear4LocationXVal.Text = Format(position, "#0.00")
        End If

        If lblGear5LocationXVal.Enabled = True Then
            position = CSng(lblGear5LocationXVal.Text)
            position += valueToIncrement
            lblGear5LocationXVal.Text = Format(position, "#0.00")
        End If

        If lblGear6LocationXVal.Enabled = True Then
            position = CSng(lblGear6LocationXVal.Text)
            position += valueToIncrement
            lblGear6LocationXVal.Text = Format(position, "#0.00")
        End If

        If lblGear7LocationXVal.Enabled = True Then
            position = CSng(lblGear7LocationXVal.Text)
            position += valueToIncrement
            lblGear7LocationXVal.Text = Format(position, "#0.00")
        End If


        If lblGear8LocationXVal.Enabled = True Then
            position = CSng(lblGear8LocationXVal.Text)
            position += valueToIncrement
            lblGear8LocationXVal.Text = Format(position, "#0.00")
        End If

    End Sub

#End Region

#Region " Event Handlers "

    ''' <summary>
    ''' Each flag is tested independently, so several moves can run in one tick. Z is changed before
    ''' X, and opposite flags both set cancel out, for example up and down together leave "0.00" as
    ''' "0.00". The distance moved per second is 0.01 times the tick rate.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles Timer1.Tick

        If blnGearUp = True Then AllGearUp()
        If blnGearDown = True Then AllGearDown()
        If blnGearFwd = True Then AllGearFwd()
        If blnGearAft = True Then AllGearAft()
        ' Refresh repaints the control at once, so the new label values show on every tick rather
        ' than whenever Windows next paints.
        Me.Refresh()

    End Sub

#End Region

End Class
