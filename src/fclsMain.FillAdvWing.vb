Option Strict On

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "Advanced Wing Aero Tab Buttons"
    'Fill advanced wing Cl datagridview with values from acf file
    Private Sub FillAdvWingCl()

        Dim i As Integer, j As Integer
        dgvAdvWingCl.Rows.Clear()
        ' Column 0 holds Mach and column 1 the graph, so alpha i sits at column i + 2; ten alphas
        ' give twelve columns.
        dgvAdvWingCl.ColumnCount = (AdvWingNrAlpha + 2)
        dgvAdvWingCl.Columns(0).Name = ""
        dgvAdvWingCl.Columns(0).Width = 30
        'first column is to draw a graph into
        dgvAdvWingCl.Columns(1).Name = "Graph"
        dgvAdvWingCl.Columns(1).Width = 40
        ' Freezing column 1 also freezes column 0, keeping Mach and graph visible while scrolling.
        dgvAdvWingCl.Columns(1).Frozen = True

        For i = 0 To AdvWingNrAlpha - 1
            dgvAdvWingCl.Columns(i + 2).Name = CStr(AdvWingAlpha(i))
            dgvAdvWingCl.Columns(i + 2).Width = 60
        Next i

        For i = 0 To AdvWingNrMach - 1
            ' Only the first two cells are set here; the coefficient cells are filled below.
            dgvAdvWingCl.Rows.Add(AdvWingMach(i), 1) 'These are dummy values to fill in the first two columns, the Mach column and the column to draw the graph
        Next i

        'Now add the values from the arrays into the datagridview in the related cells
        For i = 0 To AdvWingNrMach - 1
            For j = 0 To AdvWingNrAlpha - 1
                dgvAdvWingCl.CurrentCell = dgvAdvWingCl.Item(j + 2, i)
                dgvAdvWingCl.CurrentCell.Value = AdvWingCl(i, j)
            Next j
        Next i

        ' Needs at least one Mach row and one alpha, or this cell does not exist.
        dgvAdvWingCl.CurrentCell = dgvAdvWingCl.Item(2, 0)

    End Sub

    ''' <summary>
    ''' Same layout as FillAdvWingCl; keep both in step.
    ''' </summary>
    Private Sub FillAdvWingCd()

        Dim i As Integer, j As Integer
        dgvAdvWingCd.Rows.Clear()
        dgvAdvWingCd.ColumnCount = (AdvWingNrAlpha + 2)
        dgvAdvWingCd.Columns(0).Name = ""
        dgvAdvWingCd.Columns(0).Width = 30
        'first column is to draw a graph into
        dgvAdvWingCd.Columns(1).Name = "Graph"
        dgvAdvWingCd.Columns(1).Width = 40
        dgvAdvWingCd.Columns(1).Frozen = True

        For i = 0 To AdvWingNrAlpha - 1
            dgvAdvWingCd.Columns(i + 2).Name = CStr(AdvWingAlpha(i))
            dgvAdvWingCd.Columns(i + 2).Width = 60
        Next i

        For i = 0 To AdvWingNrMach - 1
            dgvAdvWingCd.Rows.Add(AdvWingMach(i), 1) 'These are dummy values to fill in the first two columns, the Mach column and the column to draw the graph
        Next i

        'Now add the values from the arrays into the datagridview in the related cells
        For i = 0 To AdvWingNrMach - 1
            For j = 0 To AdvWingNrAlpha - 1
                dgvAdvWingCd.CurrentCell = dgvAdvWingCd.Item(j + 2, i)
                dgvAdvWingCd.CurrentCell.Value = AdvWingCd(i, j)
            Next j
        Next i

        dgvAdvWingCd.CurrentCell = dgvAdvWingCd.Item(2, 0)

    End Sub

#End Region

End Class
