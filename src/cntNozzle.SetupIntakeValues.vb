' Wires a nozzle and intake settings control: on load it attaches one shared hint text to twelve
' nozzle animation labels, and each numeric up-down handler mirrors its value into a paired label.
' The breakpoint handlers first save the label's old integer into a Last field, so both the
' previous and the new counts are available afterward.
Partial Public Class cntNozzle
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Runs the tooltip setup when the control first loads.
    ''' </summary>
    Private Sub cntNozzle_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        SetToolTip()

    End Sub

    ''' <summary>
    ''' Each caption label and its value label share one ToolTip component and the same message, so
    ''' hovering over either one shows it.
    ''' </summary>
    Private Sub SetToolTip()
        Const InfoMsg As String = "Animation for exhaust nozzle DOF."

        ttpNozzle.SetToolTip(Me.lblAnimExhNozIdle, InfoMsg)


        ttpNozzle.SetToolTip(Me.lblAnimExhNozIdleVal, InfoMsg)


        ttpNozzle.SetToolTip(Me.lblAnimExhNozMil, InfoMsg)


        ttpNozzle.SetToolTip(Me.lblAnimExhNozMilVal, InfoMsg)


        ttpNozzle.SetToolTip(Me.lblAnimExhNozMax, InfoMsg)


        ttpNozzle.SetToolTip(Me.lblAnimExhNozMaxVal, InfoMsg)


        ttpNozzle.SetToolTip(Me.lblAnimExhNozAB, InfoMsg)


        ttpNozzle.SetToolTip(Me.lblAnimExhNozABVal, InfoMsg)


        ttpNozzle.SetToolTip(Me.lblAnimExhNozABMax, InfoMsg)


        ttpNozzle.SetToolTip(Me.lblAnimExhNozABMaxVal, InfoMsg)


        ttpNozzle.SetToolTip(Me.lblAnimExhNozRate, InfoMsg)


        ttpNozzle.SetToolTip(Me.lblAnimExhNozRateVal, InfoMsg)

    End Sub


    '------------
    ' Ramps
    '-------------

    ' No 1
    Private Sub numIntakeAoaBreakpoints_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numIntake1AoaBreakpoints.ValueChanged
        ' This must run before the next line because the label still shows the previous count
        ' here, and that text must be an integer for CInt to succeed.
        LastIntake1AoaBp = CInt(Me.lblIntake1AoaBreakpointsVal.Text)  ' remember last values
        lblIntake1AoaBreakpointsVal.Text = CStr(numIntake1AoaBreakpoints.Value)
    End Sub
    Private Sub numIntake1MachBreakpoints_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numIntake1MachBreakpoints.ValueChanged

        LastIntake1MachBp = CInt(Me.lblIntake1MachBreakpointsVal.Text)  ' remember last values
        lblIntake1MachBreakpointsVal.Text = CStr(numIntake1MachBreakpoints.Value)
    End Sub
    Private Sub numAnimIntakeRamp1Rate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numAnimIntakeRamp1Rate.ValueChanged
        ' Shows the value in tenths, so 25 becomes 2.5 and 3 becomes 0.3.
        lblAnimIntakeRamp1RateVal.Text = Format(numAnimIntakeRamp1Rate.Value / 10, "#0.0")
    End Sub


    'No 2
    Private Sub numIntake2AoaBreakpoints_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numIntake2AoaBreakpoints.ValueChanged
        ' Same order as intake 1: read the old value, then write the new one.
        LastIntake2AoaBp = CInt(Me.lblIntake2AoaBreakpointsVal.Text)  ' remember last values
        lblIntake2AoaBreakpointsVal.Text = CStr(numIntake2AoaBreakpoints.Value)
    End Sub

    Private Sub numIntake2MachBreakpoints_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numIntake2MachBreakpoints.ValueChanged
        LastIntake2MachBp = CInt(Me.lblIntake2MachBreakpointsVal.Text)  ' remember last values
        lblIntake2MachBreakpointsVal.Text = CStr(numIntake2MachBreakpoints.Value)


    End Sub

End Class
