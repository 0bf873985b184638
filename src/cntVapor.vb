''' <summary>
''' Holds a list of vapor records as signed numeric text in tblVapor and shows them in the grid
''' dgvVapor, one row per record, with a 1-based number in column 0 and the 19 fields in structure
''' order after it. Double-clicking a row reads it back as Single values into a fclsVapor dialog. On
''' OK the values are written into tblVapor as signed strings; on Yes the record is deleted. The
''' numNrVapor spinner shows the record count, and clicking it above that count appends a zeroed
''' record. After every change the grid is rebuilt from tblVapor by FillVaporData.
''' </summary>
Public Class cntVapor
    ''' <summary>
    ''' Every field holds a number as text with an explicit sign, such as "+1.50" or "-0.25". The
    ''' double-click handler parses these back with CSng, so a field that is not numeric stops the
    ''' dialog from opening for that row.
    ''' </summary>
    Public Structure Vapor
        Public StartX As String
        Public StartY As String
        Public StartZ As String
        Public EndX As String
        Public EndY As String
        Public EndZ As String
        Public Init As String
        Public Growth As String
        Public RandPos As String
        Public T1 As String
        Public A1 As String
        Public T2 As String
        Public A2 As String
        Public T3 As String
        Public A3 As String
        Public T4 As String
        Public A4 As String
        Public Level As String
        Public PSID As String
    End Structure

    ''' <summary>
    ''' Nothing until the first AddVapor and again after ClearVapor. Index i maps to grid row i and
    ''' record number i + 1.
    ''' </summary>
    Public tblVapor() As Vapor


    ''' <summary>
    ''' Clears the array, the grid and the spinner at once, with no confirmation step.
    ''' </summary>
    Private Sub btnDeleteAll_Click(sender As System.Object, e As System.EventArgs) Handles btnDeleteAll.Click
        ClearVapor()
    End Sub

    Private Sub cntVapor_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Rebuilds every grid row from tblVapor and then sets the spinner to the row count. For
    ''' example, three records give rows numbered 1, 2 and 3 and a spinner value of 3. tblVapor must
    ''' not be Nothing here, because its Length is read.
    ''' </summary>
    Public Sub FillVaporData()
        Dim l As Integer


        dgvVapor.Rows.Clear()
        For l = 0 To tblVapor.Length - 1
            dgvVapor.Rows.Add(l + 1, tblVapor(l).StartX, tblVapor(l).StartY, tblVapor(l).StartZ, tblVapor(l).EndX, tblVapor(l).EndY, tblVapor(l).EndZ, tblVapor(l).Init, tblVapor(l).Growth, tblVapor(l).RandPos, tblVapor(l).T1, tblVapor(l).A1, tblVapor(l).T2, tblVapor(l).A2, tblVapor(l).T3, tblVapor(l).A3, tblVapor(l).T4, tblVapor(l).A4, tblVapor(l).Level, tblVapor(l).PSID)
        Next l

        numNrVapor.Value = dgvVapor.RowCount

    End Sub

    Private Sub dgvVapor_DoubleClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles dgvVapor.DoubleClick

        Dim colInstance As Integer, rowInstance As Integer
        Dim nr As Integer
        Dim startX As Single, startY As Single, startZ As Single, endX As Single, endY As Single, endZ As Single, init As Single, growth As Single, randpos As Single, T1 As Single, A1 As Single, T2 As Single, A2 As Single, T3 As Single, A3 As Single, T4 As Single, A4 As Single, level As Single, PSID As Single
        ' Finds what lies under the mouse position, so only a hit on a cell changes the selection.
        Dim dgvhit As DataGridView.HitTestInfo = sender.HitTest(e.X, e.Y)
        colInstance = -1
        rowInstance = -1

        If e.Button = MouseButtons.Left Then

            Dim slctInstance As Integer = -1

            'Siehe das Beispiel in MouseEventArgs. Es wird hier automatisch die 
            'gewünschte Zeile selektiert. Geht auch ohne diese drei Zeilen. Aber so 
            'bleibt der Look konstant (ist also eine reine Kosmetikfrage).

            If dgvhit.Type = DataGridViewHitTestType.Cell Then
                ' The selection is only reset when the hit row is not already selected, so an
                ' existing selection on that row is left alone.
                If Not dgvVapor.Rows(dgvhit.RowIndex).Selected Then
                    dgvVapor.ClearSelection()
                    dgvVapor.Rows(dgvhit.RowIndex).Selected = True
                End If
            End If

            'Jetzt den eigentlichen Wert aus dem CurrentCell auslesen. Arbeitet im
            'Gegensatz zu den Ansätzen, die ein Control verwenden, jetzt nur mehr
            'mit gebundenen Werten.


            Try
                ' The row that gets edited comes from CurrentCell, not from the hit test above.
                colInstance = dgvVapor.CurrentCell.ColumnIndex
                rowInstance = dgvVapor.CurrentCell.RowIndex

                ' Column 0 holds the 1-based Nr. If any read in this block throws, for example
                ' when there is no current cell or a stored value is not a number, slctInstance
                ' is -1 and no dialog opens.
                dgvVapor.CurrentCell = dgvVapor.Item(0, rowInstance)
                ' Nr values start at 1, so any row whose reads all succeed leaves slctInstance
                ' different from -1.
                slctInstance = dgvVapor.CurrentCell.Value
                nr = dgvVapor.Item(0, rowInstance).Value
                ' CSng parses the signed grid text, for example "+1.50" to 1.5 and "-0.25" to
                ' -0.25, using the current culture's number format.
                startX = CSng(dgvVapor.Item(1, rowInstance).Value)
                startY = CSng(dgvVapor.Item(2, rowInstance).Value)
                startZ = CSng(dgvVapor.Item(3, rowInstance).Value)
                endX = CSng(dgvVapor.Item(4, rowInstance).Value)
                endY = CSng(dgvVapor.Item(5, rowInstance).Value)
                endZ = CSng(dgvVapor.Item(6, rowInstance).Value)
                init = CSng(dgvVapor.Item(7, rowInstance).Value)
                growth = CSng(dgvVapor.Item(8, rowInstance).Value)
                randpos = CSng(dgvVapor.Item(9, rowInstance).Value)
                T1 = CSng(dgvVapor.Item(10, rowInstance).Value)
                A1 = CSng(dgvVapor.Item(11, rowInstance).Value)
                T2 = CSng(dgvVapor.Item(12, rowInstance).Value)
                A2 = CSng(dgvVapor.Item(13, rowInstance).Value)
                T3 = CSng(dgvVapor.Item(14, rowInstance).Value)
                A3 = CSng(dgvVapor.Item(15, rowInstance).Value)
                T4 = CSng(dgvVapor.Item(16, rowInstance).Value)
                A4 = CSng(dgvVapor.Item(17, rowInstance).Value)
                level = CSng(dgvVapor.Item(18, rowInstance).Value)
                PSID = CSng(dgvVapor.Item(19, rowInstance).Value)

            Catch ex As Exception
                slctInstance = -1
            End Try

            'Wenn mindestens ein Eintrag getroffen ist und wenn ...
            If slctInstance <> -1 Then

                Dim FrmVapor As New fclsVapor

                FrmVapor.Nr = nr
                FrmVapor.StartX = startX
                FrmVapor.StartY = startY
                FrmVapor.StartZ = startZ
                FrmVapor.EndX = endX
                FrmVapor.EndY = endY
                FrmVapor.EndZ = endZ
                FrmVapor.Init = init
                FrmVapor.Growth = growth
                FrmVapor.RandPos = randpos
                FrmVapor.T1 = T1
                FrmVapor.A1 = A1
                FrmVapor.T2 = T2
                FrmVapor.A2 = A2
                FrmVapor.T3 = T3
                FrmVapor.A3 = A3
                FrmVapor.T4 = T4
                FrmVapor.A4 = A4
                FrmVapor.Level = level
                FrmVapor.Psid = PSID
                ' The dialog receives the number of grid rows along with the values of the chosen
                ' record.
                FrmVapor.Maximum = dgvVapor.RowCount
                FrmVapor.StartPosition = FormStartPosition.CenterParent
                Dim result As DialogResult = FrmVapor.ShowDialog()

                If result = Windows.Forms.DialogResult.OK Then

                    ' On OK the Nr returned by the dialog picks the record to overwrite, not the
                    ' clicked row, so Nr 2 writes tblVapor(1). This assumes Nr lies between 1 and
                    ' the record count.
                    rowInstance = FrmVapor.Nr - 1
                    dgvVapor.Item(0, rowInstance).Value = FrmVapor.Nr

                    ' Non-negative values get an explicit "+", while negative ones keep the "-"
                    ' from Format: 1.5 gives "+1.50", -0.25 gives "-0.25" and 0 gives "+0.00".
                    ' Coordinates and the T/A pairs use two decimals, Init and RandPos three, and
                    ' Growth four.
                    If FrmVapor.StartX >= 0 Then
                        tblVapor(rowInstance).StartX = "+" & Format(FrmVapor.StartX, "#0.00")
                    Else
                        tblVapor(rowInstance).StartX = Format(FrmVapor.StartX, "#0.00")
                    End If
                    If FrmVapor.StartY >= 0 Then
                        tblVapor(rowInstance).StartY = "+" & Format(FrmVapor.StartY, "#0.00")
                    Else
                        tblVapor(rowInstance).StartY = Format(FrmVapor.StartY, "#0.00")
                    End If
                    If FrmVapor.StartZ >= 0 Then
                        tblVapor(rowInstance).StartZ = "+" & Format(FrmVapor.StartZ, "#0.00")
                    Else
                        tblVapor(rowInstance).StartZ = Format(FrmVapor.StartZ, "#0.00")
                    End If
                    If FrmVapor.EndX >= 0 Then
                        tblVapor(rowInstance).EndX = "+" & Format(FrmVapor.EndX, "#0.00")
                    Else
                        tblVapor(rowInstance).EndX = Format(FrmVapor.EndX, "#0.00")
                    End If
                    If FrmVapor.EndY >= 0 Then
                        tblVapor(rowInstance).EndY = "+" & Format(FrmVapor.EndY, "#0.00")
                    Else
                        tblVapor(rowInstance).EndY = Format(FrmVapor.EndY, "#0.00")
                    End If
                    If FrmVapor.EndZ >= 0 Then
                        tblVapor(rowInstance).EndZ = "+" & Format(FrmVapor.EndZ, "#0.00")
                    Else
                        tblVapor(rowInstance).EndZ = Format(FrmVapor.EndZ, "#0.00")
                    End If
                    If FrmVapor.Init >= 0 Then
                        tblVapor(rowInstance).Init = "+" & Format(FrmVapor.Init, "#0.000")
                    Else
                        tblVapor(rowInstance).Init = Format(FrmVapor.Init, "#0.000")
                    End If
                    If FrmVapor.Growth >= 0 Then
                        tblVapor(rowInstance).Growth = "+" & Format(FrmVapor.Growth, "#0.0000")
                    Else
                        tblVapor(rowInstance).Growth = Format(FrmVapor.Growth, "#0.0000")
                    End If
                    If FrmVapor.RandPos >= 0 Then
                        tblVapor(rowInstance).RandPos = "+" & Format(FrmVapor.RandPos, "#0.000")
                    Else
                        tblVapor(rowInstance).RandPos = Format(FrmVapor.RandPos, "#0.000")
                    End If
                    If FrmVapor.T1 >= 0 Then
                        tblVapor(rowInstance).T1 = "+" & Format(FrmVapor.T1, "#0.00")
                    Else
                        tblVapor(rowInstance).T1 = Format(FrmVapor.T1, "#0.00")
                    End If
                    If FrmVapor.A1 >= 0 Then
                        tblVapor(rowInstance).A1 = "+" & Format(FrmVapor.A1, "#0.00")
                    Else
                        tblVapor(rowInstance).A1 = Format(FrmVapor.A1, "#0.00")
                    End If
                    If FrmVapor.T2 >= 0 Then
                        tblVapor(rowInstance).T2 = "+" & Format(FrmVapor.T2, "#0.00")
                    Else
                        tblVapor(rowInstance).T2 = Format(FrmVapor.T2, "#0.00")
                    End If
                    If FrmVapor.A2 >= 0 Then
                        tblVapor(rowInstance).A2 = "+" & Format(FrmVapor.A2, "#0.00")
                    Else
                        tblVapor(rowInstance).A2 = Format(FrmVapor.A2, "#0.00")
                    End If
                    If FrmVapor.T3 >= 0 Then
                        tblVapor(rowInstance).T3 = "+" & Format(FrmVapor.T3, "#0.00")
                    Else
                        tblVapor(rowInstance).T3 = Format(FrmVapor.T3, "#0.00")
                    End If
                    If FrmVapor.A3 >= 0 Then
                        tblVapor(rowInstance).A3 = "+" & Format(FrmVapor.A3, "#0.00")
                    Else
                        tblVapor(rowInstance).A3 = Format(FrmVapor.A3, "#0.00")
                    End If
                    If FrmVapor.T4 >= 0 Then
                        tblVapor(rowInstance).T4 = "+" & Format(FrmVapor.T4, "#0.00")
                    Else
                        tblVapor(rowInstance).T4 = Format(FrmVapor.T4, "#0.00")
                    End If
                    If FrmVapor.A4 >= 0 Then
                        tblVapor(rowInstance).A4 = "+" & Format(FrmVapor.A4, "#0.00")
                    Else
                        tblVapor(rowInstance).A4 = Format(FrmVapor.A4, "#0.00")
                    End If
                    If FrmVapor.Level >= 0 Then
                        ' Level and PSID go through CStr with no fixed decimals, so 3 becomes "+3"
                        ' and -2.5 becomes "-2.5".
                        tblVapor(rowInstance).Level = "+" & CStr(FrmVapor.Level)
                    Else
                        tblVapor(rowInstance).Level = CStr(FrmVapor.Level)
                    End If

                    If FrmVapor.Psid >= 0 Then
                        tblVapor(rowInstance).PSID = "+" & CStr(FrmVapor.Psid)
                    Else
                        tblVapor(rowInstance).PSID = CStr(FrmVapor.Psid)
                    End If
                    ' The grid is rebuilt from the updated array, and the cursor then returns to
                    ' the edited record's number cell. A failure to place the cursor is ignored.
                    FillVaporData()
                    Try
                        dgvVapor.CurrentCell = dgvVapor.Item(0, rowInstance)

                    Catch ex As Exception

                    End Try
                ElseIf result = Windows.Forms.DialogResult.Yes Then

                    ' A Yes result removes the record with the dialog's Nr, and DeleteVapor then
                    ' rebuilds the grid itself.
                    DeleteVapor(FrmVapor.Nr)

                End If
                ' A form shown with ShowDialog is not disposed when it closes, so it is released
                ' here on every path.
                FrmVapor.Dispose()
            End If
        End If

    End Sub

    ''' <summary>
    ''' The spinner is disabled while the list is updated. A click that raises its value above the
    ''' record count appends exactly one record; otherwise nothing is added. Either way the value is
    ''' reset to the row count, so lowering the spinner never removes records. With 3 records,
    ''' stepping up to 4 adds one record and shows 4, while stepping down to 2 snaps back to 3.
    ''' </summary>
    Private Sub numNrVapor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numNrVapor.Click
        numNrVapor.Enabled = False
        If tblVapor IsNot Nothing Then
            If (numNrVapor.Value > tblVapor.Length) Then
                AddVapor()
            End If
        Else
            AddVapor()
        End If

        numNrVapor.Value = dgvVapor.RowCount
        numNrVapor.Enabled = True
    End Sub

    ''' <summary>
    ''' Grows tblVapor by one with ReDim Preserve, which keeps earlier records, and fills the new
    ''' one with "+0.00" in every field. A length of 3 becomes 4, with the new record at index 3 and
    ''' Nr 4. A Nothing array becomes a one-element array.
    ''' </summary>
    Private Sub AddVapor()
        Dim nrOfVapor As Integer

        If tblVapor Is Nothing Then
            nrOfVapor = 0
        Else
            nrOfVapor = tblVapor.Length
        End If


        ReDim Preserve tblVapor(nrOfVapor)
        tblVapor(nrOfVapor).StartX = "+0.00"
        tblVapor(nrOfVapor).StartY = "+0.00"
        tblVapor(nrOfVapor).StartZ = "+0.00"
        tblVapor(nrOfVapor).EndX = "+0.00"
        tblVapor(nrOfVapor).EndY = "+0.00"
        tblVapor(nrOfVapor).EndZ = "+0.00"
        tblVapor(nrOfVapor).Init = "+0.00"
        tblVapor(nrOfVapor).Growth = "+0.00"
        tblVapor(nrOfVapor).RandPos = "+0.00"
        tblVapor(nrOfVapor).T1 = "+0.00"
        tblVapor(nrOfVapor).A1 = "+0.00"
        tblVapor(nrOfVapor).T2 = "+0.00"
        tblVapor(nrOfVapor).A2 = "+0.00"
        tblVapor(nrOfVapor).T3 = "+0.00"
        tblVapor(nrOfVapor).A3 = "+0.00"
        tblVapor(nrOfVapor).T4 = "+0.00"
        tblVapor(nrOfVapor).A4 = "+0.00"
        tblVapor(nrOfVapor).Level = "+0.00"
        tblVapor(nrOfVapor).PSID = "+0.00"

        FillVaporData()

    End Sub

    ''' <summary>
    ''' Nr is 1-based. All records except index Nr - 1 are copied, in order, into tblTmp, which is
    ''' one shorter than tblVapor. With 4 records and Nr 3: ub is 3 and tblTmp has 3 slots, indices
    ''' 0 and 1 are copied directly, and index 3 moves to slot 2. Deleting the only record leaves an
    ''' empty array.
    ''' </summary>
    Private Sub DeleteVapor(ByVal Nr As Integer)
        Dim l, m, n As Integer
        Dim ub As Integer 'Upper Bound
        Dim tblTmp() As Vapor
        ub = tblVapor.Length - 1
        ReDim tblTmp(ub - 1)

        ' Nr 1 shifts every later record down by one. The other branch copies the part before the
        ' gap, then shifts the part after it.
        If Nr = 1 Then
            For l = 0 To ub - 1
                tblTmp(l) = tblVapor(l + 1)
            Next l
        Else
            For m = 0 To Nr - 2
                tblTmp(m) = tblVapor(m)
            Next m
            For n = Nr - 1 To tblTmp.Length - 1
                tblTmp(n) = tblVapor(n + 1)
            Next n
        End If

        ReDim Preserve tblVapor(tblVapor.Length - 2)
        ' tblVapor now points to the compacted copy, and the grid is rebuilt from it next.
        tblVapor = tblTmp

        FillVaporData()

        Try
            ' After a delete the cursor goes to the first row. If no rows are left, the lookup
            ' throws and the exception is ignored.
            dgvVapor.CurrentCell = dgvVapor.Item(0, 0)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Empties the grid, the spinner and tblVapor.
    ''' </summary>
    Public Sub ClearVapor()
        ' A Nothing array is treated by AddVapor and numNrVapor_Click as zero records, so the list
        ' can be refilled after clearing.
        tblVapor = Nothing
        dgvVapor.Rows.Clear()
        numNrVapor.Value = 0
    End Sub
End Class
