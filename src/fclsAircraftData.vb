''' <summary>
''' Shows the aircraft definition in fclsMain.SimACDefEntries chosen by fclsMain.SelAcft and lets
''' the user open the IR or radar editor for each of its five sensor slots. On load, getComboNr
''' turns each slot's stored sensor type into a combo-box position. SetButton then turns that
''' position into the slot button's caption. Each slot's click handler branches on that caption and
''' checks the typed index with IsIndex. It stores the index in fclsMain.SelIR or fclsMain.SelRad
''' before creating a modal editor; invalid text is replaced by the stored index and no editor
''' opens.
''' </summary>
Public Class fclsAircraftData

    Private Sub fclsAircraftData_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Every read below indexes SimACDefEntries with SelAcft, so SelAcft must be a valid index
        ' before the form loads; for SelAcft 12 the name box shows "Aircraft 12".
        txtName.Text = "Aircraft " & fclsMain.SelAcft
        txtCombatC.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).combatClass
        ' Shows the airframe's entry in arrAcList followed by its index in parentheses, so index 3
        ' gives that entry's text plus " (3)".
        txtAirframe.Text = fclsMain.arrAcList(fclsMain.SimACDefEntries(fclsMain.SelAcft).airframeIdx) & " (" & fclsMain.SimACDefEntries(fclsMain.SelAcft).airframeIdx & ")"
        txtIRind.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).signatureIdx

        'Sensors
        cboSen1.SelectedIndex = getComboNr(fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorType(0))
        ' Slot i reads sensorType(i-1); a type outside -1 to 6 makes getComboNr return -1, which
        ' leaves that combo box with no selection.
        cboSen2.SelectedIndex = getComboNr(fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorType(1))
        cboSen3.SelectedIndex = getComboNr(fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorType(2))
        cboSen4.SelectedIndex = getComboNr(fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorType(3))
        cboSen5.SelectedIndex = getComboNr(fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorType(4))

        ' SetButton gets the combo position just set, not the raw type: type 1 gives position 3
        ' and caption "Radar", type 4 gives position 0 and caption "Sind1" for slot 1, and an
        ' unknown type gives -1 and an empty caption.
        btnSind1.Text = SetButton(1, cboSen1.SelectedIndex)
        btnSind2.Text = SetButton(2, cboSen2.SelectedIndex)
        btnSind3.Text = SetButton(3, cboSen3.SelectedIndex)
        btnSind4.Text = SetButton(4, cboSen4.SelectedIndex)
        btnSind5.Text = SetButton(5, cboSen5.SelectedIndex)

        ' These stored indices are the same values the click handlers put back when the user types
        ' an invalid index.
        txtSind1.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(0)
        txtSind2.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(1)
        txtSind3.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(2)
        txtSind4.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(3)
        txtSind5.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(4)
    End Sub

    ''' <summary>
    ''' Maps a stored sensor type to a combo position. Types 0, 1, 2 and 3 go to the odd positions
    ''' 1, 3, 5 and 7, which SetButton captions IRST, Radar, RWR and VSD. Types -1, 4, 5 and 6 go to
    ''' the even positions 2, 0, 4 and 6, which get a "Sind" caption.
    ''' </summary>
    Private Function getComboNr(Nr As Integer) As Integer
        Dim Nrc As Integer = -1
        Select Case Nr
            Case -1
                Nrc = 2
            Case 0
                Nrc = 1
            Case 1
                Nrc = 3
            Case 2
                Nrc = 5
            Case 3
                Nrc = 7
            Case 4
                Nrc = 0
            Case 5
                Nrc = 4
            Case 6
                Nrc = 6
        End Select
        ' Any type not listed leaves Nrc at -1.
        Return Nrc
    End Function
    ''' <summary>
    ''' Builds a slot button caption from the slot number CBO (1 to 5) and a combo position Nr. Odd
    ''' positions 1 to 7 give the same sensor name for every slot. Even positions 0 to 6 give "Sind"
    ''' plus the slot number, for example slot 4 at position 2 gives "Sind4". No click handler
    ''' branch matches a "Sind" caption, so clicking such a button does nothing.
    ''' </summary>
    Public Function SetButton(CBO As Integer, Nr As Integer) As String
        Select Case Nr
            Case 0
                If CBO = 1 Then
                    Return "Sind1"
                ElseIf CBO = 2 Then
                    Return "Sind2"
                ElseIf CBO = 3 Then
                    Return "Sind3"
                ElseIf CBO = 4 Then
                    Return "Sind4"
                ElseIf CBO = 5 Then
                    Return "Sind5"
                End If
            Case 1
                Return "IRST"
            Case 2
                If CBO = 1 Then
                    Return "Sind1"
                ElseIf CBO = 2 Then
                    Return "Sind2"
                ElseIf CBO = 3 Then
                    Return "Sind3"
                ElseIf CBO = 4 Then
                    Return "Sind4"
                ElseIf CBO = 5 Then
                    Return "Sind5"
                End If
            Case 3
                Return "Radar"
            Case 4
                If CBO = 1 Then
                    Return "Sind1"
                ElseIf CBO = 2 Then
                    Return "Sind2"
                ElseIf CBO = 3 Then
                    Return "Sind3"
                ElseIf CBO = 4 Then
                    Return "Sind4"
                ElseIf CBO = 5 Then
                    Return "Sind5"
                End If
            Case 5
                Return "RWR"
            Case 6
                If CBO = 1 Then
                    Return "Sind1"
                ElseIf CBO = 2 Then
                    Return "Sind2"
                ElseIf CBO = 3 Then
                    Return "Sind3"
                ElseIf CBO = 4 Then
                    Return "Sind4"
                ElseIf CBO = 5 Then
                    Return "Sind5"
                End If
            Case 7
                Return "VSD"
            ' Covers -1 from getComboNr and any position above 7.
            Case Else
                Return ""

        End Select
        ' Reached only for an even position with a slot number outside 1 to 5, where no ElseIf
        ' branch returns.
        Return ""
    End Function


    ''' <summary>
    ''' Returns True when the text is numeric and its rounded value fits in an Integer, so the CInt
    ''' calls in the click handlers cannot overflow. Math.Round rounds halves to even like CInt, so
    ''' this check judges the value CInt will produce: 2147483647.4 rounds to 2147483647 and passes,
    ''' while 2147483647.5 rounds to 2147483648 and fails.
    ''' </summary>
    Private Function IsIndex(text As String) As Boolean
        If Not IsNumeric(text) Then Return False
        Dim v As Double = Math.Round(CDbl(text))
        Return v >= Integer.MinValue AndAlso v <= Integer.MaxValue
    End Function

    ''' <summary>
    ''' Closes the form without changing the SimACDefEntries record.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Slot 1 handler; the other four repeat this pattern with their own text box and sensorIdx
    ''' element. An empty or "Sind" caption matches no branch, so the click has no effect.
    ''' </summary>
    Private Sub btnSind1_Click(sender As Object, e As EventArgs) Handles btnSind1.Click

        If btnSind1.Text = "IRST" Then
            ' IsNumeric also accepts decimals and large values. CInt rounds decimals to the
            ' nearest even integer, so 2.5 becomes 2; values outside the Integer range after
            ' rounding are treated like non-numeric text.
            If IsIndex(txtSind1.Text) Then
                ' The typed index only sets the shared selection; this handler does not write it
                ' back into the record's sensorIdx.
                fclsMain.SelIR = CInt(txtSind1.Text)
            Else
                ' Puts back element 0, the slot 1 index, and leaves before the dialog is created,
                ' so SelIR keeps its previous value.
                txtSind1.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(0)
                Exit Sub
            End If
            ' Created only after SelIR is set, so the selection is in place before the IR editor
            ' exists.
            Dim fd As FlightModelManager.fclsIRData = New FlightModelManager.fclsIRData()  'neuen Dialog instanzieren
            fd.StartPosition = FormStartPosition.CenterParent

            fd.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
            ' after the modal call returns.
            fd.Dispose()
        ElseIf btnSind1.Text = "Radar" Then
            If IsIndex(txtSind1.Text) Then
                ' The radar editor reads its record from fclsMain.SelRad.
                fclsMain.SelRad = CInt(txtSind1.Text)
            Else
                txtSind1.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(0)
                Exit Sub
            End If
            ' Created only after SelRad holds the validated index.
            Dim fd As FlightModelManager.fclsRadar = New FlightModelManager.fclsRadar()  'neuen Dialog instanzieren
            fd.StartPosition = FormStartPosition.CenterParent

            fd.ShowDialog()
            fd.Dispose()
        ElseIf btnSind1.Text = "VSD" Then
            ' The VSD and RWR branches store the typed index in SelIR, the same field the IRST
            ' branch uses, and open no dialog.
            If IsIndex(txtSind1.Text) Then
                fclsMain.SelIR = CInt(txtSind1.Text)
            Else
                txtSind1.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(0)
                Exit Sub
            End If

        ElseIf btnSind1.Text = "RWR" Then
            If IsIndex(txtSind1.Text) Then
                fclsMain.SelIR = CInt(txtSind1.Text)
            Else
                txtSind1.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(0)
                Exit Sub
            End If

        End If
    End Sub

    ''' <summary>
    ''' Slot 2: txtSind2 with sensorIdx(1) as the fallback value.
    ''' </summary>
    Private Sub btnSind2_Click(sender As Object, e As EventArgs) Handles btnSind2.Click
        If btnSind2.Text = "IRST" Then
            If IsIndex(txtSind2.Text) Then
                fclsMain.SelIR = CInt(txtSind2.Text)
            Else
                txtSind2.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(1)
                Exit Sub
            End If
            Dim fd As FlightModelManager.fclsIRData = New FlightModelManager.fclsIRData()  'neuen Dialog instanzieren
            fd.StartPosition = FormStartPosition.CenterParent

            fd.ShowDialog()
            fd.Dispose()
        ElseIf btnSind2.Text = "Radar" Then
            If IsIndex(txtSind2.Text) Then
                fclsMain.SelRad = CInt(txtSind2.Text)
            Else
                txtSind2.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(1)
                Exit Sub
            End If
            Dim fd As FlightModelManager.fclsRadar = New FlightModelManager.fclsRadar()  'neuen Dialog instanzieren
            fd.StartPosition = FormStartPosition.CenterParent

            fd.ShowDialog()
            fd.Dispose()
        ElseIf btnSind2.Text = "VSD" Then
            If IsIndex(txtSind2.Text) Then
                fclsMain.SelIR = CInt(txtSind2.Text)
            Else
                txtSind2.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(1)
                Exit Sub
            End If
        ElseIf btnSind2.Text = "RWR" Then
            If IsIndex(txtSind2.Text) Then
                fclsMain.SelIR = CInt(txtSind2.Text)
            Else
                txtSind2.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(1)
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' Slot 3: txtSind3 with sensorIdx(2) as the fallback value.
    ''' </summary>
    Private Sub btnSind3_Click(sender As Object, e As EventArgs) Handles btnSind3.Click
        If btnSind3.Text = "IRST" Then
            If IsIndex(txtSind3.Text) Then
                fclsMain.SelIR = CInt(txtSind3.Text)
            Else
                txtSind3.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(2)
                Exit Sub
            End If
            Dim fd As FlightModelManager.fclsIRData = New FlightModelManager.fclsIRData()  'neuen Dialog instanzieren
            fd.StartPosition = FormStartPosition.CenterParent

            fd.ShowDialog()
            fd.Dispose()
        ElseIf btnSind3.Text = "Radar" Then
            If IsIndex(txtSind3.Text) Then
                fclsMain.SelRad = CInt(txtSind3.Text)
            Else
                txtSind3.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(2)
                Exit Sub
            End If
            Dim fd As FlightModelManager.fclsRadar = New FlightModelManager.fclsRadar()  'neuen Dialog instanzieren
            fd.StartPosition = FormStartPosition.CenterParent

            fd.ShowDialog()
            fd.Dispose()
        ElseIf btnSind3.Text = "VSD" Then
            If IsIndex(txtSind3.Text) Then
                fclsMain.SelIR = CInt(txtSind3.Text)
            Else
                txtSind3.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(2)
                Exit Sub
            End If

        ElseIf btnSind3.Text = "RWR" Then
            If IsIndex(txtSind3.Text) Then
                fclsMain.SelIR = CInt(txtSind3.Text)
            Else
                txtSind3.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(2)
                Exit Sub
            End If

        End If
    End Sub

    ''' <summary>
    ''' Slot 4: txtSind4 with sensorIdx(3) as the fallback value.
    ''' </summary>
    Private Sub btnSind4_Click(sender As Object, e As EventArgs) Handles btnSind4.Click
        If btnSind4.Text = "IRST" Then
            If IsIndex(txtSind4.Text) Then
                fclsMain.SelIR = CInt(txtSind4.Text)
            Else
                txtSind4.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(3)
                Exit Sub
            End If
            Dim fd As FlightModelManager.fclsIRData = New FlightModelManager.fclsIRData()  'neuen Dialog instanzieren
            fd.StartPosition = FormStartPosition.CenterParent
            fd.ShowDialog()
            fd.Dispose()
        ElseIf btnSind4.Text = "Radar" Then
            If IsIndex(txtSind4.Text) Then
                fclsMain.SelRad = CInt(txtSind4.Text)
            Else

                txtSind4.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(3)
                Exit Sub
            End If
            Dim fd As FlightModelManager.fclsRadar = New FlightModelManager.fclsRadar()  'neuen Dialog instanzieren
            fd.StartPosition = FormStartPosition.CenterParent

            fd.ShowDialog()
            fd.Dispose()
        ElseIf btnSind4.Text = "VSD" Then
            If IsIndex(txtSind4.Text) Then
                fclsMain.SelIR = CInt(txtSind4.Text)
            Else
                txtSind4.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(3)
                Exit Sub
            End If
        ElseIf btnSind4.Text = "RWR" Then
            If IsIndex(txtSind4.Text) Then
                fclsMain.SelIR = CInt(txtSind4.Text)
            Else
                txtSind4.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(3)
                Exit Sub
            End If

        End If
    End Sub

    ''' <summary>
    ''' Slot 5: txtSind5 with sensorIdx(4) as the fallback value.
    ''' </summary>
    Private Sub btnSind5_Click(sender As Object, e As EventArgs) Handles btnSind5.Click
        If btnSind5.Text = "IRST" Then
            If IsIndex(txtSind5.Text) Then
                fclsMain.SelIR = CInt(txtSind5.Text)
            Else
                txtSind5.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(4)
                Exit Sub
            End If
            Dim fd As FlightModelManager.fclsIRData = New FlightModelManager.fclsIRData()  'neuen Dialog instanzieren
            fd.StartPosition = FormStartPosition.CenterParent

            fd.ShowDialog()
            fd.Dispose()
        ElseIf btnSind5.Text = "Radar" Then
            If IsIndex(txtSind5.Text) Then
                fclsMain.SelRad = CInt(txtSind5.Text)
            Else

                txtSind5.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(4)
                Exit Sub
            End If
            Dim fd As FlightModelManager.fclsRadar = New FlightModelManager.fclsRadar()  'neuen Dialog instanzieren
            fd.StartPosition = FormStartPosition.CenterParent

            fd.ShowDialog()
            fd.Dispose()
        ElseIf btnSind5.Text = "VSD" Then
            If IsIndex(txtSind5.Text) Then
                fclsMain.SelIR = CInt(txtSind5.Text)
            Else
                txtSind5.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(4)
                Exit Sub
            End If

        ElseIf btnSind5.Text = "RWR" Then
            If IsIndex(txtSind5.Text) Then
                fclsMain.SelIR = CInt(txtSind5.Text)
            Else
                txtSind5.Text = fclsMain.SimACDefEntries(fclsMain.SelAcft).sensorIdx(4)
                Exit Sub
            End If

        End If
    End Sub
End Class
