' Plays a preview of a sound file picked in one of the control's combo boxes when its matching
' button is clicked, or stops the current preview if one is already playing. Each handler does
' nothing unless fclsMain.blnSoundTable is True. Otherwise it asks BASS whether the shared stream
' field is still active and either calls StopSound or starts a new preview. To start one, it joins
' fclsMain.sounddir with the combo text, initialises BASS, opens the file as an auto-freeing
' stream and plays it. Because every handler writes the same stream field, only one preview is
' tracked at a time, and a click on any button while one plays only stops it.
Imports Un4seen.Bass

Partial Public Class cntSound
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Previews the file named in cboSndSpdBrakeStart. A click on this or any other play button
    ''' during playback stops that playback, and the next click starts the chosen file. For example:
    ''' click here and the file plays; click btnSndFlapLoop and playback stops; click btnSndFlapLoop
    ''' again and the file in cboSndFlapLoop plays.
    ''' </summary>
    Private Sub btnSndSpdBrakeStart_Click(sender As Object, e As EventArgs) Handles btnSndSpdBrakeStart.Click
        ' clsid is never assigned in this handler; its only use is as the last argument of
        ' BASS_Init.
        Dim clsid As Guid
        ' The whole handler sits behind this flag, so when it is False a click neither starts nor
        ' stops any sound.
        If fclsMain.blnSoundTable = True Then
            ' The path is built before the active check, so in the stop branch it goes unused.
            ' Plain concatenation adds no separator: sounddir "snd\" with text "a.wav" gives
            ' "snd\a.wav", but "snd" would give "snda.wav". An empty combo text leaves just the
            ' directory as the path.
            Dim strSndPath As String = fclsMain.sounddir & cboSndSpdBrakeStart.Text
            ' The stream field is shared with every other handler, so this test reports on
            ' whichever preview was last started, not only this button's. A stream that has ended
            ' and been auto-freed is no longer a valid handle, and BASS reports it as stopped, so
            ' the next click plays again.
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                ' Device -1 is the default output device and 44100 is the output rate; CPSPEAKERS
                ' makes BASS take the speaker setup from the Windows control panel. The Boolean
                ' result is not checked, so this same call is made again on every start click.
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                ' Offset 0 and length 0 open the whole file. AUTOFREE lets BASS release the stream
                ' when playback ends, so no handler frees it explicitly. The new handle replaces
                ' the shared field's old value.
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                ' Passing False for restart continues from the current position, which for a
                ' freshly created stream is its beginning.
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for cboSndSpdBrakeLoop, except the path is built inside the Else branch, so it
    ''' is formed only when a new preview actually starts.
    ''' </summary>
    Private Sub btnSndSpdBrakeLoop_Click(sender As Object, e As EventArgs) Handles btnSndSpdBrakeLoop.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            ' Only a fully stopped stream lets a new file start; a playing one, from this or any
            ' other button, is stopped instead.
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                ' The combo text is read at click time, so changing the selection takes effect on
                ' the next start with no further wiring.
                Dim strSndPath As String = fclsMain.sounddir & cboSndSpdBrakeLoop.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                ' Storing the handle in the field is what lets the next click on any button find
                ' and stop this preview.
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles a preview of cboSndSpdBrakeEnd. The outcome depends only on the shared stream's
    ''' state, not on which button started it.
    ''' </summary>
    Private Sub btnSndSpdBrakeEnd_Click(sender As Object, e As EventArgs) Handles btnSndSpdBrakeEnd.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            ' Any state other than stopped, including paused or stalled, leads to StopSound, so a
            ' paused preview is stopped rather than started again.
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndSpdBrakeEnd.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Previews cboSndSpdBrakeWind on the first click; a second click while it still plays calls
    ''' StopSound, and the field is overwritten at the next start.
    ''' </summary>
    Private Sub btnSndSpdBrakeWind_Click(sender As Object, e As EventArgs) Handles btnSndSpdBrakeWind.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndSpdBrakeWind.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same start/stop toggle for the file in cboSndDragChute, gated by fclsMain.blnSoundTable.
    ''' </summary>
    Private Sub btnSndDragChute_Click(sender As Object, e As EventArgs) Handles btnSndDragChute.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndDragChute.Text
                ' BASS_Init runs before every stream creation, not once for the control, so each
                ' start click repeats it.
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Plays the file chosen in cboSndOverSpeed1. The two over-speed buttons share the single
    ''' stream field, so starting one and then clicking the other stops the first rather than
    ''' switching files.
    ''' </summary>
    Private Sub btnSndOverSpeed1_Click(sender As Object, e As EventArgs) Handles btnSndOverSpeed1.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndOverSpeed1.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works like the first over-speed handler but reads cboSndOverSpeed2.
    ''' </summary>
    Private Sub btnSndOverSpeed2_Click(sender As Object, e As EventArgs) Handles btnSndOverSpeed2.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndOverSpeed2.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                ' If the file is missing or cannot be opened, BASS returns no valid stream and the
                ' following play call starts nothing. On the next click the toggle then finds the
                ' field stopped and tries again.
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Previews the selection in cboSndLowSpeed with the same flag gate and toggle.
    ''' </summary>
    Private Sub btnSndLowSpeed_Click(sender As Object, e As EventArgs) Handles btnSndLowSpeed.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                ' The directory prefix comes from fclsMain at each click, so a changed sounddir
                ' applies to the next preview without touching this control.
                Dim strSndPath As String = fclsMain.sounddir & cboSndLowSpeed.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Plays the file in cboSndFlapStart. The start, loop and end files each have their own button;
    ''' they play one at a time and are never chained.
    ''' </summary>
    Private Sub btnSndFlapStart_Click(sender As Object, e As EventArgs) Handles btnSndFlapStart.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndFlapStart.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Plays cboSndFlapLoop's file once. No loop flag is set on the stream, so it ends with the
    ''' file like the others.
    ''' </summary>
    Private Sub btnSndFlapLoop_Click(sender As Object, e As EventArgs) Handles btnSndFlapLoop.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndFlapLoop.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                ' AUTOFREE is the only flag passed, so playback ends when the file ends and the
                ' handle is released then.
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Plays cboSndFlapEnd's file, under the same rule that a click during any preview only stops
    ''' it.
    ''' </summary>
    Private Sub btnSndFlapEnd_Click(sender As Object, e As EventArgs) Handles btnSndFlapEnd.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndFlapEnd.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads cboSndHookStart and follows the same flow as the flap start handler.
    ''' </summary>
    Private Sub btnSndHookStart_Click(sender As Object, e As EventArgs) Handles btnSndHookStart.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndHookStart.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Plays cboSndHookLoop's file; like the other loop buttons, its stream has no looping flag and
    ''' plays once.
    ''' </summary>
    Private Sub btnSndHookLoop_Click(sender As Object, e As EventArgs) Handles btnSndHookLoop.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                ' The path is built only after the shared stream is found stopped, so a stopping
                ' click never reads the combo box.
                Dim strSndPath As String = fclsMain.sounddir & cboSndHookLoop.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads cboSndHookEnd; two quick clicks start and then stop this preview, provided the file
    ''' has not already finished.
    ''' </summary>
    Private Sub btnSndHookEnd_Click(sender As Object, e As EventArgs) Handles btnSndHookEnd.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndHookEnd.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Previews cboSndEject's file. Pressing the button again while the first run is still audible
    ''' stops it instead of restarting it.
    ''' </summary>
    Private Sub btnSndEject_Click(sender As Object, e As EventArgs) Handles btnSndEject.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndEject.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Previews cboSndBBPullup's selection. Like the other BB handlers, it reads the cboSndBB combo
    ''' box with the same suffix as its button.
    ''' </summary>
    Private Sub btnSndBBPullup_Click(sender As Object, e As EventArgs) Handles btnSndBBPullup.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndBBPullup.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Plays cboSndBBBingo's selection through the shared stream field.
    ''' </summary>
    Private Sub btnSndBBBingo_Click(sender As Object, e As EventArgs) Handles btnSndBBBingo.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndBBBingo.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Previews cboSndBBWarning. When fclsMain.blnSoundTable is False, the click has no effect at
    ''' all and does not stop a running preview either.
    ''' </summary>
    Private Sub btnSndBBWarning_Click(sender As Object, e As EventArgs) Handles btnSndBBWarning.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndBBWarning.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for cboSndBBCaution; the stop and start branches never both run in one click.
    ''' </summary>
    Private Sub btnSndBBCaution_Click(sender As Object, e As EventArgs) Handles btnSndBBCaution.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndBBCaution.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Plays cboSndBBBeeps's file. The old handle in the field is not kept anywhere else, and
    ''' AUTOFREE is what releases each stream once it finishes.
    ''' </summary>
    Private Sub btnSndBBBeeps_Click(sender As Object, e As EventArgs) Handles btnSndBBBeeps.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndBBBeeps.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                ' Creating the stream after BASS_Init keeps the order that BASS needs for file
                ' streams on an initialised output.
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Previews cboSndBBChaffFlareLow with the shared stop-or-start rule.
    ''' </summary>
    Private Sub btnSndBBChaffFlareLow_Click(sender As Object, e As EventArgs) Handles btnSndBBChaffFlareLow.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndBBChaffFlareLow.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Previews cboSndBBFlare. Because the start branch runs only when the field is stopped, no two
    ''' previews overlap through this control.
    ''' </summary>
    Private Sub btnSndBBFlare_Click(sender As Object, e As EventArgs) Handles btnSndBBFlare.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndBBFlare.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Previews cboSndBBChaffFlare; only the combo box it reads differs from its neighbours.
    ''' </summary>
    Private Sub btnSndBBChaffFlare_Click(sender As Object, e As EventArgs) Handles btnSndBBChaffFlare.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndBBChaffFlare.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Previews cboSndBBChaffFlareOut; sounddir "snd\" with text "out.wav" would open
    ''' "snd\out.wav".
    ''' </summary>
    Private Sub btnSndBBChaffFlareOut_Click(sender As Object, e As EventArgs) Handles btnSndBBChaffFlareOut.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndBBChaffFlareOut.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Previews cboSndBBAltitude through the same shared stream.
    ''' </summary>
    Private Sub btnSndBBAltitude_Click(sender As Object, e As EventArgs) Handles btnSndBBAltitude.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndBBAltitude.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Previews cboSndBBLock; clicking while any BB or other preview plays only stops that preview.
    ''' </summary>
    Private Sub btnSndBBLock_Click(sender As Object, e As EventArgs) Handles btnSndBBLock.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndBBLock.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Plays cboSndGunStart's file, the first of three gun buttons that each preview a single file.
    ''' </summary>
    Private Sub btnSndGunStart_Click(sender As Object, e As EventArgs) Handles btnSndGunStart.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndGunStart.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Plays cboSndGunLoop's file once; nothing here repeats it.
    ''' </summary>
    Private Sub btnSndGunLoop_Click(sender As Object, e As EventArgs) Handles btnSndGunLoop.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndGunLoop.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Plays cboSndGunEnd's file under the same flag gate and toggle.
    ''' </summary>
    Private Sub btnSndGunEnd_Click(sender As Object, e As EventArgs) Handles btnSndGunEnd.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndGunEnd.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads cboSndWind, a separate combo box from cboSndSpdBrakeWind, though both play through the
    ''' same stream field.
    ''' </summary>
    Private Sub btnSndWind_Click(sender As Object, e As EventArgs) Handles btnSndWind.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndWind.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' The button name lacks the Snd part used elsewhere, but the handler reads cboSndBattery and
    ''' otherwise matches the rest.
    ''' </summary>
    Private Sub btnBattery_Click(sender As Object, e As EventArgs) Handles btnBattery.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndBattery.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' btnRadioBuzz reads cboSndRadioBuzz and follows the same gate, toggle and start sequence.
    ''' </summary>
    Private Sub btnRadioBuzz_Click(sender As Object, e As EventArgs) Handles btnRadioBuzz.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndRadioBuzz.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Previews cboSndTouchDown's selection with the standard stop-or-start step.
    ''' </summary>
    Private Sub btnSndTouchDown_Click(sender As Object, e As EventArgs) Handles btnSndTouchDown.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndTouchDown.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Previews cboSndWheelBrakes' selection; its stream is freed automatically when it finishes.
    ''' </summary>
    Private Sub btnSndWheelBrakes_Click(sender As Object, e As EventArgs) Handles btnSndWheelBrakes.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndWheelBrakes.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Plays cboSndGearCloseStart's file; it is stopped by the next click on any play button while
    ''' audible.
    ''' </summary>
    Private Sub btnSndGearCloseStart_Click(sender As Object, e As EventArgs) Handles btnSndGearCloseStart.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndGearCloseStart.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads cboSndGearCloseEnd. Any further play button must follow the same steps, including
    ''' storing its handle in the stream field, so that the toggle in every handler can see and stop
    ''' it.
    ''' </summary>
    Private Sub btnSndGearCloseEnd_Click(sender As Object, e As EventArgs) Handles btnSndGearCloseEnd.Click
        Dim clsid As Guid
        If fclsMain.blnSoundTable = True Then
            If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
                StopSound()
            Else
                Dim strSndPath As String = fclsMain.sounddir & cboSndGearCloseEnd.Text
                Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
                stream = Bass.BASS_StreamCreateFile(strSndPath, 0, 0, BASSFlag.BASS_STREAM_AUTOFREE)
                Bass.BASS_ChannelPlay(stream, False) ' Start  playback of a music stream.
            End If
        End If
    End Sub

End Class
