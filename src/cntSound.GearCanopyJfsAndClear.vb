' Lets the user preview gear, canopy and JFS sounds through the BASS library. It also resets every
' sound setting on the page to its defaults and keeps the wind controls enabled only while their
' check box is ticked. All preview buttons share one channel handle, stream: a click stops it if
' it is still active, otherwise it joins fclsMain.sounddir with the paired combo box's file name,
' opens that file as an auto-freeing stream and plays it. StopSound is the single stop path, used
' by the buttons and by the shared selection handler. Option Strict Off is what lets a BASSActive
' result be tested as a Boolean and an Integer be assigned to label text.
Option Strict Off
Option Explicit On
Imports Un4seen.Bass

Partial Class cntSound
    Inherits System.Windows.Forms.UserControl

#Region "Wind SOunds"
#Region "Windows Form Designer generated code "

#End Region


#End Region

#Region "SoundGear"

#End Region

    ''' <summary>
    ''' Toggles the gear-open start preview, and every button handler below follows the same
    ''' pattern. BASS_ChannelIsActive returns a BASSActive value that converts to True for playing
    ''' (1), stalled (2) or paused (3) and to False only for stopped (0). So a click while the sound
    ''' is still going stops it instead of layering a second stream.
    ''' </summary>
    Private Sub btnSndGearOpenStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSndGearOpenStart.Click
        ' When the flag is not True the click does nothing at all, neither playing nor stopping.
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) Then
                StopSound()
            Else
                ' No separator is inserted here, so the directory value must already end with one.
                ' With an empty combo box the path is the bare directory and the stream cannot be
                ' created.
                Dim sFile As String = fclsMain.sounddir & cboSndGearOpenStart.Text
                ' Device -1 is the default output, opened at 44100 Hz. Init runs on every play;
                ' once the device is initialised, repeat calls report that it already is, and
                ' their result is not checked, so playback carries on with the existing device.
                Call Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, Guid.Empty)
                ' Offset 0 and length 0 open the whole file. BASS_STREAM_AUTOFREE frees the stream
                ' when it ends or is stopped, so the old handle then reads as stopped and the next
                ' click starts a fresh stream.
                stream = Bass.BASS_StreamCreateFile(sFile, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                ' With a handle of 0 this returns False and nothing plays. The next click
                ' tries again, because handle 0 never reads as active.
                Bass.BASS_ChannelPlay(stream, False)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Gear-open end preview. Because only one handle is kept, if another button's sound is still
    ''' active the first click here only stops it, and a second click is needed to hear this file.
    ''' </summary>
    Private Sub btnSndGearOpenEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSndGearOpenEnd.Click
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) Then
                StopSound()
            Else

                Dim sFile As String = fclsMain.sounddir & cboSndGearOpenEnd.Text
                Call Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, Guid.Empty)
                stream = Bass.BASS_StreamCreateFile(sFile, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                ' Restart is False, which makes no difference on a newly created stream: it starts
                ' from the beginning.
                Bass.BASS_ChannelPlay(stream, False)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Gear loop preview. The flags hold only AUTOFREE and no loop flag, so the loop file plays
    ''' through once and its stream is then freed.
    ''' </summary>
    Private Sub btnSndGearLoop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSndGearLoop.Click
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) Then
                StopSound()
            Else
                Dim sFile As String = fclsMain.sounddir & cboSndGearLoop.Text
                Call Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, Guid.Empty)
                stream = Bass.BASS_StreamCreateFile(sFile, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False)

            End If
        End If
    End Sub


    ''' <summary>
    ''' Canopy open start preview. ClearSounds fills this combo box from the same sound-name lookup
    ''' as the others, so a click right after a reset previews the default file.
    ''' </summary>
    Private Sub btnSndCanopyOpenStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSndCanopyOpenStart.Click
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) Then
                StopSound()
            Else

                Dim sFile As String = fclsMain.sounddir & cboSndCanopyOpenStart.Text
                Call Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, Guid.Empty)
                stream = Bass.BASS_StreamCreateFile(sFile, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Canopy open loop preview, also played as a single pass because no loop flag is passed.
    ''' </summary>
    Private Sub btnSndCanopyOpenLoop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSndCanopyOpenLoop.Click
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) Then
                StopSound()
            Else
                Dim sFile As String = fclsMain.sounddir & cboSndCanopyOpenLoop.Text
                Call Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, Guid.Empty)
                stream = Bass.BASS_StreamCreateFile(sFile, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Canopy open end preview. The file name is read from the combo box's Text at click time, so a
    ''' typed name is used even if no list item was selected.
    ''' </summary>
    Private Sub btnSndCanopyOpenEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSndCanopyOpenEnd.Click
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) Then
                StopSound()
            Else

                Dim sFile As String = fclsMain.sounddir & cboSndCanopyOpenEnd.Text
                Call Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, Guid.Empty)
                stream = Bass.BASS_StreamCreateFile(sFile, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False)
            End If
        End If

    End Sub


    ''' <summary>
    ''' Canopy close start preview. Sharing the one handle means this click also stops a gear or JFS
    ''' preview that is still sounding.
    ''' </summary>
    Private Sub btnSndCanopyCloseStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSndCanopyCloseStart.Click
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) Then
                StopSound()
            Else
                Dim sFile As String = fclsMain.sounddir & cboSndCanopyCloseStart.Text
                Call Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, Guid.Empty)
                stream = Bass.BASS_StreamCreateFile(sFile, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Canopy close loop preview. Its default name is set by ClearSounds, and it plays once with no
    ''' looping.
    ''' </summary>
    Private Sub btnSndCanopyCloseLoop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSndCanopyCloseLoop.Click
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) Then
                StopSound()
            Else

                Dim sFile As String = fclsMain.sounddir & cboSndCanopyCloseLoop.Text
                Call Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, Guid.Empty)
                stream = Bass.BASS_StreamCreateFile(sFile, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False)
            End If
        End If

    End Sub


    ''' <summary>
    ''' Canopy close end preview. If the file is missing or unreadable, nothing plays and nothing is
    ''' reported, since neither the create result nor the play result is checked.
    ''' </summary>
    Private Sub btnSndCanopyCloseEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSndCanopyCloseEnd.Click
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) Then
                StopSound()
            Else
                Dim sFile As String = fclsMain.sounddir & cboSndCanopyCloseEnd.Text
                Call Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, Guid.Empty)
                stream = Bass.BASS_StreamCreateFile(sFile, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' JFS start preview. A press while it plays stops it, and the next press restarts it from the
    ''' beginning on a new stream.
    ''' </summary>
    Private Sub btnSndJFSStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSndJFSStart.Click
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) Then
                StopSound()
            Else
                Dim sFile As String = fclsMain.sounddir & cboSndJFSStart.Text
                Call Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, Guid.Empty)
                stream = Bass.BASS_StreamCreateFile(sFile, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' JFS loop preview, one pass only since no loop flag is given.
    ''' </summary>
    Private Sub btnSndJFSLoop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSndJFSLoop.Click
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) Then
                StopSound()
            Else
                Dim sFile As String = fclsMain.sounddir & cboSndJFSLoop.Text
                Call Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, Guid.Empty)
                stream = Bass.BASS_StreamCreateFile(sFile, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' JFS end preview, using the same stop-or-play toggle on the shared handle.
    ''' </summary>
    Private Sub btnSndJFSEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSndJFSEnd.Click
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) Then
                StopSound()
            Else
                Dim sFile As String = fclsMain.sounddir & cboSndJFSEnd.Text
                Call Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, Guid.Empty)
                stream = Bass.BASS_StreamCreateFile(sFile, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Start preview for the Int set, reading cboSndJFSStartInt. It shares the one handle with the
    ''' plain JFS buttons.
    ''' </summary>
    Private Sub btnSndJFSStartInt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSndJFSStartInt.Click
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) Then
                StopSound()
            Else
                Dim sFile As String = fclsMain.sounddir & cboSndJFSStartInt.Text
                Call Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, Guid.Empty)
                stream = Bass.BASS_StreamCreateFile(sFile, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loop preview for the Int set, reading cboSndJFSLoopInt and playing it once.
    ''' </summary>
    Private Sub btnSndJFSLoopInt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSndJFSLoopInt.Click
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) Then
                StopSound()
            Else
                Dim sFile As String = fclsMain.sounddir & cboSndJFSLoopInt.Text
                Call Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, Guid.Empty)
                stream = Bass.BASS_StreamCreateFile(sFile, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' End preview for the Int set, reading cboSndJFSendInt, whose text box ClearSounds also
    ''' empties.
    ''' </summary>
    Private Sub btnSndJFSendInt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSndJFSendInt.Click
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) Then
                StopSound()
            Else
                Dim sFile As String = fclsMain.sounddir & cboSndJFSendInt.Text
                Call Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, Guid.Empty)
                stream = Bass.BASS_StreamCreateFile(sFile, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the trackbar value on its label. This event also fires when ClearSounds assigns the
    ''' value, so the label follows a reset.
    ''' </summary>
    Private Sub trbSndExternalVol_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbSndExternalVol.ValueChanged
        lblSndExternalVolVal.Text = trbSndExternalVol.Value
    End Sub

#Region "Wind Sound"
    ''' <summary>
    ''' Unchecking greys out the wind label, combo box and text box together without clearing their
    ''' contents, and checking enables all three again.
    ''' </summary>
    Private Sub chbSndWindInclude_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbSndWindInclude.CheckedChanged
        If chbSndWindInclude.Checked = True Then
            lblSndWind.Enabled = True
            cboSndWind.Enabled = True
            txtSndWind.Enabled = True
        Else
            lblSndWind.Enabled = False
            cboSndWind.Enabled = False
            txtSndWind.Enabled = False
        End If

    End Sub
#End Region
    ''' <summary>
    ''' Resets the page in three steps: the volume, then every combo box to the default name from
    ''' fclsMain.GetSoundName, then every text box to empty. A combo box whose new Text matches a
    ''' list item selects that item, which raises SelectedIndexChanged and so stops any preview in
    ''' progress.
    ''' </summary>
    Sub ClearSounds()

        ' TrackBar.Value throws ArgumentOutOfRangeException unless -2000 lies within the
        ' trackbar's Minimum and Maximum. The change raises ValueChanged, which refreshes the
        ' volume label.
        trbSndExternalVol.Value = -2000

        ' Each combo box is tied to its own fixed index. Swapping two indices here swaps the
        ' defaults those controls show after a reset.
        cboSndSpdBrakeStart.Text = fclsMain.GetSoundName(141)
        cboSndSpdBrakeLoop.Text = fclsMain.GetSoundName(140)
        cboSndSpdBrakeEnd.Text = fclsMain.GetSoundName(139)
        cboSndSpdBrakeWind.Text = fclsMain.GetSoundName(142)
        cboSndOverSpeed1.Text = fclsMain.GetSoundName(191)
        cboSndOverSpeed2.Text = fclsMain.GetSoundName(192)

        cboSndGunStart.Text = fclsMain.GetSoundName(25)
        cboSndGunLoop.Text = fclsMain.GetSoundName(26)
        cboSndGunEnd.Text = fclsMain.GetSoundName(27)

        cboSndBBPullup.Text = fclsMain.GetSoundName(68)
        cboSndBBBingo.Text = fclsMain.GetSoundName(66)
        cboSndBBWarning.Text = fclsMain.GetSoundName(63)
        cboSndBBCaution.Text = fclsMain.GetSoundName(64)
        cboSndBBBeeps.Text = fclsMain.GetSoundName(301)
        cboSndBBChaffFlareLow.Text = fclsMain.GetSoundName(184)
        cboSndBBFlare.Text = fclsMain.GetSoundName(138)
        cboSndBBChaffFlare.Text = fclsMain.GetSoundName(183)
        cboSndBBChaffFlareOut.Text = fclsMain.GetSoundName(185)
        cboSndBBAltitude.Text = fclsMain.GetSoundName(65)
        cboSndBBLock.Text = fclsMain.GetSoundName(67)

        cboSndTouchDown.Text = fclsMain.GetSoundName(42)
        cboSndWheelBrakes.Text = fclsMain.GetSoundName(132)
        cboSndDragChute.Text = fclsMain.GetSoundName(218)
        cboSndLowSpeed.Text = fclsMain.GetSoundName(167)
        cboSndFlapStart.Text = fclsMain.GetSoundName(145)
        cboSndFlapLoop.Text = fclsMain.GetSoundName(144)
        cboSndFlapEnd.Text = fclsMain.GetSoundName(143)
        cboSndHookStart.Text = fclsMain.GetSoundName(195)
        cboSndHookLoop.Text = fclsMain.GetSoundName(194)
        cboSndHookEnd.Text = fclsMain.GetSoundName(193)
        cboSndGearCloseStart.Text = fclsMain.GetSoundName(147)
        cboSndGearCloseEnd.Text = fclsMain.GetSoundName(146)
        cboSndGearOpenStart.Text = fclsMain.GetSoundName(149)
        cboSndGearOpenEnd.Text = fclsMain.GetSoundName(150)
        cboSndGearLoop.Text = fclsMain.GetSoundName(148)
        cboSndCanopyOpenStart.Text = fclsMain.GetSoundName(271)
        cboSndCanopyOpenEnd.Text = fclsMain.GetSoundName(272)
        cboSndCanopyCloseStart.Text = fclsMain.GetSoundName(273)
        cboSndCanopyCloseEnd.Text = fclsMain.GetSoundName(274)
        cboSndCanopyOpenLoop.Text = fclsMain.GetSoundName(275)
        cboSndCanopyCloseLoop.Text = fclsMain.GetSoundName(361)

        ' The three Int combo boxes take their own indices, separate from the plain JFS ones just
        ' above.
        cboSndJFSStart.Text = fclsMain.GetSoundName(288)
        cboSndJFSLoop.Text = fclsMain.GetSoundName(289)
        cboSndJFSEnd.Text = fclsMain.GetSoundName(290)
        cboSndJFSStartInt.Text = fclsMain.GetSoundName(306)
        cboSndJFSLoopInt.Text = fclsMain.GetSoundName(307)
        cboSndJFSendInt.Text = fclsMain.GetSoundName(308)
        cboSndWind.Text = fclsMain.GetSoundName(33)
        cboSndEject.Text = fclsMain.GetSoundName(5)
        cboSndBattery.Text = fclsMain.GetSoundName(304)
        cboSndRadioBuzz.Text = fclsMain.GetSoundName(305)

        ' Text boxes are cleared only after all combo boxes are set. The wind text box is cleared
        ' too, even while the wind controls are disabled.
        txtSndExternalVol.Text = ""
        txtSndSpdBrakeStart.Text = ""
        txtSndSpdBrakeLoop.Text = ""
        txtSndSpdBrakeEnd.Text = ""
        txtSndSpdBrakeWind.Text = ""
        txtSndOverSpeed1.Text = ""
        txtsndOverSpeed2.Text = ""
        txtSndLowSpeed.Text = ""
        txtSndFlapStart.Text = ""
        txtSndFlapLoop.Text = ""
        txtSndFlapEnd.Text = ""
        txtSndHookStart.Text = ""
        txtSndHookLoop.Text = ""
        txtSndHookEnd.Text = ""
        txtSndEject.Text = ""
        txtSndBBAltitude.Text = ""
        txtSndBBBeeps.Text = ""
        txtSndBBBingo.Text = ""
        txtSndBBCaution.Text = ""
        txtSndBBChaffFlare.Text = ""
        txtSndBBChaffFlareLow.Text = ""
        txtSndBBChaffFlareOut.Text = ""
        txtSndBBFlare.Text = ""
        txtSndBBLock.Text = ""
        txtSndBBPullup.Text = ""
        txtSndBBWarning.Text = ""
        txtSndGunStart.Text = ""
        txtSndGunLoop.Text = ""
        txtSndGunEnd.Text = ""
        txtSndWind.Text = ""
        txtSndBattery.Text = ""
        txtSndRadioBuzz.Text = ""
        txtSndTouchDown.Text = ""
        txtSndWheelBrakes.Text = ""
        txtSndDragChute.Text = ""
        txtSndGearCloseStart.Text = ""
        txtSndGearCloseEnd.Text = ""
        txtSndGearOpenStart.Text = ""
        txtSndGearOpenEnd.Text = ""
        txtSndGearLoop.Text = ""
        txtSndCanopyOpenStart.Text = ""
        txtSndCanopyOpenLoop.Text = ""
        txtSndCanopyOpenEnd.Text = ""
        txtSndCanopyCloseStart.Text = ""
        txtSndCanopyCloseLoop.Text = ""
        txtSndCanopyCloseEnd.Text = ""
        txtSndJFSStart.Text = ""
        txtSndJFSLoop.Text = ""
        txtSndJFSEnd.Text = ""
        txtSndJFSStartInt.Text = ""
        txtSndJFSLoopInt.Text = ""
        txtSndJFSendInt.Text = ""

    End Sub
    ''' <summary>
    ''' Stops the shared stream only while it reads as active. On an auto-free stream, stopping also
    ''' frees it, so later checks on the same handle read it as stopped.
    ''' </summary>
    Sub StopSound()

        If Bass.BASS_ChannelIsActive(stream) Then
            Call Bass.BASS_ChannelStop(stream)
        End If
    End Sub

    ''' <summary>
    ''' This handler is bound to the SelectedIndexChanged event of every sound combo box, so picking
    ''' a new file stops the current preview. The next button click then plays the chosen file
    ''' instead of just stopping the old one. Typing a name without selecting a list item does not
    ''' raise this event.
    ''' </summary>
    Private Sub cboSndSpdBrakeStart_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSndSpdBrakeStart.SelectedIndexChanged, cboSndSpdBrakeLoop.SelectedIndexChanged, cboSndSpdBrakeEnd.SelectedIndexChanged, cboSndSpdBrakeWind.SelectedIndexChanged, cboSndOverSpeed1.SelectedIndexChanged, cboSndOverSpeed2.SelectedIndexChanged, cboSndGunStart.SelectedIndexChanged, cboSndGunLoop.SelectedIndexChanged, cboSndGunEnd.SelectedIndexChanged, cboSndBBPullup.SelectedIndexChanged, cboSndBBBingo.SelectedIndexChanged, cboSndBBWarning.SelectedIndexChanged, cboSndBBCaution.SelectedIndexChanged, cboSndBBBeeps.SelectedIndexChanged, cboSndBBChaffFlareLow.SelectedIndexChanged, cboSndBBFlare.SelectedIndexChanged, cboSndBBChaffFlare.SelectedIndexChanged, cboSndBBChaffFlareOut.SelectedIndexChanged, cboSndBBAltitude.SelectedIndexChanged, cboSndBBLock.SelectedIndexChanged, cboSndTouchDown.SelectedIndexChanged, cboSndWheelBrakes.SelectedIndexChanged, cboSndDragChute.SelectedIndexChanged, cboSndLowSpeed.SelectedIndexChanged, cboSndFlapStart.SelectedIndexChanged, cboSndFlapLoop.SelectedIndexChanged, cboSndFlapEnd.SelectedIndexChanged, cboSndHookStart.SelectedIndexChanged, cboSndHookLoop.SelectedIndexChanged, cboSndHookEnd.SelectedIndexChanged, cboSndGearCloseStart.SelectedIndexChanged, cboSndGearCloseEnd.SelectedIndexChanged, cboSndGearOpenStart.SelectedIndexChanged, cboSndGearOpenEnd.SelectedIndexChanged, cboSndGearLoop.SelectedIndexChanged, cboSndCanopyOpenStart.SelectedIndexChanged, cboSndCanopyOpenEnd.SelectedIndexChanged, cboSndCanopyCloseStart.SelectedIndexChanged, cboSndCanopyCloseEnd.SelectedIndexChanged, cboSndCanopyOpenLoop.SelectedIndexChanged, cboSndCanopyCloseLoop.SelectedIndexChanged, cboSndJFSStart.SelectedIndexChanged, cboSndJFSLoop.SelectedIndexChanged, cboSndJFSEnd.SelectedIndexChanged, cboSndJFSStartInt.SelectedIndexChanged, cboSndJFSLoopInt.SelectedIndexChanged, cboSndJFSendInt.SelectedIndexChanged, cboSndWind.SelectedIndexChanged, cboSndEject.SelectedIndexChanged, cboSndBattery.SelectedIndexChanged, cboSndRadioBuzz.SelectedIndexChanged
        StopSound()
    End Sub

End Class
