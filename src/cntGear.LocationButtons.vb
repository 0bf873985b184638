' Provides the gear control's per-gear location editors and its four held-down move buttons. Each
' of the eight Gear N change handlers fills a modal location dialog from that gear's X, Y, Z and
' range labels. It copies the dialog's values back into those labels, rounded to two decimals,
' only when the dialog returns OK. The move buttons share four direction flags and Timer1: a press
' sets exactly one flag and starts the timer, and a release clears that flag and stops the timer,
' so a direction stays active only while its button is held.
Partial Public Class cntGear
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' This is Gear 1's editor. The other seven handlers follow the same steps and differ only in
    ''' the label text and in which gear's labels they read and write.
    ''' </summary>
    Private Sub btnGear1LocChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGear1LocChange.Click
        ' A new dialog is built on every click, so no values carry over from an earlier edit or
        ' from another gear.
        Dim frmLocation As New fclsLocation
        frmLocation.ScreenLabel = "Gear 1"
        frmLocation.strType = "gear"
        ' The label text is passed as it is, so the dialog starts from the values last shown,
        ' which are the two-decimal strings written below once an edit has been accepted.
        frmLocation.LocX = lblGear1LocationXVal.Text
        frmLocation.LocY = lblGear1LocationYVal.Text
        frmLocation.LocZ = lblGear1LocationZVal.Text
        frmLocation.Rng = lblGear1RngVal.Text
        ' If the dialog is cancelled or closed any other way, the write-back is skipped and all
        ' four labels keep their previous text.
        If frmLocation.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' "#0.00" keeps at least one digit before the point and exactly two after it, so a
            ' numeric 0.5 shows as 0.50 and 3.14159 as 3.14. The rounded text is what the next
            ' edit of this gear starts from.
            lblGear1LocationXVal.Text = Format(frmLocation.LocX, "#0.00")
            lblGear1LocationYVal.Text = Format(frmLocation.LocY, "#0.00")
            lblGear1LocationZVal.Text = Format(frmLocation.LocZ, "#0.00")
            lblGear1RngVal.Text = Format(frmLocation.Rng, "#0.00")
        End If
        ' A form shown with ShowDialog is hidden, not disposed, when it closes, so it is released
        ' here after its values have been read.
        frmLocation.Dispose()
    End Sub

    ''' <summary>
    ''' Gear 2 follows the same steps as Gear 1. Any change to the dialog setup or the number format
    ''' has to be repeated in all eight handlers to keep the gears consistent.
    ''' </summary>
    Private Sub btnGear2LocChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGear2LocChange.Click
        Dim frmLocation As New fclsLocation
        frmLocation.ScreenLabel = "Gear 2"
        frmLocation.strType = "gear"
        frmLocation.LocX = lblGear2LocationXVal.Text
        frmLocation.LocY = lblGear2LocationYVal.Text
        frmLocation.LocZ = lblGear2LocationZVal.Text
        frmLocation.Rng = lblGear2RngVal.Text
        If frmLocation.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblGear2LocationXVal.Text = Format(frmLocation.LocX, "#0.00")
            lblGear2LocationYVal.Text = Format(frmLocation.LocY, "#0.00")
            lblGear2LocationZVal.Text = Format(frmLocation.LocZ, "#0.00")
            lblGear2RngVal.Text = Format(frmLocation.Rng, "#0.00")
        End If
        frmLocation.Dispose()
    End Sub

    Private Sub btnGear3LocChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGear3LocChange.Click
        Dim frmLocation As New fclsLocation
        frmLocation.ScreenLabel = "Gear 3"
        frmLocation.strType = "gear"
        frmLocation.LocX = lblGear3LocationXVal.Text
        frmLocation.LocY = lblGear3LocationYVal.Text
        frmLocation.LocZ = lblGear3LocationZVal.Text
        frmLocation.Rng = lblGear3RngVal.Text
        If frmLocation.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblGear3LocationXVal.Text = Format(frmLocation.LocX, "#0.00")
            lblGear3LocationYVal.Text = Format(frmLocation.LocY, "#0.00")
            lblGear3LocationZVal.Text = Format(frmLocation.LocZ, "#0.00")
            lblGear3RngVal.Text = Format(frmLocation.Rng, "#0.00")
        End If
        frmLocation.Dispose()
    End Sub

    Private Sub btnGear4LocChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGear4LocChange.Click
        Dim frmLocation As New fclsLocation
        frmLocation.ScreenLabel = "Gear 4"
        frmLocation.strType = "gear"
        frmLocation.LocX = lblGear4LocationXVal.Text
        frmLocation.LocY = lblGear4LocationYVal.Text
        frmLocation.LocZ = lblGear4LocationZVal.Text
        frmLocation.Rng = lblGear4RngVal.Text
        If frmLocation.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblGear4LocationXVal.Text = Format(frmLocation.LocX, "#0.00")
            lblGear4LocationYVal.Text = Format(frmLocation.LocY, "#0.00")
            lblGear4LocationZVal.Text = Format(frmLocation.LocZ, "#0.00")
            lblGear4RngVal.Text = Format(frmLocation.Rng, "#0.00")
        End If
        frmLocation.Dispose()
    End Sub

    ''' <summary>
    ''' Gear 5 uses the same steps on its own four labels, with "Gear 5" as the dialog's label.
    ''' </summary>
    Private Sub btnGear5LocChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGear5LocChange.Click
        Dim frmLocation As New fclsLocation
        frmLocation.ScreenLabel = "Gear 5"
        frmLocation.strType = "gear"
        frmLocation.LocX = lblGear5LocationXVal.Text
        frmLocation.LocY = lblGear5LocationYVal.Text
        frmLocation.LocZ = lblGear5LocationZVal.Text
        frmLocation.Rng = lblGear5RngVal.Text
        If frmLocation.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblGear5LocationXVal.Text = Format(frmLocation.LocX, "#0.00")
            lblGear5LocationYVal.Text = Format(frmLocation.LocY, "#0.00")
            lblGear5LocationZVal.Text = Format(frmLocation.LocZ, "#0.00")
            lblGear5RngVal.Text = Format(frmLocation.Rng, "#0.00")
        End If
        frmLocation.Dispose()
    End Sub

    Private Sub btnGear6LocChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGear6LocChange.Click
        Dim frmLocation As New fclsLocation
        frmLocation.ScreenLabel = "Gear 6"
        frmLocation.strType = "gear"
        frmLocation.LocX = lblGear6LocationXVal.Text
        frmLocation.LocY = lblGear6LocationYVal.Text
        frmLocation.LocZ = lblGear6LocationZVal.Text
        frmLocation.Rng = lblGear6RngVal.Text
        If frmLocation.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblGear6LocationXVal.Text = Format(frmLocation.LocX, "#0.00")
            lblGear6LocationYVal.Text = Format(frmLocation.LocY, "#0.00")
            lblGear6LocationZVal.Text = Format(frmLocation.LocZ, "#0.00")
            lblGear6RngVal.Text = Format(frmLocation.Rng, "#0.00")
        End If
        frmLocation.Dispose()
    End Sub

    Private Sub btnGear7LocChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGear7LocChange.Click
        Dim frmLocation As New fclsLocation
        frmLocation.ScreenLabel = "Gear 7"
        frmLocation.strType = "gear"
        frmLocation.LocX = lblGear7LocationXVal.Text
        frmLocation.LocY = lblGear7LocationYVal.Text
        frmLocation.LocZ = lblGear7LocationZVal.Text
        frmLocation.Rng = lblGear7RngVal.Text
        If frmLocation.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblGear7LocationXVal.Text = Format(frmLocation.LocX, "#0.00")
            lblGear7LocationYVal.Text = Format(frmLocation.LocY, "#0.00")
            lblGear7LocationZVal.Text = Format(frmLocation.LocZ, "#0.00")
            lblGear7RngVal.Text = Format(frmLocation.Rng, "#0.00")
        End If
        frmLocation.Dispose()
    End Sub

    ''' <summary>
    ''' Gear 8 is the last of the eight editors; the notes on Gear 1 apply here too.
    ''' </summary>
    Private Sub btnGear8LocChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGear8LocChange.Click
        Dim frmLocation As New fclsLocation
        frmLocation.ScreenLabel = "Gear 8"
        frmLocation.strType = "gear"
        frmLocation.LocX = lblGear8LocationXVal.Text
        frmLocation.LocY = lblGear8LocationYVal.Text
        frmLocation.LocZ = lblGear8LocationZVal.Text
        frmLocation.Rng = lblGear8RngVal.Text
        If frmLocation.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblGear8LocationXVal.Text = Format(frmLocation.LocX, "#0.00")
            lblGear8LocationYVal.Text = Format(frmLocation.LocY, "#0.00")
            lblGear8LocationZVal.Text = Format(frmLocation.LocZ, "#0.00")
            lblGear8RngVal.Text = Format(frmLocation.Rng, "#0.00")
        End If
        frmLocation.Dispose()
    End Sub

    ''' <summary>
    ''' The other three flags are cleared before Up is set, so only one direction is true while the
    ''' timer runs, whichever button was pressed before. e.Button is not checked, so any mouse
    ''' button starts the movement.
    ''' </summary>
    Private Sub btnGearAllUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnGearAllUp.MouseDown
        blnGearUp = True
        blnGearDown = False
        blnGearAft = False
        blnGearFwd = False
        ' Calling Start on a timer that is already running has no further effect, so a repeated
        ' press just keeps it running.
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Only the Up flag is cleared here. The other three are already false from the MouseDown, so
    ''' after release all four are false and the timer has stopped.
    ''' </summary>
    Private Sub btnGearAllUp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnGearAllUp.MouseUp
        blnGearUp = False
        Timer1.Stop()
    End Sub

    ''' <summary>
    ''' Down mirrors Up: it clears the other three flags and sets its own before it starts Timer1.
    ''' </summary>
    Private Sub btnGearAllDown_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnGearAllDown.MouseDown
        blnGearUp = False
        blnGearDown = True
        blnGearAft = False
        blnGearFwd = False
        Timer1.Start()
    End Sub

    Private Sub btnGearAllDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnGearAllDown.MouseUp
        blnGearDown = False
        Timer1.Stop()
    End Sub

    ''' <summary>
    ''' Forward sets only blnGearFwd, so while this button is held the timer runs with no vertical
    ''' or aft flag set.
    ''' </summary>
    Private Sub btnGearAllForward_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnGearAllForward.MouseDown
        blnGearUp = False
        blnGearDown = False
        blnGearAft = False
        blnGearFwd = True
        Timer1.Start()
    End Sub

    Private Sub btnGearAllForward_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnGearAllForward.MouseUp
        blnGearFwd = False
        Timer1.Stop()
    End Sub

    ''' <summary>
    ''' Aft follows the same pattern, leaving blnGearAft as the only true flag while the button is
    ''' held.
    ''' </summary>
    Private Sub btnGearAllAft_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnGearAllAft.MouseDown
        blnGearUp = False
        blnGearDown = False
        blnGearAft = True
        blnGearFwd = False
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Release mirrors the other three buttons: the timer stops, so no movement continues once the
    ''' held button is let go.
    ''' </summary>
    Private Sub btnGearAllAft_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnGearAllAft.MouseUp
        blnGearAft = False
        Timer1.Stop()
    End Sub

End Class
