' Lets the user view and edit two 3D points: where an aircraft refuels and where the tanker boom
' is. Each point is held only as the text of three value labels. A handler reads those labels,
' passes the numbers to a location dialog, and writes them back if the user accepts. The load
' handler fixes the thread culture first, so that reading and writing the label text both use "."
' as the decimal separator.
Partial Public Class cntFuel
    Inherits System.Windows.Forms.UserControl

#Region "Form Methods"

    ''' <summary>
    ''' CSng and Format in the click handlers parse and print with the thread's current culture. If
    ''' this culture were not set, a comma-decimal culture could misread "12.50" or write "12,50"
    ''' into the labels.
    ''' </summary>
    Private Sub cntFuel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Use a fixed culture so that all coordinates always use "." as decimal separator.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("en-US")
        System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalSeparator = "."

        SetToolTip()
    End Sub

    ''' <summary>
    ''' Each tip is set on both the caption label and its value label, or on both the checkbox and
    ''' its combo box, so hovering over either control shows the same text.
    ''' </summary>
    Private Sub SetToolTip()

        Me.ttpFuel.SetToolTip(Me.lblFuelGaugeMultiplier, "Default = 10.")
        Me.ttpFuel.SetToolTip(Me.lblFuelGaugeMultiplierVal, "Default = 10.")
        Me.ttpFuel.SetToolTip(Me.lblDecelDistance, "Deceleration distances at refuel for each aircraft.")
        Me.ttpFuel.SetToolTip(Me.lblDecelDistanceVal, "Deceleration distances at refuel for each aircraft.")
        Me.ttpFuel.SetToolTip(Me.lblDesiredClosureFactor, "Important factor for a smooth approach to the tanker.")
        Me.ttpFuel.SetToolTip(Me.lblDesiredClosureFactorVal, "Important factor for a smooth approach to the tanker.")
        Me.ttpFuel.SetToolTip(Me.lblLongLeg, "Long leg for tanker track pattern.")
        Me.ttpFuel.SetToolTip(Me.lblLongLegVal, "Long leg for tanker track pattern.")
        Me.ttpFuel.SetToolTip(Me.lblShortLeg, "Short leg for tanker track pattern.")
        Me.ttpFuel.SetToolTip(Me.lblShortLegVal, "Short leg for tanker track pattern.")
        Me.ttpFuel.SetToolTip(Me.chbReceiverRefuelServiceType, "Aircraft refuel system, Boom or Drogue.")
        Me.ttpFuel.SetToolTip(Me.cboReceiverRefuelServiceType, "Aircraft refuel system, Boom or Drogue.")
        Me.ttpFuel.SetToolTip(Me.chbTankerRefuelServiceType, "Tanker refuel system, Boom, Drogue or both. Eighter = dependent on the AC that first request fuel.")
        Me.ttpFuel.SetToolTip(Me.cboTankerRefuelServiceType, "Tanker refuel system, Boom, Drogue or both. Eighter = dependent on the AC that first request fuel.")

    End Sub

    ''' <summary>
    ''' CSng throws if a label does not hold a number. On OK, the values are written back with
    ''' "#0.00", so 3.14159 shows as 3.14 and 0.5 shows as 0.50.
    ''' </summary>
    Private Sub btnRefuelLocChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefuelLocChange.Click

        Dim oCurLoc As New fclsLocation
        oCurLoc.ScreenLabel = "Aircraft Refuel"
        oCurLoc.LocX = CSng(Me.lblRefuelLocationXVal.Text)
        oCurLoc.LocY = CSng(Me.lblRefuelLocationYVal.Text)
        oCurLoc.LocZ = CSng(Me.lblRefuelLocationZVal.Text)

        If oCurLoc.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.lblRefuelLocationXVal.Text = Format(oCurLoc.LocX, "#0.00")
            Me.lblRefuelLocationYVal.Text = Format(oCurLoc.LocY, "#0.00")
            Me.lblRefuelLocationZVal.Text = Format(oCurLoc.LocZ, "#0.00")
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
        ' whatever the result.
        oCurLoc.Dispose()
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the refuel location for the tanker boom labels. Cancel leaves
    ''' all three labels unchanged.
    ''' </summary>
    Private Sub btnBoomLocChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBoomLocChange.Click

        Dim oCurLoc As New fclsLocation
        oCurLoc.ScreenLabel = "Tanker Boom"
        oCurLoc.LocX = CSng(Me.lblBoomRFPosXVal.Text)
        oCurLoc.LocY = CSng(Me.lblBoomRFPosYVal.Text)
        oCurLoc.LocZ = CSng(Me.lblBoomRFPosZVal.Text)

        If oCurLoc.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.lblBoomRFPosXVal.Text = Format(oCurLoc.LocX, "#0.00")
            Me.lblBoomRFPosYVal.Text = Format(oCurLoc.LocY, "#0.00")
            Me.lblBoomRFPosZVal.Text = Format(oCurLoc.LocZ, "#0.00")
        End If
        oCurLoc.Dispose()
    End Sub

#End Region


End Class
