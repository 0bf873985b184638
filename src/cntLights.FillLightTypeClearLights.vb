' Holds two routines of a user control that edits twelve light slots, each drawn as a parallel set
' of controls numbered 1 to 12: type and color lists, X/Y/Z position labels, color labels, an
' include check box and a text box. Strobe, wing flash and formation level settings are shared
' across slots. FillLightType rebuilds the item lists of the twelve type combo boxes. ClearLights
' returns every slot and the shared settings to a blank or default state without touching any item
' list. Both routines only write control properties and read none.
Partial Public Class cntLights
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Gives each of the twelve type combo boxes the same seven entries in the same order, so a
    ''' given index means the same entry in every slot. The index is the position in the list, not
    ''' the number in parentheses: index 0 is "Tail Strobe(1)", index 4 is "Afterburner(10)" and
    ''' index 6 is "Gun(20)".
    ''' </summary>
    Public Sub FillLightType()
        ' Emptying all twelve lists first makes the routine repeatable; without it, a second call
        ' would append another seven entries to each box, giving fourteen. Clearing the items also
        ' drops whatever selection each box held.
        Me.cboLight1Type.Items.Clear()
        Me.cboLight2Type.Items.Clear()
        Me.cboLight3Type.Items.Clear()
        Me.cboLight4Type.Items.Clear()
        Me.cboLight5Type.Items.Clear()
        Me.cboLight6Type.Items.Clear()
        Me.cboLight7Type.Items.Clear()
        Me.cboLight8Type.Items.Clear()
        Me.cboLight9Type.Items.Clear()
        Me.cboLight10Type.Items.Clear()
        Me.cboLight11Type.Items.Clear()
        Me.cboLight12Type.Items.Clear()

        Me.cboLight1Type.Items.Add("Tail Strobe(1)")
        Me.cboLight1Type.Items.Add("NAV Steady(2)")
        Me.cboLight1Type.Items.Add("NAV Flash(3)")
        Me.cboLight1Type.Items.Add("Landing Light(4)")
        ' The two afterburner entries share a label and differ only in the number in parentheses,
        ' so they sit at indexes 4 and 5 and are told apart only by that number.
        Me.cboLight1Type.Items.Add("Afterburner(10)")
        Me.cboLight1Type.Items.Add("Afterburner(11)")
        Me.cboLight1Type.Items.Add("Gun(20)")

        ' The blocks for slots 2 through 12 repeat slot 1's seven adds exactly. A change to the
        ' entry list has to be made in all twelve blocks, or the same index would name different
        ' entries in different slots.
        Me.cboLight2Type.Items.Add("Tail Strobe(1)")
        Me.cboLight2Type.Items.Add("NAV Steady(2)")
        Me.cboLight2Type.Items.Add("NAV Flash(3)")
        Me.cboLight2Type.Items.Add("Landing Light(4)")
        Me.cboLight2Type.Items.Add("Afterburner(10)")
        Me.cboLight2Type.Items.Add("Afterburner(11)")
        Me.cboLight2Type.Items.Add("Gun(20)")

        Me.cboLight3Type.Items.Add("Tail Strobe(1)")
        Me.cboLight3Type.Items.Add("NAV Steady(2)")
        Me.cboLight3Type.Items.Add("NAV Flash(3)")
        Me.cboLight3Type.Items.Add("Landing Light(4)")
        Me.cboLight3Type.Items.Add("Afterburner(10)")
        Me.cboLight3Type.Items.Add("Afterburner(11)")
        Me.cboLight3Type.Items.Add("Gun(20)")

        Me.cboLight4Type.Items.Add("Tail Strobe(1)")
        Me.cboLight4Type.Items.Add("NAV Steady(2)")
        Me.cboLight4Type.Items.Add("NAV Flash(3)")
        Me.cboLight4Type.Items.Add("Landing Light(4)")
        Me.cboLight4Type.Items.Add("Afterburner(10)")
        Me.cboLight4Type.Items.Add("Afterburner(11)")
        Me.cboLight4Type.Items.Add("Gun(20)")

        Me.cboLight5Type.Items.Add("Tail Strobe(1)")
        Me.cboLight5Type.Items.Add("NAV Steady(2)")
        Me.cboLight5Type.Items.Add("NAV Flash(3)")
        Me.cboLight5Type.Items.Add("Landing Light(4)")
        Me.cboLight5Type.Items.Add("Afterburner(10)")
        Me.cboLight5Type.Items.Add("Afterburner(11)")
        Me.cboLight5Type.Items.Add("Gun(20)")

        Me.cboLight6Type.Items.Add("Tail Strobe(1)")
        Me.cboLight6Type.Items.Add("NAV Steady(2)")
        Me.cboLight6Type.Items.Add("NAV Flash(3)")
        Me.cboLight6Type.Items.Add("Landing Light(4)")
        Me.cboLight6Type.Items.Add("Afterburner(10)")
        Me.cboLight6Type.Items.Add("Afterburner(11)")
        Me.cboLight6Type.Items.Add("Gun(20)")

        Me.cboLight7Type.Items.Add("Tail Strobe(1)")
        Me.cboLight7Type.Items.Add("NAV Steady(2)")
        Me.cboLight7Type.Items.Add("NAV Flash(3)")
        Me.cboLight7Type.Items.Add("Landing Light(4)")
        Me.cboLight7Type.Items.Add("Afterburner(10)")
        Me.cboLight7Type.Items.Add("Afterburner(11)")
        Me.cboLight7Type.Items.Add("Gun(20)")

        Me.cboLight8Type.Items.Add("Tail Strobe(1)")
        Me.cboLight8Type.Items.Add("NAV Steady(2)")
        Me.cboLight8Type.Items.Add("NAV Flash(3)")
        Me.cboLight8Type.Items.Add("Landing Light(4)")
        Me.cboLight8Type.Items.Add("Afterburner(10)")
        Me.cboLight8Type.Items.Add("Afterburner(11)")
        Me.cboLight8Type.Items.Add("Gun(20)")

        Me.cboLight9Type.Items.Add("Tail Strobe(1)")
        Me.cboLight9Type.Items.Add("NAV Steady(2)")
        Me.cboLight9Type.Items.Add("NAV Flash(3)")
        Me.cboLight9Type.Items.Add("Landing Light(4)")
        Me.cboLight9Type.Items.Add("Afterburner(10)")
        Me.cboLight9Type.Items.Add("Afterburner(11)")
        Me.cboLight9Type.Items.Add("Gun(20)")

        Me.cboLight10Type.Items.Add("Tail Strobe(1)")
        Me.cboLight10Type.Items.Add("NAV Steady(2)")
        Me.cboLight10Type.Items.Add("NAV Flash(3)")
        Me.cboLight10Type.Items.Add("Landing Light(4)")
        Me.cboLight10Type.Items.Add("Afterburner(10)")
        Me.cboLight10Type.Items.Add("Afterburner(11)")
        Me.cboLight10Type.Items.Add("Gun(20)")

        Me.cboLight11Type.Items.Add("Tail Strobe(1)")
        Me.cboLight11Type.Items.Add("NAV Steady(2)")
        Me.cboLight11Type.Items.Add("NAV Flash(3)")
        Me.cboLight11Type.Items.Add("Landing Light(4)")
        Me.cboLight11Type.Items.Add("Afterburner(10)")
        Me.cboLight11Type.Items.Add("Afterburner(11)")
        Me.cboLight11Type.Items.Add("Gun(20)")

        Me.cboLight12Type.Items.Add("Tail Strobe(1)")
        Me.cboLight12Type.Items.Add("NAV Steady(2)")
        Me.cboLight12Type.Items.Add("NAV Flash(3)")
        Me.cboLight12Type.Items.Add("Landing Light(4)")
        Me.cboLight12Type.Items.Add("Afterburner(10)")
        Me.cboLight12Type.Items.Add("Afterburner(11)")
        Me.cboLight12Type.Items.Add("Gun(20)")
    End Sub

    ''' <summary>
    ''' Resets the shared animation values and all twelve slots to a starting state. The type and
    ''' color item lists stay as they are; only their selections are dropped.
    ''' </summary>
    Public Sub ClearLights()
        ' Defaults come in on/off pairs: strobe is on for 20 and off for 1000, wing flash on for
        ' 30 and off for 1500, so in both pairs the off value is fifty times the on value.
        Me.numAnimStrobeOnTime.Value = 20
        Me.numAnimStrobeOffTime.Value = 1000
        Me.numAnimWingFlashOnTime.Value = 30
        Me.numAnimWingFlashOffTime.Value = 1500
        Me.numNumFormationLightLevels.Value = 0
        ' Setting SelectedIndex to -1 leaves each type box with no entry chosen. A box whose index
        ' was anything else raises its SelectedIndexChanged event here, so any handler attached to
        ' it runs during the clear.
        Me.cboLight1Type.SelectedIndex = -1
        Me.cboLight2Type.SelectedIndex = -1
        Me.cboLight3Type.SelectedIndex = -1
        Me.cboLight4Type.SelectedIndex = -1
        Me.cboLight5Type.SelectedIndex = -1
        Me.cboLight6Type.SelectedIndex = -1
        Me.cboLight7Type.SelectedIndex = -1
        Me.cboLight8Type.SelectedIndex = -1
        Me.cboLight9Type.SelectedIndex = -1
        Me.cboLight10Type.SelectedIndex = -1
        Me.cboLight11Type.SelectedIndex = -1
        Me.cboLight12Type.SelectedIndex = -1
        ' Each position label is written as text in two-decimal form rather than held as a number,
        ' so all thirty-six X, Y and Z labels show "0.00" after a clear.
        Me.lblLight1PositionVal_X.Text = "0.00"
        Me.lblLight1PositionVal_Y.Text = "0.00"
        Me.lblLight1PositionVal_Z.Text = "0.00"
        Me.lblLight2PositionVal_X.Text = "0.00"
        Me.lblLight2PositionVal_Y.Text = "0.00"
        Me.lblLight2PositionVal_Z.Text = "0.00"
        Me.lblLight3PositionVal_X.Text = "0.00"
        Me.lblLight3PositionVal_Y.Text = "0.00"
        Me.lblLight3PositionVal_Z.Text = "0.00"
        Me.lblLight4PositionVal_X.Text = "0.00"
        Me.lblLight4PositionVal_Y.Text = "0.00"
        Me.lblLight4PositionVal_Z.Text = "0.00"
        Me.lblLight5PositionVal_X.Text = "0.00"
        Me.lblLight5PositionVal_Y.Text = "0.00"
        Me.lblLight5PositionVal_Z.Text = "0.00"
        Me.lblLight6PositionVal_X.Text = "0.00"
        Me.lblLight6PositionVal_Y.Text = "0.00"
        Me.lblLight6PositionVal_Z.Text = "0.00"
        Me.lblLight7PositionVal_X.Text = "0.00"
        Me.lblLight7PositionVal_Y.Text = "0.00"
        Me.lblLight7PositionVal_Z.Text = "0.00"
        Me.lblLight8PositionVal_X.Text = "0.00"
        Me.lblLight8PositionVal_Y.Text = "0.00"
        Me.lblLight8PositionVal_Z.Text = "0.00"
        Me.lblLight9PositionVal_X.Text = "0.00"
        Me.lblLight9PositionVal_Y.Text = "0.00"
        Me.lblLight9PositionVal_Z.Text = "0.00"
        Me.lblLight10PositionVal_X.Text = "0.00"
        Me.lblLight10PositionVal_Y.Text = "0.00"
        Me.lblLight10PositionVal_Z.Text = "0.00"
        Me.lblLight11PositionVal_X.Text = "0.00"
        Me.lblLight11PositionVal_Y.Text = "0.00"
        Me.lblLight11PositionVal_Z.Text = "0.00"
        Me.lblLight12PositionVal_X.Text = "0.00"
        Me.lblLight12PositionVal_Y.Text = "0.00"
        Me.lblLight12PositionVal_Z.Text = "0.00"
        ' Color boxes are deselected the same way as the type boxes, with the same event behavior
        ' for any box that had a selection.
        Me.cboLight1Color.SelectedIndex = -1
        Me.cboLight2Color.SelectedIndex = -1
        Me.cboLight3Color.SelectedIndex = -1
        Me.cboLight4Color.SelectedIndex = -1
        Me.cboLight5Color.SelectedIndex = -1
        Me.cboLight6Color.SelectedIndex = -1
        Me.cboLight7Color.SelectedIndex = -1
        Me.cboLight8Color.SelectedIndex = -1
        Me.cboLight9Color.SelectedIndex = -1
        Me.cboLight10Color.SelectedIndex = -1
        Me.cboLight11Color.SelectedIndex = -1
        Me.cboLight12Color.SelectedIndex = -1
        ' The color swatch labels go back to WhiteSmoke separately from deselecting the color
        ' boxes above. Both steps are needed, since deselecting a box does not change a label's
        ' BackColor here and a swatch would keep showing the previous color.
        Me.lblLight1ColorVal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLight2ColorVal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLight3ColorVal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLight4ColorVal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLight5ColorVal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLight6ColorVal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLight7ColorVal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLight8ColorVal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLight9ColorVal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLight10ColorVal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLight11ColorVal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLight12ColorVal.BackColor = System.Drawing.Color.WhiteSmoke
        ' The second color label holds three space-separated two-decimal components, all reset to
        ' 0.00 in the same format used by the position labels.
        Me.lblLight1Color2Val.Text = "0.00 0.00 0.00"
        Me.lblLight2Color2Val.Text = "0.00 0.00 0.00"
        Me.lblLight3Color2Val.Text = "0.00 0.00 0.00"
        Me.lblLight4Color2Val.Text = "0.00 0.00 0.00"
        Me.lblLight5Color2Val.Text = "0.00 0.00 0.00"
        Me.lblLight6Color2Val.Text = "0.00 0.00 0.00"
        Me.lblLight7Color2Val.Text = "0.00 0.00 0.00"
        Me.lblLight8Color2Val.Text = "0.00 0.00 0.00"
        Me.lblLight9Color2Val.Text = "0.00 0.00 0.00"
        Me.lblLight10Color2Val.Text = "0.00 0.00 0.00"
        Me.lblLight11Color2Val.Text = "0.00 0.00 0.00"
        Me.lblLight12Color2Val.Text = "0.00 0.00 0.00"
        ' Unchecking each include box raises CheckedChanged for any box that was checked before
        ' the clear.
        Me.chbLightInclude1.Checked = False
        Me.chbLightInclude2.Checked = False
        Me.chbLightInclude3.Checked = False
        Me.chbLightInclude4.Checked = False
        Me.chbLightInclude5.Checked = False
        Me.chbLightInclude6.Checked = False
        Me.chbLightInclude7.Checked = False
        Me.chbLightInclude8.Checked = False
        Me.chbLightInclude9.Checked = False
        Me.chbLightInclude10.Checked = False
        Me.chbLightInclude11.Checked = False
        Me.chbLightInclude12.Checked = False
        Me.txtLight1.Text = ""
        Me.txtLight2.Text = ""
        Me.txtLight3.Text = ""
        Me.txtLight4.Text = ""
        Me.txtLight5.Text = ""
        Me.txtLight6.Text = ""
        Me.txtLight7.Text = ""
        Me.txtLight8.Text = ""
        Me.txtLight9.Text = ""
        Me.txtLight10.Text = ""
        Me.txtLight11.Text = ""
        Me.txtLight12.Text = ""
        ' These five text boxes pair by name with the five values set at the top of the routine.
        ' They are emptied while those values are set to 1000, 20, 1500, 30 and 0, so right after
        ' a clear the boxes and the values do not show the same thing.
        Me.txtAnimStrobeOffTime.Text = ""
        Me.txtAnimStrobeOnTime.Text = ""
        Me.txtAnimWingFlashOffTime.Text = ""
        Me.txtAnimWingFlashOnTime.Text = ""
        Me.txtNumFormationLightLevels.Text = ""
    End Sub

End Class
