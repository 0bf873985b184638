Partial Public Class cntLights
    Inherits System.Windows.Forms.UserControl

#Region " Const "
#End Region

#Region " fEvents "
    ''' <summary>
    ''' Every colour combo handler runs the same refresh with no argument, so the preview and
    ''' tooltips are rebuilt the same way whichever light changed.
    ''' </summary>
    Private Sub cboLight2Color_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLight2Color.SelectedIndexChanged
        ' SetColor runs before SetToolTip here and in every combo handler below, so the refresh
        ' keeps one order whichever light's combo fires it.
        SetColor()
        ' This also runs when code changes the selection, for example when btnChangeColor2_Click
        ' assigns cboLight2Color.Text and that text matches a list item.
        SetToolTip()
    End Sub

    ''' <summary>
    ''' The handler fires for a pick by the user and for a selection made by btnChangeColor3_Click
    ''' through its Text assignment alike.
    ''' </summary>
    Private Sub cboLight3Color_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLight3Color.SelectedIndexChanged
        ' Neither call gets the sender, so the refresh cannot learn from its arguments which light
        ' changed.
        SetColor()
        SetToolTip()
    End Sub

    ''' <summary>
    ''' Fires only when SelectedIndex changes. Typing free text that matches no item leaves the
    ''' index unchanged and runs nothing here.
    ''' </summary>
    Private Sub cboLight4Color_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLight4Color.SelectedIndexChanged
        SetColor()
        SetToolTip()
    End Sub

    ''' <summary>
    ''' Same pair of calls as lights 2 to 4, so a change to the refresh order has to be made in each
    ''' handler.
    ''' </summary>
    Private Sub cboLight5Color_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLight5Color.SelectedIndexChanged
        SetColor()
        SetToolTip()
    End Sub

    Private Sub cboLight6Color_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLight6Color.SelectedIndexChanged
        ' Runs on each index change, so stepping through the list with the arrow keys refreshes
        ' once per step.
        SetColor()
        SetToolTip()
    End Sub

    Private Sub cboLight7Color_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLight7Color.SelectedIndexChanged
        ' Assigning cboLight7Color.Text in btnChangeColor7_Click can land here before that handler
        ' runs its own refresh.
        SetColor()
        SetToolTip()
    End Sub

    Private Sub cboLight8Color_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLight8Color.SelectedIndexChanged
        ' The pair runs for light 8 exactly as for the other lights.
        SetColor()
        SetToolTip()
    End Sub

    Private Sub cboLight9Color_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLight9Color.SelectedIndexChanged
        ' A selection change on cboLight9Color leads here, whether a click, a key or code caused
        ' it.
        SetColor()
        SetToolTip()
    End Sub

    Private Sub cboLight10Color_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLight10Color.SelectedIndexChanged
        ' The same refresh, with no argument that names light 10.
        SetColor()
        SetToolTip()
    End Sub

    Private Sub cboLight11Color_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLight11Color.SelectedIndexChanged
        ' The order stays SetColor first, then SetToolTip, as in the handlers above.
        SetColor()
        SetToolTip()
    End Sub

    Private Sub cboLight12Color_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLight12Color.SelectedIndexChanged
        ' The last combo handler. Lights 2 to 12 each have one in this block, and every one makes
        ' the same two calls.
        SetColor()
        SetToolTip()
    End Sub

    ''' <summary>
    ''' Opens the colour dialog for light 1, seeded from the three numbers shown in
    ''' lblLight1Color2Val, and writes the result into cboLight1Color. Lights 2 to 12 follow the
    ''' same steps, each with its own label, Color fields and combo.
    ''' </summary>
    Private Sub btnChangeColor1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeColor1.Click
        ' A new dialog is made on each click, so no R, G or B value from an earlier click carries
        ' over. The three values are set from the label before the dialog is shown.
        Dim mColor As New fclsSetColor()

        ' The label text must hold at least three words that each convert to Single. CSng throws
        ' InvalidCastException on an empty or non-numeric word, and it does so before the dialog
        ' is shown. CSng reads the decimal separator from the current culture.
        Dim CurrentColor As String = lblLight1Color2Val.Text
        ' The seed comes from lblLight1Color2Val, not from cboLight1Color. If the combo text was
        ' edited by hand and no refresh has rewritten the label, the dialog opens on the label's
        ' colour.
        Dim strR As String = fclsMain.FirstWord(CurrentColor)
        ' The shortened string replaces CurrentColor, so the next FirstWord call reads the
        ' following word. R, G and B are taken only from the order of the words in the label.
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strG As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        ' Nothing after the third word is read, so any text past it has no effect on the dialog.
        Dim strB As String = fclsMain.FirstWord(CurrentColor)

        ' If the three words are "1", "0.5" and "0" under a culture that uses a point as decimal
        ' separator, the dialog starts at R 1, G 0.5 and B 0.
        mColor.R = CSng(strR)
        mColor.G = CSng(strG)
        mColor.B = CSng(strB)

        ' On Cancel the Color1 fields keep their earlier values, but the steps below still run.
        ' The combo is then rebuilt from those fields rather than from the label that seeded the
        ' dialog.
        If mColor.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The three fields are written together inside the OK branch, so the stored colour
            ' never mixes a newly accepted channel with an old one.
            Color1_R = mColor.R
            Color1_G = mColor.G
            Color1_B = mColor.B
        End If
        ' The channel values are copied out before Dispose, and nothing below reads from the
        ' dialog again.
        mColor.Dispose()

        ' Built from the fields, not from the dialog, so OK and Cancel share one path.
        Dim ColorText As String = fclsMain.LightColorString(Color1_R, Color1_G, Color1_B)

        ' If this text matches a list item, the combo's selection changes, and a handler bound to
        ' its SelectedIndexChanged may refresh as well. The calls below run either way.
        cboLight1Color.Text = ColorText

        ' The refresh runs last, after the fields and the combo hold their final values.
        SetColor()
        SetToolTip()

    End Sub

    ''' <summary>
    ''' Same steps as btnChangeColor1_Click, for light 2. Cancel still rewrites cboLight2Color from
    ''' the Color2 fields.
    ''' </summary>
    Private Sub btnChangeColor2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeColor2.Click
        ' For light 2 the label, the three Color2 fields and the combo form one set. Renaming any
        ' of them means changing every place this handler uses it.
        Dim mColor As New fclsSetColor()

        ' lblLight2Color2Val must already hold three numeric words when the button is clicked. The
        ' CSng calls below fail otherwise, before any dialog appears.
        Dim CurrentColor As String = lblLight2Color2Val.Text
        ' The same word-by-word walk as light 1: read the first word, then drop it.
        Dim strR As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strG As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strB As String = fclsMain.FirstWord(CurrentColor)

        ' All three channels are set before ShowDialog, so the dialog opens with the whole colour
        ' at once.
        mColor.R = CSng(strR)
        mColor.G = CSng(strG)
        mColor.B = CSng(strB)

        ' Only OK copies the dialog channels into Color2_R, Color2_G and Color2_B. Any other
        ' result leaves those fields as they were.
        If mColor.ShowDialog = Windows.Forms.DialogResult.OK Then
            Color2_R = mColor.R
            Color2_G = mColor.G
            Color2_B = mColor.B
        End If
        ' Released before the combo and the refresh are touched.
        mColor.Dispose()


        ' On Cancel this text is rebuilt from Color2 values that may predate the label's current
        ' text.
        Dim ColorText As String = fclsMain.LightColorString(Color2_R, Color2_G, Color2_B)

        ' cboLight2Color_SelectedIndexChanged is handled above, so a Text that matches a list item
        ' runs SetColor and SetToolTip there first. The two calls below then run them a second
        ' time.
        cboLight2Color.Text = ColorText

        ' These run even if the assignment above already refreshed, so the last refresh always
        ' sees the final Color2 fields and combo text.
        SetColor()
        SetToolTip()


    End Sub

    ''' <summary>
    ''' Same steps as btnChangeColor1_Click, for light 3.
    ''' </summary>
    Private Sub btnChangeColor3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeColor3.Click
        ' Light 3 uses the same seed, dialog, store and refresh steps, with lblLight3Color2Val and
        ' the Color3 fields.
        Dim mColor As New fclsSetColor()

        ' An empty label makes the CSng calls below throw before the dialog is shown.
        Dim CurrentColor As String = lblLight3Color2Val.Text
        Dim strR As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strG As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strB As String = fclsMain.FirstWord(CurrentColor)

        mColor.R = CSng(strR)
        mColor.G = CSng(strG)
        mColor.B = CSng(strB)

        ' OK is the only result that changes Color3_R, Color3_G and Color3_B.
        If mColor.ShowDialog = Windows.Forms.DialogResult.OK Then
            Color3_R = mColor.R
            Color3_G = mColor.G
            Color3_B = mColor.B
        End If
        mColor.Dispose()


        Dim ColorText As String = fclsMain.LightColorString(Color3_R, Color3_G, Color3_B)

        ' As with light 2, a matching Text fires cboLight3Color_SelectedIndexChanged, so one click
        ' can refresh twice.
        cboLight3Color.Text = ColorText

        SetColor()
        SetToolTip()


    End Sub

    ''' <summary>
    ''' Same steps as btnChangeColor1_Click, for light 4.
    ''' </summary>
    Private Sub btnChangeColor4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeColor4.Click
        ' Light 4 follows the same steps, with lblLight4Color2Val, the Color4 fields and
        ' cboLight4Color.
        Dim mColor As New fclsSetColor()

        Dim CurrentColor As String = lblLight4Color2Val.Text
        Dim strR As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strG As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strB As String = fclsMain.FirstWord(CurrentColor)

        ' CSng reads each word with the current culture's decimal separator, as for light 1.
        mColor.R = CSng(strR)
        mColor.G = CSng(strG)
        mColor.B = CSng(strB)

        If mColor.ShowDialog = Windows.Forms.DialogResult.OK Then
            Color4_R = mColor.R
            Color4_G = mColor.G
            Color4_B = mColor.B
        End If
        mColor.Dispose()


        Dim ColorText As String = fclsMain.LightColorString(Color4_R, Color4_G, Color4_B)

        ' Writing the text back to the combo is what keeps cboLight4Color in line with the Color4
        ' fields after the dialog closes.
        cboLight4Color.Text = ColorText

        SetColor()
        SetToolTip()


    End Sub

    ''' <summary>
    ''' Same steps as btnChangeColor1_Click, for light 5.
    ''' </summary>
    Private Sub btnChangeColor5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeColor5.Click
        ' Light 5 repeats the pattern with its own label, Color5 fields and combo.
        Dim mColor As New fclsSetColor()

        Dim CurrentColor As String = lblLight5Color2Val.Text
        Dim strR As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strG As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strB As String = fclsMain.FirstWord(CurrentColor)

        mColor.R = CSng(strR)
        mColor.G = CSng(strG)
        mColor.B = CSng(strB)

        ' A Cancel here still reaches the Text assignment and the refresh below.
        If mColor.ShowDialog = Windows.Forms.DialogResult.OK Then
            Color5_R = mColor.R
            Color5_G = mColor.G
            Color5_B = mColor.B
        End If
        mColor.Dispose()


        Dim ColorText As String = fclsMain.LightColorString(Color5_R, Color5_G, Color5_B)

        ' A second refresh may come from cboLight5Color_SelectedIndexChanged if this text matches
        ' a list item.
        cboLight5Color.Text = ColorText

        SetColor()
        SetToolTip()


    End Sub

    ''' <summary>
    ''' Same steps as btnChangeColor1_Click, for light 6.
    ''' </summary>
    Private Sub btnChangeColor6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeColor6.Click
        ' Light 6: the same pattern, with lblLight6Color2Val and the Color6 fields.
        Dim mColor As New fclsSetColor()

        Dim CurrentColor As String = lblLight6Color2Val.Text
        Dim strR As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strG As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strB As String = fclsMain.FirstWord(CurrentColor)

        mColor.R = CSng(strR)
        mColor.G = CSng(strG)
        mColor.B = CSng(strB)

        ' The Color6 fields change only on OK.
        If mColor.ShowDialog = Windows.Forms.DialogResult.OK Then
            Color6_R = mColor.R
            Color6_G = mColor.G
            Color6_B = mColor.B
        End If
        mColor.Dispose()


        Dim ColorText As String = fclsMain.LightColorString(Color6_R, Color6_G, Color6_B)

        ' The combo text is rebuilt from the Color6 fields, not from the dialog directly, so OK
        ' and Cancel end the same way.
        cboLight6Color.Text = ColorText

        SetColor()
        SetToolTip()


    End Sub

    ''' <summary>
    ''' Same steps as btnChangeColor1_Click, for light 7.
    ''' </summary>
    Private Sub btnChangeColor7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeColor7.Click
        ' Light 7 repeats the same steps.
        Dim mColor As New fclsSetColor()

        ' The seed still comes from the label, so editing cboLight7Color by hand does not change
        ' what the dialog starts with.
        Dim CurrentColor As String = lblLight7Color2Val.Text
        Dim strR As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strG As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strB As String = fclsMain.FirstWord(CurrentColor)

        mColor.R = CSng(strR)
        mColor.G = CSng(strG)
        mColor.B = CSng(strB)

        If mColor.ShowDialog = Windows.Forms.DialogResult.OK Then
            Color7_R = mColor.R
            Color7_G = mColor.G
            Color7_B = mColor.B
        End If
        mColor.Dispose()


        Dim ColorText As String = fclsMain.LightColorString(Color7_R, Color7_G, Color7_B)

        ' May fire cboLight7Color_SelectedIndexChanged before the explicit refresh below.
        cboLight7Color.Text = ColorText

        SetColor()
        SetToolTip()


    End Sub

    ''' <summary>
    ''' Same steps as btnChangeColor1_Click, for light 8.
    ''' </summary>
    Private Sub btnChangeColor8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeColor8.Click
        ' Light 8 keeps the same order of steps: seed, show, store on OK, dispose, rebuild the
        ' text, refresh.
        Dim mColor As New fclsSetColor()

        Dim CurrentColor As String = lblLight8Color2Val.Text
        Dim strR As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strG As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strB As String = fclsMain.FirstWord(CurrentColor)

        mColor.R = CSng(strR)
        mColor.G = CSng(strG)
        mColor.B = CSng(strB)

        ' The Color8 fields keep their values unless the dialog returns OK.
        If mColor.ShowDialog = Windows.Forms.DialogResult.OK Then
            Color8_R = mColor.R
            Color8_G = mColor.G
            Color8_B = mColor.B
        End If
        mColor.Dispose()

        Dim ColorText As String = fclsMain.LightColorString(Color8_R, Color8_G, Color8_B)

        ' On Cancel the combo is rewritten from the Color8 fields.
        cboLight8Color.Text = ColorText

        SetColor()
        SetToolTip()


    End Sub

    ''' <summary>
    ''' Same steps as btnChangeColor1_Click, for light 9.
    ''' </summary>
    Private Sub btnChangeColor9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeColor9.Click
        ' Light 9 follows the same steps with its own controls and fields.
        Dim mColor As New fclsSetColor()

        Dim CurrentColor As String = lblLight9Color2Val.Text
        Dim strR As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strG As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strB As String = fclsMain.FirstWord(CurrentColor)

        mColor.R = CSng(strR)
        mColor.G = CSng(strG)
        mColor.B = CSng(strB)

        ' OK writes the three Color9 fields, and no other result does.
        If mColor.ShowDialog = Windows.Forms.DialogResult.OK Then
            Color9_R = mColor.R
            Color9_G = mColor.G
            Color9_B = mColor.B
        End If
        mColor.Dispose()

        Dim ColorText As String = fclsMain.LightColorString(Color9_R, Color9_G, Color9_B)

        ' The combo handler above may already refresh at this point, and the calls below repeat
        ' it.
        cboLight9Color.Text = ColorText

        SetColor()
        SetToolTip()

    End Sub

    ''' <summary>
    ''' Same steps as btnChangeColor1_Click, for light 10.
    ''' </summary>
    Private Sub btnChangeColor10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeColor10.Click
        ' Light 10 follows the same pattern.
        Dim mColor As New fclsSetColor()

        ' This label is the only seed the dialog gets for light 10.
        Dim CurrentColor As String = lblLight10Color2Val.Text
        Dim strR As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strG As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strB As String = fclsMain.FirstWord(CurrentColor)

        mColor.R = CSng(strR)
        mColor.G = CSng(strG)
        mColor.B = CSng(strB)

        If mColor.ShowDialog = Windows.Forms.DialogResult.OK Then
            Color10_R = mColor.R
            Color10_G = mColor.G
            Color10_B = mColor.B
        End If
        mColor.Dispose()


        Dim ColorText As String = fclsMain.LightColorString(Color10_R, Color10_G, Color10_B)

        ' A text that matches a list item changes the selection and fires
        ' cboLight10Color_SelectedIndexChanged.
        cboLight10Color.Text = ColorText

        SetColor()
        SetToolTip()

    End Sub

    ''' <summary>
    ''' Same steps as btnChangeColor1_Click, for light 11.
    ''' </summary>
    Private Sub btnChangeColor11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeColor11.Click
        ' Light 11 repeats the same steps.
        Dim mColor As New fclsSetColor()

        Dim CurrentColor As String = lblLight11Color2Val.Text
        Dim strR As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strG As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strB As String = fclsMain.FirstWord(CurrentColor)

        mColor.R = CSng(strR)
        mColor.G = CSng(strG)
        mColor.B = CSng(strB)

        ' Color11_R, Color11_G and Color11_B change only on OK.
        If mColor.ShowDialog = Windows.Forms.DialogResult.OK Then
            Color11_R = mColor.R
            Color11_G = mColor.G
            Color11_B = mColor.B
        End If
        mColor.Dispose()

        Dim ColorText As String = fclsMain.LightColorString(Color11_R, Color11_G, Color11_B)

        ' The combo text always comes from the stored fields, whatever the dialog returned.
        cboLight11Color.Text = ColorText

        SetColor()
        SetToolTip()

    End Sub

    ''' <summary>
    ''' Same steps as btnChangeColor1_Click, for light 12.
    ''' </summary>
    Private Sub btnChangeColor12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeColor12.Click
        ' Light 12, the last colour button, with the same steps as light 1.
        Dim mColor As New fclsSetColor()

        Dim CurrentColor As String = lblLight12Color2Val.Text
        Dim strR As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strG As String = fclsMain.FirstWord(CurrentColor)
        CurrentColor = fclsMain.CutFirstWord(CurrentColor)
        Dim strB As String = fclsMain.FirstWord(CurrentColor)

        mColor.R = CSng(strR)
        mColor.G = CSng(strG)
        mColor.B = CSng(strB)

        ' The Color12 fields are written only on OK.
        If mColor.ShowDialog = Windows.Forms.DialogResult.OK Then
            Color12_R = mColor.R
            Color12_G = mColor.G
            Color12_B = mColor.B
        End If
        mColor.Dispose()

        Dim ColorText As String = fclsMain.LightColorString(Color12_R, Color12_G, Color12_B)

        ' May trigger cboLight12Color_SelectedIndexChanged, so the refresh can run twice for one
        ' click.
        cboLight12Color.Text = ColorText

        SetColor()
        SetToolTip()

    End Sub

    ''' <summary>
    ''' Opens the location dialog for light 1, seeded with the three position label texts as they
    ''' stand. Only OK writes back. Cancel leaves the labels unchanged and, unlike the colour
    ''' buttons, triggers no refresh.
    ''' </summary>
    Private Sub btnChangeLoc1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeLoc1.Click
        ' A new location dialog is made on each click, so the position it shows comes only from
        ' the labels set below.
        Dim mLoc As New fclsLocation()
        ' Tells the dialog which light it is editing. Each handler passes its own number, so a
        ' copied handler must change this text too.
        mLoc.ScreenLabel = "Light 1"
        ' The label text is passed as it stands. Nothing in this handler checks or converts it
        ' before the dialog opens.
        mLoc.LocX = lblLight1PositionVal_X.Text
        mLoc.LocY = lblLight1PositionVal_Y.Text
        mLoc.LocZ = lblLight1PositionVal_Z.Text

        ' ShowDialog blocks until the dialog closes, so the reads of LocX, LocY and LocZ below see
        ' the values it holds when it closes.
        If mLoc.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' "#0.00" keeps at least one integer digit and exactly two decimals. A numeric 1.456
            ' shows as 1.46, 0.5 as 0.50 and -3 as -3.00. The decimal separator follows the
            ' current culture.
            lblLight1PositionVal_X.Text = Format(mLoc.LocX, "#0.00")
            ' Rounding feeds the next click: a value of 1.456 written now is shown as 1.46, and
            ' the next dialog is seeded from that rounded text.
            lblLight1PositionVal_Y.Text = Format(mLoc.LocY, "#0.00")
            lblLight1PositionVal_Z.Text = Format(mLoc.LocZ, "#0.00")
        End If
        ' Dispose comes after the last read of LocX, LocY and LocZ. Moving it before the OK branch
        ' would make that branch read a disposed dialog.
        mLoc.Dispose()


    End Sub

    ''' <summary>
    ''' Same steps as btnChangeLoc1_Click, for light 2.
    ''' </summary>
    Private Sub btnChangeLoc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeLoc2.Click
        ' Light 2's location button works the same way, seeded from its own three position labels.
        Dim mLoc As New fclsLocation()
        ' This text must match the light whose labels this handler reads and writes.
        mLoc.ScreenLabel = "Light 2"
        mLoc.LocX = lblLight2PositionVal_X.Text
        mLoc.LocY = lblLight2PositionVal_Y.Text
        mLoc.LocZ = lblLight2PositionVal_Z.Text

        ' Only OK rewrites the light 2 position labels.
        If mLoc.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblLight2PositionVal_X.Text = Format(mLoc.LocX, "#0.00")
            lblLight2PositionVal_Y.Text = Format(mLoc.LocY, "#0.00")
            lblLight2PositionVal_Z.Text = Format(mLoc.LocZ, "#0.00")
        End If
        ' Neither branch calls SetColor or SetToolTip, so a position change causes no refresh from
        ' this handler.
        mLoc.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as btnChangeLoc1_Click, for light 3.
    ''' </summary>
    Private Sub btnChangeLoc3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeLoc3.Click
        Dim mLoc As New fclsLocation()
        ' The screen label names light 3, to match the lblLight3 controls read below.
        mLoc.ScreenLabel = "Light 3"
        mLoc.LocX = lblLight3PositionVal_X.Text
        mLoc.LocY = lblLight3PositionVal_Y.Text
        mLoc.LocZ = lblLight3PositionVal_Z.Text

        ' Each axis is formatted on its own, so a value such as 0.5 on Y becomes 0.50 while X and
        ' Z keep their own values.
        If mLoc.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblLight3PositionVal_X.Text = Format(mLoc.LocX, "#0.00")
            lblLight3PositionVal_Y.Text = Format(mLoc.LocY, "#0.00")
            lblLight3PositionVal_Z.Text = Format(mLoc.LocZ, "#0.00")
        End If
        mLoc.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as btnChangeLoc1_Click, for light 4.
    ''' </summary>
    Private Sub btnChangeLoc4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeLoc4.Click
        Dim mLoc As New fclsLocation()
        ' Light 4 uses the same seed and write-back on OK.
        mLoc.ScreenLabel = "Light 4"
        mLoc.LocX = lblLight4PositionVal_X.Text
        mLoc.LocY = lblLight4PositionVal_Y.Text
        mLoc.LocZ = lblLight4PositionVal_Z.Text

        ' On any result other than OK the three light 4 labels keep their text exactly.
        If mLoc.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblLight4PositionVal_X.Text = Format(mLoc.LocX, "#0.00")
            lblLight4PositionVal_Y.Text = Format(mLoc.LocY, "#0.00")
            lblLight4PositionVal_Z.Text = Format(mLoc.LocZ, "#0.00")
        End If
        mLoc.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as btnChangeLoc1_Click, for light 5.
    ''' </summary>
    Private Sub btnChangeLoc5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeLoc5.Click
        Dim mLoc As New fclsLocation()
        ' The light number in this text is the only thing that tells the dialog which light it is
        ' editing.
        mLoc.ScreenLabel = "Light 5"
        mLoc.LocX = lblLight5PositionVal_X.Text
        mLoc.LocY = lblLight5PositionVal_Y.Text
        mLoc.LocZ = lblLight5PositionVal_Z.Text

        ' A value of -3 from the dialog is shown as -3.00 in the light 5 labels.
        If mLoc.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblLight5PositionVal_X.Text = Format(mLoc.LocX, "#0.00")
            lblLight5PositionVal_Y.Text = Format(mLoc.LocY, "#0.00")
            lblLight5PositionVal_Z.Text = Format(mLoc.LocZ, "#0.00")
        End If
        mLoc.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as btnChangeLoc1_Click, for light 6.
    ''' </summary>
    Private Sub btnChangeLoc6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeLoc6.Click
        Dim mLoc As New fclsLocation()
        ' Light 6 uses the same steps with its own position labels.
        mLoc.ScreenLabel = "Light 6"
        mLoc.LocX = lblLight6PositionVal_X.Text
        mLoc.LocY = lblLight6PositionVal_Y.Text
        mLoc.LocZ = lblLight6PositionVal_Z.Text

        ' OK rewrites all three axes at once, and Cancel rewrites none.
        If mLoc.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblLight6PositionVal_X.Text = Format(mLoc.LocX, "#0.00")
            lblLight6PositionVal_Y.Text = Format(mLoc.LocY, "#0.00")
            lblLight6PositionVal_Z.Text = Format(mLoc.LocZ, "#0.00")
        End If
        mLoc.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as btnChangeLoc1_Click, for light 7.
    ''' </summary>
    Private Sub btnChangeLoc7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeLoc7.Click
        Dim mLoc As New fclsLocation()
        ' Light 7 follows the same steps.
        mLoc.ScreenLabel = "Light 7"
        mLoc.LocX = lblLight7PositionVal_X.Text
        mLoc.LocY = lblLight7PositionVal_Y.Text
        mLoc.LocZ = lblLight7PositionVal_Z.Text

        ' The labels written here are also what the next click on this button seeds the dialog
        ' with.
        If mLoc.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblLight7PositionVal_X.Text = Format(mLoc.LocX, "#0.00")
            lblLight7PositionVal_Y.Text = Format(mLoc.LocY, "#0.00")
            lblLight7PositionVal_Z.Text = Format(mLoc.LocZ, "#0.00")
        End If
        mLoc.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as btnChangeLoc1_Click, for light 8.
    ''' </summary>
    Private Sub btnChangeLoc8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeLoc8.Click
        Dim mLoc As New fclsLocation()
        ' Light 8 follows the same steps, named "Light 8" for the dialog.
        mLoc.ScreenLabel = "Light 8"
        mLoc.LocX = lblLight8PositionVal_X.Text
        mLoc.LocY = lblLight8PositionVal_Y.Text
        mLoc.LocZ = lblLight8PositionVal_Z.Text

        ' Rounding to two decimals happens only on OK. After Cancel the labels keep whatever text
        ' they had, rounded or not.
        If mLoc.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblLight8PositionVal_X.Text = Format(mLoc.LocX, "#0.00")
            lblLight8PositionVal_Y.Text = Format(mLoc.LocY, "#0.00")
            lblLight8PositionVal_Z.Text = Format(mLoc.LocZ, "#0.00")
        End If
        mLoc.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as btnChangeLoc1_Click, for light 9.
    ''' </summary>
    Private Sub btnChangeLoc9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeLoc9.Click
        Dim mLoc As New fclsLocation()
        ' Light 9 follows the same steps.
        mLoc.ScreenLabel = "Light 9"
        mLoc.LocX = lblLight9PositionVal_X.Text
        mLoc.LocY = lblLight9PositionVal_Y.Text
        mLoc.LocZ = lblLight9PositionVal_Z.Text

        ' A value of 0.5 is shown as 0.50 in the label.
        If mLoc.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblLight9PositionVal_X.Text = Format(mLoc.LocX, "#0.00")
            lblLight9PositionVal_Y.Text = Format(mLoc.LocY, "#0.00")
            lblLight9PositionVal_Z.Text = Format(mLoc.LocZ, "#0.00")
        End If
        mLoc.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as btnChangeLoc1_Click, for light 10.
    ''' </summary>
    Private Sub btnChangeLoc10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeLoc10.Click
        Dim mLoc As New fclsLocation()
        ' Light 10 follows the same steps, with a two-digit number in the screen label.
        mLoc.ScreenLabel = "Light 10"
        mLoc.LocX = lblLight10PositionVal_X.Text
        mLoc.LocY = lblLight10PositionVal_Y.Text
        mLoc.LocZ = lblLight10PositionVal_Z.Text

        ' Only OK writes back, as for the other lights.
        If mLoc.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblLight10PositionVal_X.Text = Format(mLoc.LocX, "#0.00")
            lblLight10PositionVal_Y.Text = Format(mLoc.LocY, "#0.00")
            lblLight10PositionVal_Z.Text = Format(mLoc.LocZ, "#0.00")
        End If
        mLoc.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as btnChangeLoc1_Click, for light 11.
    ''' </summary>
    Private Sub btnChangeLoc11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeLoc11.Click
        Dim mLoc As New fclsLocation()
        ' Light 11 follows the same steps.
        mLoc.ScreenLabel = "Light 11"
        mLoc.LocX = lblLight11PositionVal_X.Text
        mLoc.LocY = lblLight11PositionVal_Y.Text
        mLoc.LocZ = lblLight11PositionVal_Z.Text

        ' The three light 11 labels are rewritten together on OK.
        If mLoc.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblLight11PositionVal_X.Text = Format(mLoc.LocX, "#0.00")
            lblLight11PositionVal_Y.Text = Format(mLoc.LocY, "#0.00")
            lblLight11PositionVal_Z.Text = Format(mLoc.LocZ, "#0.00")
        End If
        mLoc.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as btnChangeLoc1_Click, for light 12.
    ''' </summary>
    Private Sub btnChangeLoc12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeLoc12.Click
        Dim mLoc As New fclsLocation()
        ' Light 12 is the last location button and follows the same steps.
        mLoc.ScreenLabel = "Light 12"
        mLoc.LocX = lblLight12PositionVal_X.Text
        mLoc.LocY = lblLight12PositionVal_Y.Text
        mLoc.LocZ = lblLight12PositionVal_Z.Text

        ' On OK the labels take the "#0.00" form, so the next dialog for light 12 starts from the
        ' rounded values.
        If mLoc.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblLight12PositionVal_X.Text = Format(mLoc.LocX, "#0.00")
            lblLight12PositionVal_Y.Text = Format(mLoc.LocY, "#0.00")
            lblLight12PositionVal_Z.Text = Format(mLoc.LocZ, "#0.00")
        End If
        ' Released after the labels are written, and no refresh follows, as in every location
        ' handler.
        mLoc.Dispose()
    End Sub
#End Region

#Region " fFunctions "
#End Region

End Class
