' Turns the current settings of the cntSound controls into a block of text lines, each a keyword
' followed by a value and, optionally, a "#" note. For the external volume the value comes from a
' label. For every other entry the value comes from passing a combo box's selected item to
' GetSoundNr, and the matching text box, when not empty, supplies the note. Lines are stored in a
' fixed array in a fixed order, the array is trimmed to the used count, and the lines are joined
' with CRLF into the returned string. The wind entry is the only one written conditionally,
' depending on a check box.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "Sound"

    ''' <summary>
    ''' Reads the control state at the moment of the call and changes no controls or fields, so
    ''' calling it again gives fresh output. The result holds 54 lines, or 53 when the wind entry is
    ''' left out, and each line ends in CRLF.
    ''' </summary>
    Private Function CreateSound() As String

        ' ### Sounds ###

        Dim s As String = ""
        ' The upper bound of 100 gives 101 slots. The method fills at most 54 of them, so further
        ' entries can be added before an index error would occur.
        Dim sLines(100) As String
        ' iLine is both the index of the next free slot and the count of lines written so far.
        ' Every assignment is followed by iLine += 1; an added entry that skips the increment
        ' would be overwritten by the next line.
        Dim iLine As Integer = 0
        Dim i As Integer

        ' --- Control ---

        sLines(iLine) = "#-----------------------------------------------------"
        iLine += 1
        sLines(iLine) = "# Sounds"
        iLine += 1
        sLines(iLine) = "#-----------------------------------------------------"
        iLine += 1
        ' This is the only entry whose value is not passed through GetSoundNr; the label's text is
        ' written exactly as displayed.
        sLines(iLine) = "sndExternalVol " & cntSound.lblSndExternalVolVal.Text
        ' The note is appended with " #" only when the text box is not empty. For example, label
        ' "80" and text "loud" give "sndExternalVol 80 #loud", while an empty text box gives
        ' "sndExternalVol 80". The note text is inserted as typed, so a line break inside it would
        ' split the output line.
        If cntSound.txtSndExternalVol.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndExternalVol.Text
        iLine += 1

        ' From here on every entry follows the same three steps: write the key, a space and the
        ' GetSoundNr result for the combo's SelectedItem; add the optional note; advance the
        ' index. Whatever GetSoundNr returns is concatenated as text.
        sLines(iLine) = "sndSpdBrakeStart " & GetSoundNr(cntSound.cboSndSpdBrakeStart.SelectedItem)
        If cntSound.txtSndSpdBrakeStart.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndSpdBrakeStart.Text
        iLine += 1
        sLines(iLine) = "sndSpdBrakeLoop " & GetSoundNr(cntSound.cboSndSpdBrakeLoop.SelectedItem)
        If cntSound.txtSndSpdBrakeLoop.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndSpdBrakeLoop.Text
        iLine += 1
        sLines(iLine) = "sndSpdBrakeEnd " & GetSoundNr(cntSound.cboSndSpdBrakeEnd.SelectedItem)
        If cntSound.txtSndSpdBrakeEnd.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndSpdBrakeEnd.Text
        iLine += 1
        sLines(iLine) = "sndSpdBrakeWind " & GetSoundNr(cntSound.cboSndSpdBrakeWind.SelectedItem)
        If cntSound.txtSndSpdBrakeWind.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndSpdBrakeWind.Text
        iLine += 1

        ' The two overspeed entries use the same pattern. The order of lines in the output follows
        ' the order of these statements, not the layout of the controls.
        sLines(iLine) = "sndOverSpeed1 " & GetSoundNr(cntSound.cboSndOverSpeed1.SelectedItem)
        If cntSound.txtSndOverSpeed1.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndOverSpeed1.Text
        iLine += 1
        sLines(iLine) = "sndOverSpeed2 " & GetSoundNr(cntSound.cboSndOverSpeed2.SelectedItem)
        If cntSound.txtsndOverSpeed2.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtsndOverSpeed2.Text
        iLine += 1

        sLines(iLine) = "sndGunStart " & GetSoundNr(cntSound.cboSndGunStart.SelectedItem)
        If cntSound.txtSndGunStart.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndGunStart.Text
        iLine += 1
        sLines(iLine) = "sndGunLoop " & GetSoundNr(cntSound.cboSndGunLoop.SelectedItem)
        If cntSound.txtSndGunLoop.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndGunLoop.Text
        iLine += 1
        sLines(iLine) = "sndGunEnd " & GetSoundNr(cntSound.cboSndGunEnd.SelectedItem)
        If cntSound.txtSndGunEnd.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndGunEnd.Text
        iLine += 1

        ' Ten entries in a row share the "sndBB" prefix. Each one reads its own combo and text box
        ' pair, so adding an entry means adding both controls on cntSound.
        sLines(iLine) = "sndBBPullup " & GetSoundNr(cntSound.cboSndBBPullup.SelectedItem)
        If cntSound.txtSndBBPullup.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndBBPullup.Text
        iLine += 1
        sLines(iLine) = "sndBBBingo " & GetSoundNr(cntSound.cboSndBBBingo.SelectedItem)
        If cntSound.txtSndBBBingo.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndBBBingo.Text
        iLine += 1
        sLines(iLine) = "sndBBWarning " & GetSoundNr(cntSound.cboSndBBWarning.SelectedItem)
        If cntSound.txtSndBBWarning.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndBBWarning.Text
        iLine += 1
        sLines(iLine) = "sndBBCaution " & GetSoundNr(cntSound.cboSndBBCaution.SelectedItem)
        If cntSound.txtSndBBCaution.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndBBCaution.Text
        iLine += 1
        sLines(iLine) = "sndBBChaffFlareLow " & GetSoundNr(cntSound.cboSndBBChaffFlareLow.SelectedItem)
        If cntSound.txtSndBBChaffFlareLow.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndBBChaffFlareLow.Text
        iLine += 1
        sLines(iLine) = "sndBBFlare " & GetSoundNr(cntSound.cboSndBBFlare.SelectedItem)
        If cntSound.txtSndBBFlare.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndBBFlare.Text
        iLine += 1
        sLines(iLine) = "sndBBChaffFlare " & GetSoundNr(cntSound.cboSndBBChaffFlare.SelectedItem)
        If cntSound.txtSndBBChaffFlare.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndBBChaffFlare.Text
        iLine += 1
        sLines(iLine) = "sndBBChaffFlareOut " & GetSoundNr(cntSound.cboSndBBChaffFlareOut.SelectedItem)
        If cntSound.txtSndBBChaffFlareOut.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndBBChaffFlareOut.Text
        iLine += 1
        sLines(iLine) = "sndBBAltitude " & GetSoundNr(cntSound.cboSndBBAltitude.SelectedItem)
        If cntSound.txtSndBBAltitude.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndBBAltitude.Text
        iLine += 1
        sLines(iLine) = "sndBBLock " & GetSoundNr(cntSound.cboSndBBLock.SelectedItem)
        If cntSound.txtSndBBLock.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndBBLock.Text
        iLine += 1

        sLines(iLine) = "sndTouchDown " & GetSoundNr(cntSound.cboSndTouchDown.SelectedItem)
        If cntSound.txtSndTouchDown.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndTouchDown.Text
        iLine += 1
        sLines(iLine) = "sndWheelBrakes " & GetSoundNr(cntSound.cboSndWheelBrakes.SelectedItem)
        If cntSound.txtSndWheelBrakes.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndWheelBrakes.Text
        iLine += 1
        sLines(iLine) = "sndDragChute " & GetSoundNr(cntSound.cboSndDragChute.SelectedItem)
        If cntSound.txtSndDragChute.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndDragChute.Text
        iLine += 1
        sLines(iLine) = "sndLowSpeed " & GetSoundNr(cntSound.cboSndLowSpeed.SelectedItem)
        If cntSound.txtSndLowSpeed.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndLowSpeed.Text
        iLine += 1

        ' Flap, hook, gear and canopy entries follow as start, loop and end groups. The gear and
        ' canopy groups list their entries in the order written here, for example both gear close
        ' entries before the gear open ones.
        sLines(iLine) = "sndFlapStart " & GetSoundNr(cntSound.cboSndFlapStart.SelectedItem)
        If cntSound.txtSndFlapStart.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndFlapStart.Text
        iLine += 1
        sLines(iLine) = "sndFlapLoop " & GetSoundNr(cntSound.cboSndFlapLoop.SelectedItem)
        If cntSound.txtSndFlapLoop.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndFlapLoop.Text
        iLine += 1
        sLines(iLine) = "sndFlapEnd " & GetSoundNr(cntSound.cboSndFlapEnd.SelectedItem)
        If cntSound.txtSndFlapEnd.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndFlapEnd.Text
        iLine += 1

        sLines(iLine) = "sndHookStart " & GetSoundNr(cntSound.cboSndHookStart.SelectedItem)
        If cntSound.txtSndHookStart.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndHookStart.Text
        iLine += 1
        sLines(iLine) = "sndHookLoop " & GetSoundNr(cntSound.cboSndHookLoop.SelectedItem)
        If cntSound.txtSndHookLoop.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndHookLoop.Text
        iLine += 1
        sLines(iLine) = "sndHookEnd " & GetSoundNr(cntSound.cboSndHookEnd.SelectedItem)
        If cntSound.txtSndHookEnd.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndHookEnd.Text
        iLine += 1

        sLines(iLine) = "sndGearCloseStart " & GetSoundNr(cntSound.cboSndGearCloseStart.SelectedItem)
        If cntSound.txtSndGearCloseStart.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndGearCloseStart.Text
        iLine += 1
        sLines(iLine) = "sndGearCloseEnd " & GetSoundNr(cntSound.cboSndGearCloseEnd.SelectedItem)
        If cntSound.txtSndGearCloseEnd.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndGearCloseEnd.Text
        iLine += 1
        sLines(iLine) = "sndGearOpenStart " & GetSoundNr(cntSound.cboSndGearOpenStart.SelectedItem)
        If cntSound.txtSndGearOpenStart.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndGearOpenStart.Text
        iLine += 1
        sLines(iLine) = "sndGearOpenEnd " & GetSoundNr(cntSound.cboSndGearOpenEnd.SelectedItem)
        If cntSound.txtSndGearOpenEnd.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndGearOpenEnd.Text
        iLine += 1
        sLines(iLine) = "sndGearLoop " & GetSoundNr(cntSound.cboSndGearLoop.SelectedItem)
        If cntSound.txtSndGearLoop.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndGearLoop.Text
        iLine += 1

        sLines(iLine) = "sndCanopyOpenStart " & GetSoundNr(cntSound.cboSndCanopyOpenStart.SelectedItem)
        If cntSound.txtSndCanopyOpenStart.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndCanopyOpenStart.Text
        iLine += 1
        sLines(iLine) = "sndCanopyOpenEnd " & GetSoundNr(cntSound.cboSndCanopyOpenEnd.SelectedItem)
        If cntSound.txtSndCanopyOpenEnd.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndCanopyOpenEnd.Text
        iLine += 1
        sLines(iLine) = "sndCanopyCloseStart " & GetSoundNr(cntSound.cboSndCanopyCloseStart.SelectedItem)
        If cntSound.txtSndCanopyCloseStart.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndCanopyCloseStart.Text
        iLine += 1
        sLines(iLine) = "sndCanopyCloseEnd " & GetSoundNr(cntSound.cboSndCanopyCloseEnd.SelectedItem)
        If cntSound.txtSndCanopyCloseEnd.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndCanopyCloseEnd.Text
        iLine += 1
        sLines(iLine) = "sndCanopyOpenLoop " & GetSoundNr(cntSound.cboSndCanopyOpenLoop.SelectedItem)
        If cntSound.txtSndCanopyOpenLoop.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndCanopyOpenLoop.Text
        iLine += 1
        sLines(iLine) = "sndCanopyCloseLoop " & GetSoundNr(cntSound.cboSndCanopyCloseLoop.SelectedItem)
        If cntSound.txtSndCanopyCloseLoop.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndCanopyCloseLoop.Text
        iLine += 1

        ' The eject entry is written unconditionally, just before the optional wind entry.
        sLines(iLine) = "sndEject " & GetSoundNr(cntSound.cboSndEject.SelectedItem)
        If cntSound.txtSndEject.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndEject.Text
        iLine += 1

        ' The wind entry is written only when the check box is ticked. When it is unticked, the
        ' key is absent from the output rather than written with a default value, every later line
        ' moves up one slot, and the result has 53 lines instead of 54.
        If cntSound.chbSndWindInclude.Checked Then
            sLines(iLine) = "sndWind " & GetSoundNr(cntSound.cboSndWind.SelectedItem)
            If cntSound.txtSndWind.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndWind.Text
            ' The increment sits inside the If block, so an unticked box does not leave an empty
            ' slot in the array.
            iLine += 1
        End If

        sLines(iLine) = "sndBattery " & GetSoundNr(cntSound.cboSndBattery.SelectedItem)
        If cntSound.txtSndBattery.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndBattery.Text
        iLine += 1
        sLines(iLine) = "sndRadioBuzz " & GetSoundNr(cntSound.cboSndRadioBuzz.SelectedItem)
        If cntSound.txtSndRadioBuzz.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndRadioBuzz.Text
        iLine += 1

        ' The JFS start, loop and end entries are followed by a second set of three whose keys end
        ' in "Int", each read from its own combo and text box.
        sLines(iLine) = "sndJFSStart " & GetSoundNr(cntSound.cboSndJFSStart.SelectedItem)
        If cntSound.txtSndJFSStart.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndJFSStart.Text
        iLine += 1
        sLines(iLine) = "sndJFSLoop " & GetSoundNr(cntSound.cboSndJFSLoop.SelectedItem)
        If cntSound.txtSndJFSLoop.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndJFSLoop.Text
        iLine += 1
        sLines(iLine) = "sndJFSEnd " & GetSoundNr(cntSound.cboSndJFSEnd.SelectedItem)
        If cntSound.txtSndJFSEnd.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndJFSEnd.Text
        iLine += 1

        sLines(iLine) = "sndJFSStartInt " & GetSoundNr(cntSound.cboSndJFSStartInt.SelectedItem)
        If cntSound.txtSndJFSStartInt.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndJFSStartInt.Text
        iLine += 1
        sLines(iLine) = "sndJFSLoopInt " & GetSoundNr(cntSound.cboSndJFSLoopInt.SelectedItem)
        If cntSound.txtSndJFSLoopInt.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndJFSLoopInt.Text
        iLine += 1
        ' This key is spelled with a lowercase "end", unlike "sndJFSEnd" above. The string is
        ' emitted exactly as written, so changing its case changes the output.
        sLines(iLine) = "sndJFSendInt " & GetSoundNr(cntSound.cboSndJFSendInt.SelectedItem)
        If cntSound.txtSndJFSendInt.Text <> "" Then sLines(iLine) &= " #" & cntSound.txtSndJFSendInt.Text
        iLine += 1

        ' After the last increment iLine equals the number of lines written, so an upper bound of
        ' iLine - 1 keeps exactly the filled slots; for example, 54 lines give sLines(0 To 53).
        ' Preserve keeps their contents.
        ReDim Preserve sLines(iLine - 1)

        ' CRLF is appended after every line, including the last, so the returned string ends with
        ' a line break and no other separator appears between lines.
        For i = 0 To iLine - 1
            s = s & sLines(i) & vbCrLf
        Next

        ' Returns the joined text; the trimmed array itself is local and is discarded.
        Return s

    End Function

#End Region

End Class
