Imports Un4seen.Bass

Partial Public Class cntSound
    Inherits System.Windows.Forms.UserControl

#Region "Form Events"

    ''' <summary>
    ''' Nothing runs on load, so every sound list stays empty until PopulateSound is called. Until
    ''' then, ClearSounds and the preview buttons only see text that was set directly on the combos,
    ''' not a chosen list entry.
    ''' </summary>
    Private Sub cntSound_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    End Sub

#End Region

    ''' <summary>
    ''' Passes the given address and key straight to Bass.Net registration. Nothing here checks
    ''' either value, and this control does not store them.
    ''' </summary>
    Public Sub RegBass(ByVal eMail As String, ByVal RegKey As String)
        ' This is a Shared call on BassNet, so its effect is not tied to this control instance.
        ' Any other code in the same process that uses Bass.Net works under the same registration.
        Un4seen.Bass.BassNet.Registration(eMail, RegKey)
    End Sub

    ''' <summary>
    ''' Fills every sound dropdown on the panel with the same set of choices. The set is either the
    ''' first word of each line in the main form's sound table, or the numbers 0 to 400 when no
    ''' table is loaded. Each branch adds the same items to all fifty-one lists in the same order,
    ''' so the lists stay identical to each other.
    ''' </summary>
    Public Sub PopulateSound()
        ' i counts rows of arrF4sndtbl in the table branch and has no meaning once the loop ends.
        Dim i As Integer
        ' y counts sound numbers 0 to 400 inclusive in the fallback branch. Changing that bound
        ' changes how many numbers every list offers at once.
        Dim y As Integer

        ' Every list is cleared first so that calling PopulateSound again, for example after a
        ' table is loaded or unloaded, replaces the entries instead of appending a second copy.
        ' The Clear block, the Add block and the Sorted block must name the same fifty-one lists,
        ' or one of them keeps stale or unsorted entries.
        cboSndSpdBrakeStart.Items.Clear()
        cboSndSpdBrakeLoop.Items.Clear()
        cboSndSpdBrakeEnd.Items.Clear()
        cboSndSpdBrakeWind.Items.Clear()
        cboSndOverSpeed1.Items.Clear()
        cboSndOverSpeed2.Items.Clear()
        cboSndGunStart.Items.Clear()
        cboSndGunLoop.Items.Clear()
        cboSndGunEnd.Items.Clear()
        cboSndBBPullup.Items.Clear()
        cboSndBBBingo.Items.Clear()
        cboSndBBWarning.Items.Clear()
        cboSndBBCaution.Items.Clear()
        cboSndBBBeeps.Items.Clear()
        cboSndBBChaffFlareLow.Items.Clear()
        cboSndBBFlare.Items.Clear()
        cboSndBBChaffFlare.Items.Clear()
        cboSndBBChaffFlareOut.Items.Clear()
        cboSndBBAltitude.Items.Clear()
        cboSndBBLock.Items.Clear()
        cboSndTouchDown.Items.Clear()
        cboSndWheelBrakes.Items.Clear()
        cboSndDragChute.Items.Clear()
        cboSndLowSpeed.Items.Clear()
        cboSndFlapStart.Items.Clear()
        cboSndFlapLoop.Items.Clear()
        cboSndFlapEnd.Items.Clear()
        cboSndHookStart.Items.Clear()
        cboSndHookLoop.Items.Clear()
        cboSndHookEnd.Items.Clear()
        cboSndGearCloseStart.Items.Clear()
        cboSndGearCloseEnd.Items.Clear()
        cboSndGearOpenStart.Items.Clear()
        cboSndGearOpenEnd.Items.Clear()
        cboSndGearLoop.Items.Clear()
        cboSndCanopyOpenStart.Items.Clear()
        cboSndCanopyOpenLoop.Items.Clear()
        cboSndCanopyOpenEnd.Items.Clear()
        cboSndCanopyCloseStart.Items.Clear()
        cboSndCanopyCloseLoop.Items.Clear()
        cboSndCanopyCloseEnd.Items.Clear()
        ' The wind list is filled like the others even while chbSndWindInclude is unchecked and
        ' the combo is disabled, so ticking the box later needs no refill.
        cboSndWind.Items.Clear()
        cboSndEject.Items.Clear()
        cboSndBattery.Items.Clear()
        cboSndRadioBuzz.Items.Clear()
        cboSndJFSStart.Items.Clear()
        cboSndJFSLoop.Items.Clear()
        cboSndJFSEnd.Items.Clear()
        cboSndJFSStartInt.Items.Clear()
        cboSndJFSLoopInt.Items.Clear()
        cboSndJFSendInt.Items.Clear()

        ' A loaded table takes priority. blnSoundTable must only be True once arrF4sndtbl is
        ' assigned, because reading Length on Nothing throws here. An empty array just leaves all
        ' fifty-one lists empty.
        If (fclsMain.blnSoundTable) Then
            ' The upper bound is read once, when the loop starts. With three table lines, i takes
            ' 0, 1 and 2, and every list ends with three entries. On a second call after an
            ' earlier table load, Sorted is already True, so each Add lands in sorted position as
            ' it goes; the final order is the same.
            For i = 0 To fclsMain.arrF4sndtbl.Length - 1
                ' Only the first word of each table line is shown; the rest of the line is not
                ' carried into the list. If two lines start with the same word, both are added, so
                ' the list shows that entry twice.
                cboSndSpdBrakeStart.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                ' A new sound list has to be added here and also to the Clear block, the Sorted
                ' True block, the Sorted False block and the numeric loop. It also has to be added
                ' to the SelectedIndexChanged handler list and to ClearSounds in the other part of
                ' this class.
                cboSndSpdBrakeLoop.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndSpdBrakeEnd.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndSpdBrakeWind.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndOverSpeed1.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndOverSpeed2.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndGunStart.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndGunLoop.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndGunEnd.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndBBPullup.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndBBBingo.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndBBWarning.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndBBCaution.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndBBBeeps.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndBBChaffFlareLow.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndBBFlare.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndBBChaffFlare.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndBBChaffFlareOut.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndBBAltitude.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndBBLock.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndTouchDown.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndWheelBrakes.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndDragChute.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndLowSpeed.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndFlapStart.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndFlapLoop.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndFlapEnd.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndHookStart.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndHookLoop.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndHookEnd.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndGearCloseStart.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndGearCloseEnd.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndGearOpenStart.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndGearOpenEnd.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndGearLoop.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndCanopyOpenStart.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndCanopyOpenLoop.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndCanopyOpenEnd.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndCanopyCloseStart.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndCanopyCloseLoop.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndCanopyCloseEnd.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                ' No table line is filtered by sound kind. The wind list, like every other list,
                ' offers every line of arrF4sndtbl.
                cboSndWind.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndEject.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndBattery.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndRadioBuzz.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndJFSStart.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndJFSLoop.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndJFSEnd.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndJFSStartInt.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndJFSLoopInt.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                ' This is the last of the fifty-one lists. After this line, each list has gained
                ' exactly one entry for row i, so all lists keep the same length.
                cboSndJFSendInt.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
            Next i
            ' Setting Sorted after the loop sorts everything already added in one pass. From then
            ' on a list's index no longer matches the row in arrF4sndtbl, so a chosen sound has to
            ' be matched by its text, not by SelectedIndex.
            cboSndSpdBrakeStart.Sorted = True
            ' Sorting compares item text, not numbers. With names such as 10a and 9a, the entry
            ' 10a comes first, because the character 1 sorts before 9.
            cboSndSpdBrakeLoop.Sorted = True
            cboSndSpdBrakeEnd.Sorted = True
            cboSndSpdBrakeWind.Sorted = True
            cboSndOverSpeed1.Sorted = True
            cboSndOverSpeed2.Sorted = True
            cboSndGunStart.Sorted = True
            cboSndGunLoop.Sorted = True
            cboSndGunEnd.Sorted = True
            cboSndBBPullup.Sorted = True
            cboSndBBBingo.Sorted = True
            cboSndBBWarning.Sorted = True
            cboSndBBCaution.Sorted = True
            cboSndBBBeeps.Sorted = True
            cboSndBBChaffFlareLow.Sorted = True
            cboSndBBFlare.Sorted = True
            cboSndBBChaffFlare.Sorted = True
            cboSndBBChaffFlareOut.Sorted = True
            cboSndBBAltitude.Sorted = True
            cboSndBBLock.Sorted = True
            cboSndTouchDown.Sorted = True
            cboSndWheelBrakes.Sorted = True
            cboSndDragChute.Sorted = True
            cboSndLowSpeed.Sorted = True
            cboSndFlapStart.Sorted = True
            cboSndFlapLoop.Sorted = True
            cboSndFlapEnd.Sorted = True
            cboSndHookStart.Sorted = True
            cboSndHookLoop.Sorted = True
            cboSndHookEnd.Sorted = True
            cboSndGearCloseStart.Sorted = True
            cboSndGearCloseEnd.Sorted = True
            cboSndGearOpenStart.Sorted = True
            cboSndGearOpenEnd.Sorted = True
            cboSndGearLoop.Sorted = True
            cboSndCanopyOpenStart.Sorted = True
            cboSndCanopyOpenLoop.Sorted = True
            cboSndCanopyOpenEnd.Sorted = True
            cboSndCanopyCloseStart.Sorted = True
            cboSndCanopyCloseLoop.Sorted = True
            cboSndCanopyCloseEnd.Sorted = True
            cboSndWind.Sorted = True
            cboSndEject.Sorted = True
            cboSndBattery.Sorted = True
            cboSndRadioBuzz.Sorted = True
            cboSndJFSStart.Sorted = True
            cboSndJFSLoop.Sorted = True
            cboSndJFSEnd.Sorted = True
            cboSndJFSStartInt.Sorted = True
            cboSndJFSLoopInt.Sorted = True
            ' After this line all fifty-one lists hold the same items in the same order, so a
            ' given name sits at the same index in every list, even though that index is not its
            ' table row.
            cboSndJFSendInt.Sorted = True
        Else
            ' Without a table the choices are plain sound numbers. 0 To 400 is inclusive, giving
            ' 401 boxed Integer items per list, for example index 37 holds 37, so Sorted is
            ' set False first.
            cboSndSpdBrakeStart.Sorted = False
            ' Setting Sorted to False only stops further sorting; it does not reorder existing
            ' items. That causes no harm here because Clear already emptied every list. If Sorted
            ' were left True from an earlier table call, the numbers would be ordered by text: 0,
            ' 1, 10, 100, 101 and so on, with 2 coming only after 199.
            cboSndSpdBrakeLoop.Sorted = False
            cboSndSpdBrakeEnd.Sorted = False
            cboSndSpdBrakeWind.Sorted = False
            cboSndOverSpeed1.Sorted = False
            cboSndOverSpeed2.Sorted = False
            cboSndGunStart.Sorted = False
            cboSndGunLoop.Sorted = False
            cboSndGunEnd.Sorted = False
            cboSndBBPullup.Sorted = False
            cboSndBBBingo.Sorted = False
            cboSndBBWarning.Sorted = False
            cboSndBBCaution.Sorted = False
            cboSndBBBeeps.Sorted = False
            cboSndBBChaffFlareLow.Sorted = False
            cboSndBBFlare.Sorted = False
            cboSndBBChaffFlare.Sorted = False
            cboSndBBChaffFlareOut.Sorted = False
            cboSndBBAltitude.Sorted = False
            cboSndBBLock.Sorted = False
            cboSndTouchDown.Sorted = False
            cboSndWheelBrakes.Sorted = False
            cboSndDragChute.Sorted = False
            cboSndLowSpeed.Sorted = False
            cboSndFlapStart.Sorted = False
            cboSndFlapLoop.Sorted = False
            cboSndFlapEnd.Sorted = False
            cboSndHookStart.Sorted = False
            cboSndHookLoop.Sorted = False
            cboSndHookEnd.Sorted = False
            cboSndGearCloseStart.Sorted = False
            cboSndGearCloseEnd.Sorted = False
            cboSndGearOpenStart.Sorted = False
            cboSndGearOpenEnd.Sorted = False
            cboSndGearLoop.Sorted = False
            cboSndCanopyOpenStart.Sorted = False
            cboSndCanopyOpenLoop.Sorted = False
            cboSndCanopyOpenEnd.Sorted = False
            cboSndCanopyCloseStart.Sorted = False
            cboSndCanopyCloseLoop.Sorted = False
            cboSndCanopyCloseEnd.Sorted = False
            cboSndWind.Sorted = False
            cboSndEject.Sorted = False
            cboSndBattery.Sorted = False
            cboSndRadioBuzz.Sorted = False
            cboSndJFSStart.Sorted = False
            cboSndJFSLoop.Sorted = False
            cboSndJFSEnd.Sorted = False
            cboSndJFSStartInt.Sorted = False
            cboSndJFSLoopInt.Sorted = False
            cboSndJFSendInt.Sorted = False
            ' 401 passes over fifty-one lists make 20451 Add calls. The items are boxed Integer
            ' values, not strings, so a list shows 37 as text while SelectedItem returns an
            ' Integer. Code reading a choice gets text from Text and a number from SelectedItem.
            For y = 0 To 400
                ' These numeric lists are built only when blnSoundTable is False. In that state
                ' every preview button click does nothing, so the preview handlers never turn a
                ' number from these lists into a file path.
                cboSndSpdBrakeStart.Items.Add(y)
                cboSndSpdBrakeLoop.Items.Add(y)
                cboSndSpdBrakeEnd.Items.Add(y)
                cboSndSpdBrakeWind.Items.Add(y)
                cboSndOverSpeed1.Items.Add(y)
                cboSndOverSpeed2.Items.Add(y)
                cboSndGunStart.Items.Add(y)
                cboSndGunLoop.Items.Add(y)
                cboSndGunEnd.Items.Add(y)
                cboSndBBPullup.Items.Add(y)
                cboSndBBBingo.Items.Add(y)
                cboSndBBWarning.Items.Add(y)
                cboSndBBCaution.Items.Add(y)
                cboSndBBBeeps.Items.Add(y)
                cboSndBBChaffFlareLow.Items.Add(y)
                cboSndBBFlare.Items.Add(y)
                cboSndBBChaffFlare.Items.Add(y)
                cboSndBBChaffFlareOut.Items.Add(y)
                cboSndBBAltitude.Items.Add(y)
                cboSndBBLock.Items.Add(y)
                cboSndTouchDown.Items.Add(y)
                cboSndWheelBrakes.Items.Add(y)
                cboSndDragChute.Items.Add(y)
                cboSndLowSpeed.Items.Add(y)
                cboSndFlapStart.Items.Add(y)
                cboSndFlapLoop.Items.Add(y)
                cboSndFlapEnd.Items.Add(y)
                cboSndHookStart.Items.Add(y)
                cboSndHookLoop.Items.Add(y)
                cboSndHookEnd.Items.Add(y)
                cboSndGearCloseStart.Items.Add(y)
                cboSndGearCloseEnd.Items.Add(y)
                cboSndGearOpenStart.Items.Add(y)
                cboSndGearOpenEnd.Items.Add(y)
                cboSndGearLoop.Items.Add(y)
                cboSndCanopyOpenStart.Items.Add(y)
                cboSndCanopyOpenLoop.Items.Add(y)
                cboSndCanopyOpenEnd.Items.Add(y)
                cboSndCanopyCloseStart.Items.Add(y)
                cboSndCanopyCloseLoop.Items.Add(y)
                cboSndCanopyCloseEnd.Items.Add(y)
                cboSndWind.Items.Add(y)
                cboSndEject.Items.Add(y)
                cboSndBattery.Items.Add(y)
                cboSndRadioBuzz.Items.Add(y)
                cboSndJFSStart.Items.Add(y)
                cboSndJFSLoop.Items.Add(y)
                cboSndJFSEnd.Items.Add(y)
                cboSndJFSStartInt.Items.Add(y)
                cboSndJFSLoopInt.Items.Add(y)
                ' This is the last of the fifty-one lists. Here each position holds its own
                ' number, so index and value agree, unlike in the sorted table branch.
                cboSndJFSendInt.Items.Add(y)
            Next y
        End If
    End Sub
End Class
