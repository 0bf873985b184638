' Lets the user edit the colours of four spotlights and the positions of three spotlights through
' modal dialogs. Each colour handler reads the current R, G and B values as the first three words
' of a value label and converts them with CSng. It then seeds an fclsSetColor dialog with blnSpot
' set, and on OK copies the chosen channels into that spotlight's Color fields before calling its
' SetSpotColor routine. Each location handler seeds an fclsLocation dialog from three position
' labels and on OK writes the new coordinates back to those labels, so the labels hold the state
' that the next edit reads.
Partial Public Class cntSpotLight
    Inherits System.Windows.Forms.UserControl

    Private Sub cntSpotLight_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnChangeColor1_Click(sender As Object, e As EventArgs) Handles btnChangeColor1.Click
        Dim R As String, G As String, B As String, clr As New fclsSetColor, ColorX As String

        ' The label text must start with three words that CSng accepts, or the conversion throws;
        ' for example "1 0.5 0" gives R = 1, G = 0.5 and B = 0.
        ColorX = lblSpot1ColorVal.Text
        R = fclsMain.FirstWord(ColorX)
        ColorX = fclsMain.CutFirstWord(ColorX)
        G = fclsMain.FirstWord(ColorX)
        ColorX = fclsMain.CutFirstWord(ColorX)
        B = fclsMain.FirstWord(ColorX)

        clr.R = CSng(R)
        clr.G = CSng(G)
        clr.B = CSng(B)
        clr.blnSpot = True

        ' Only an OK result copies the dialog's channels, so Cancel leaves Color1_R, Color1_G and
        ' Color1_B unchanged.
        If (clr.ShowDialog = Windows.Forms.DialogResult.OK) Then
            Color1_R = clr.R
            Color1_G = clr.G
            Color1_B = clr.B
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here once
        ' its values have been read.
        clr.Dispose()

        ' Runs whether or not the dialog was accepted, so on Cancel it reapplies the existing
        ' Color1 values.
        SetSpotColor1()
    End Sub

    ''' <summary>
    ''' Same steps as the spotlight 1 handler, but it reads lblSpot2ColorVal and stores the result
    ''' into the Color2 fields.
    ''' </summary>
    Private Sub btnChangeColor2_Click(sender As Object, e As EventArgs) Handles btnChangeColor2.Click
        Dim R As String, G As String, B As String, clr As New fclsSetColor, ColorX As String

        ColorX = lblSpot2ColorVal.Text
        R = fclsMain.FirstWord(ColorX)
        ColorX = fclsMain.CutFirstWord(ColorX)
        G = fclsMain.FirstWord(ColorX)
        ColorX = fclsMain.CutFirstWord(ColorX)
        B = fclsMain.FirstWord(ColorX)

        clr.R = CSng(R)
        clr.G = CSng(G)
        clr.B = CSng(B)
        clr.blnSpot = True

        If (clr.ShowDialog = Windows.Forms.DialogResult.OK) Then
            Color2_R = clr.R
            Color2_G = clr.G
            Color2_B = clr.B
        End If
        clr.Dispose()

        SetSpotColor2()

    End Sub

    ''' <summary>
    ''' Same steps for spotlight 3, using lblSpot3ColorVal and the Color3 fields.
    ''' </summary>
    Private Sub btnChangeColor3_Click(sender As Object, e As EventArgs) Handles btnChangeColor3.Click
        Dim R As String, G As String, B As String, clr As New fclsSetColor, ColorX As String

        ColorX = lblSpot3ColorVal.Text
        R = fclsMain.FirstWord(ColorX)
        ColorX = fclsMain.CutFirstWord(ColorX)
        G = fclsMain.FirstWord(ColorX)
        ColorX = fclsMain.CutFirstWord(ColorX)
        B = fclsMain.FirstWord(ColorX)

        clr.R = CSng(R)
        clr.G = CSng(G)
        clr.B = CSng(B)
        clr.blnSpot = True

        If (clr.ShowDialog = Windows.Forms.DialogResult.OK) Then
            Color3_R = clr.R
            Color3_G = clr.G
            Color3_B = clr.B
        End If
        clr.Dispose()

        SetSpotColor3()

    End Sub

    ''' <summary>
    ''' Same steps for spotlight 4, using lblSpot4ColorVal and the Color4 fields.
    ''' </summary>
    Private Sub btnChangeColor4_Click(sender As Object, e As EventArgs) Handles btnChangeColor4.Click
        Dim R As String, G As String, B As String, clr As New fclsSetColor, ColorX As String

        ColorX = lblSpot4ColorVal.Text
        R = fclsMain.FirstWord(ColorX)
        ColorX = fclsMain.CutFirstWord(ColorX)
        G = fclsMain.FirstWord(ColorX)
        ColorX = fclsMain.CutFirstWord(ColorX)
        B = fclsMain.FirstWord(ColorX)

        clr.R = CSng(R)
        clr.G = CSng(G)
        clr.B = CSng(B)
        clr.blnSpot = True

        If (clr.ShowDialog = Windows.Forms.DialogResult.OK) Then
            Color4_R = clr.R
            Color4_G = clr.G
            Color4_B = clr.B
        End If
        clr.Dispose()

        SetSpotColor4()

    End Sub

    Private Sub btnSpot1LocChange_Click(sender As Object, e As EventArgs) Handles btnSpot1LocChange.Click

        Dim frmLoc As New fclsLocation

        frmLoc.ScreenLabel = "Spotlight 1"
        ' The position labels are parsed back with CSng, so they must keep numeric text; the OK
        ' branch below writes them with Format in the same culture CSng reads.
        frmLoc.LocX = CSng(lblSpotLight1PositionVal_X.Text)
        frmLoc.LocY = CSng(lblSpotLight1PositionVal_Y.Text)
        frmLoc.LocZ = CSng(lblSpotLight1PositionVal_Z.Text)

        If (frmLoc.ShowDialog = Windows.Forms.DialogResult.OK) Then
            ' "#0.00" rounds to two decimals and keeps at least one integer digit, so 3.14159
            ' becomes "3.14" and -0.5 becomes "-0.50". That rounding then feeds the next edit.
            lblSpotLight1PositionVal_X.Text = Format(frmLoc.LocX, "#0.00")
            lblSpotLight1PositionVal_Y.Text = Format(frmLoc.LocY, "#0.00")
            lblSpotLight1PositionVal_Z.Text = Format(frmLoc.LocZ, "#0.00")
        End If
        ' Disposed explicitly for the same reason as the colour dialog.
        frmLoc.Dispose()

    End Sub

    ''' <summary>
    ''' Same steps as the spotlight 1 location handler, using the spotlight 2 position labels.
    ''' </summary>
    Private Sub btnSpot2LocChange_Click(sender As Object, e As EventArgs) Handles btnSpot2LocChange.Click

        Dim frmLoc As New fclsLocation

        frmLoc.ScreenLabel = "Spotlight 2"
        frmLoc.LocX = CSng(lblSpotLight2PositionVal_X.Text)
        frmLoc.LocY = CSng(lblSpotLight2PositionVal_Y.Text)
        frmLoc.LocZ = CSng(lblSpotLight2PositionVal_Z.Text)

        If (frmLoc.ShowDialog = Windows.Forms.DialogResult.OK) Then
            lblSpotLight2PositionVal_X.Text = Format(frmLoc.LocX, "#0.00")
            lblSpotLight2PositionVal_Y.Text = Format(frmLoc.LocY, "#0.00")
            lblSpotLight2PositionVal_Z.Text = Format(frmLoc.LocZ, "#0.00")
        End If
        frmLoc.Dispose()

    End Sub

    ''' <summary>
    ''' Same steps for spotlight 3 and its position labels.
    ''' </summary>
    Private Sub btnSpot3LocChange_Click(sender As Object, e As EventArgs) Handles btnSpot3LocChange.Click

        Dim frmLoc As New fclsLocation

        frmLoc.ScreenLabel = "Spotlight 3"
        frmLoc.LocX = CSng(lblSpotLight3PositionVal_X.Text)
        frmLoc.LocY = CSng(lblSpotLight3PositionVal_Y.Text)
        frmLoc.LocZ = CSng(lblSpotLight3PositionVal_Z.Text)

        If (frmLoc.ShowDialog = Windows.Forms.DialogResult.OK) Then
            lblSpotLight3PositionVal_X.Text = Format(frmLoc.LocX, "#0.00")
            lblSpotLight3PositionVal_Y.Text = Format(frmLoc.LocY, "#0.00")
            lblSpotLight3PositionVal_Z.Text = Format(frmLoc.LocZ, "#0.00")
        End If
        frmLoc.Dispose()

    End Sub

End Class
