' Hosts the intake sound settings: PopulateSound fills five sound-ID dropdowns, and two up-down
' handlers keep the first row of two twelve-column chart grids consistent with a chosen count.
' Dropdown contents come either from the sound table held on fclsMain or, when blnSoundTable is
' False, from a fixed numeric range. Each grid stores its entries as column pairs, so count N owns
' columns 2N-2 and 2N-1. Each handler defaults that pair to 0 and blanks every column past it. The
' Load handler starts the RPM slider and RPM together, and SetToolTip copies current text box
' contents into their tooltips.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class cntSoundEngInt
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Designer-declared column objects; their numeric suffixes are neither contiguous nor ordered,
    ''' so they say nothing about where a column sits in either grid.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn110 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn111 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn112 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn113 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn114 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn115 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn116 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn117 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn118 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn119 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn120 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn197 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn198 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn199 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn200 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn201 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn202 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn203 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn204 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn121 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn122 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn123 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn124 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn125 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn126 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn127 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn128 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn129 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn130 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn131 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn132 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn189 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn190 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn191 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn192 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn193 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn194 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn195 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn196 As System.Windows.Forms.DataGridViewTextBoxColumn


    ''' <summary>
    ''' Sets both the slider and RPM to 70 so the stored value and the visible slider position agree
    ''' from the first display.
    ''' </summary>
    Private Sub cntSoundEngInt_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        trbRpm.Value = 70
        RPM = 70
    End Sub

#Region "Charting"
    ''' <summary>
    ''' Uses each text box's own text as its tooltip, so content too long for the box can still be
    ''' read on hover. The text is copied at call time, so this must run again after the boxes
    ''' change or the tooltips go stale.
    ''' </summary>
    Private Sub SetToolTip()
        ttpSoundInt.SetToolTip(txtSndInt, txtSndInt.Text)
        ttpSoundInt.SetToolTip(txtSndInt2, txtSndInt2.Text)
        ttpSoundInt.SetToolTip(txtSndInt3, txtSndInt3.Text)
        ttpSoundInt.SetToolTip(txtSndAbInt, txtSndAbInt.Text)
        ttpSoundInt.SetToolTip(txtSndAbInt2, txtSndAbInt2.Text)
    End Sub


    'populates sound setup and intake sound data in the other pages for definitions based in sounds.tbl

    Public Sub PopulateSound()
        Dim intCount As Integer

        ' All five lists are emptied first, so repeated calls rebuild rather than append duplicate
        ' entries.
        cboSndInt.Items.Clear()
        cboSndInt2.Items.Clear() '56p
        cboSndInt3.Items.Clear() '59p
        cboSndAbInt.Items.Clear()
        cboSndAbInt2.Items.Clear() '56p

        ' Two sources: the loaded sound table yields string entries, while the fallback yields
        ' Integer items. Code reading SelectedItem therefore gets a different type depending on
        ' which branch ran.
        If fclsMain.blnSoundTable Then
            ' "-1" is added as the first entry in every list, ahead of the table entries.
            cboSndInt.Items.Add("-1")
            cboSndInt2.Items.Add("-1")
            cboSndInt3.Items.Add("-1")
            cboSndAbInt.Items.Add("-1")
            cboSndAbInt2.Items.Add("-1")

            ' One entry per table element, in array order, taken through fclsMain.FirstWord.
            ' Repeated first words are added as repeated items, since nothing filters them.
            For intCount = 0 To fclsMain.arrF4sndtbl.Length() - 1
                cboSndInt.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(intCount)))
                cboSndInt2.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(intCount)))  '56p
                cboSndInt3.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(intCount)))  '59p
                cboSndAbInt.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(intCount)))
                cboSndAbInt2.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(intCount))) '56p
            Next

            ' Sorted is switched on only after all items are in, which re-sorts the whole list as
            ' text. For example, "100" lands before "20", and "-1" may not remain first.
            cboSndInt.Sorted = True
            cboSndInt2.Sorted = True    '56p
            cboSndInt3.Sorted = True    '59p
            cboSndAbInt.Sorted = True
            cboSndAbInt2.Sorted = True  '56p
        Else
            ' Sorting must be off before the integers go in. A list left Sorted from an earlier
            ' table-based call would otherwise order them as text, for example 10 before 2.
            cboSndInt.Sorted = False
            cboSndInt2.Sorted = False
            cboSndInt3.Sorted = False
            cboSndAbInt.Sorted = False
            cboSndAbInt2.Sorted = False
            ' The inclusive range -1 to 400 gives 402 items per list, so a stored ID above 400 has
            ' no matching entry here.
            For intCount = -1 To 400 'some mods have SID's in the 200's (NX mod nearly 400)
                cboSndInt.Items.Add(intCount)
                cboSndInt2.Items.Add(intCount)      '56p
                cboSndInt3.Items.Add(intCount)      '59p
                cboSndAbInt.Items.Add(intCount)
                cboSndAbInt2.Items.Add(intCount)     '56p
            Next

        End If
    End Sub

    ''' <summary>
    ''' Treats the up-down value as the number of used column pairs in row 0 of dgvSndIntChart. Only
    ''' that row is touched.
    ''' </summary>
    Private Sub numSndIntChart_ValueChanged(sender As Object, e As System.EventArgs) Handles numSndIntChart.ValueChanged
        ' The Decimal value is converted implicitly to the label's text.
        lblSndIntChartVal.Text = numSndIntChart.Value

        ' Only 0 through 6 have a case. Any other value updates the label and leaves the grid
        ' unchanged.
        Select Case numSndIntChart.Value
            ' A count of 0 blanks all twelve columns.
            Case 0
                dgvSndIntChart(0, 0).Value = ""
                dgvSndIntChart(1, 0).Value = ""
                dgvSndIntChart(2, 0).Value = ""
                dgvSndIntChart(3, 0).Value = ""
                dgvSndIntChart(4, 0).Value = ""
                dgvSndIntChart(5, 0).Value = ""
                dgvSndIntChart(6, 0).Value = ""
                dgvSndIntChart(7, 0).Value = ""
                dgvSndIntChart(8, 0).Value = ""
                dgvSndIntChart(9, 0).Value = ""
                dgvSndIntChart(10, 0).Value = ""
                dgvSndIntChart(11, 0).Value = ""
            ' Count 1 owns columns 0 and 1. Each case only defaults its own pair, so columns of
            ' lower pairs keep whatever they already hold.
            Case 1
                ' With this late-bound comparison a cell holding "" also equals Nothing. A pair
                ' blanked by an earlier lower count is therefore refilled with 0 here, while an
                ' existing number is kept.
                If dgvSndIntChart(0, 0).Value = Nothing Then dgvSndIntChart(0, 0).Value = 0
                If dgvSndIntChart(1, 0).Value = Nothing Then dgvSndIntChart(1, 0).Value = 0

                ' Every column past the active pairs is cleared to an empty string rather than
                ' Nothing.
                dgvSndIntChart(2, 0).Value = ""
                dgvSndIntChart(3, 0).Value = ""
                dgvSndIntChart(4, 0).Value = ""
                dgvSndIntChart(5, 0).Value = ""
                dgvSndIntChart(6, 0).Value = ""
                dgvSndIntChart(7, 0).Value = ""
                dgvSndIntChart(8, 0).Value = ""
                dgvSndIntChart(9, 0).Value = ""
                dgvSndIntChart(10, 0).Value = ""
                dgvSndIntChart(11, 0).Value = ""
            ' Worked case: stepping from 1 to 2 sets columns 2 and 3 to 0 if they are blank, then
            ' clears columns 4 through 11.
            Case 2
                If dgvSndIntChart(2, 0).Value = Nothing Then dgvSndIntChart(2, 0).Value = 0
                If dgvSndIntChart(3, 0).Value = Nothing Then dgvSndIntChart(3, 0).Value = 0

                dgvSndIntChart(4, 0).Value = ""
                dgvSndIntChart(5, 0).Value = ""
                dgvSndIntChart(6, 0).Value = ""
                dgvSndIntChart(7, 0).Value = ""
                dgvSndIntChart(8, 0).Value = ""
                dgvSndIntChart(9, 0).Value = ""
                dgvSndIntChart(10, 0).Value = ""
                dgvSndIntChart(11, 0).Value = ""
            Case 3
                If dgvSndIntChart(4, 0).Value = Nothing Then dgvSndIntChart(4, 0).Value = 0
                If dgvSndIntChart(5, 0).Value = Nothing Then dgvSndIntChart(5, 0).Value = 0

                dgvSndIntChart(6, 0).Value = ""
                dgvSndIntChart(7, 0).Value = ""
                dgvSndIntChart(8, 0).Value = ""
                dgvSndIntChart(9, 0).Value = ""
                dgvSndIntChart(10, 0).Value = ""
                dgvSndIntChart(11, 0).Value = ""
            ' Count 4 owns columns 6 and 7 and clears 8 through 11.
            Case 4
                If dgvSndIntChart(6, 0).Value = Nothing Then dgvSndIntChart(6, 0).Value = 0
                If dgvSndIntChart(7, 0).Value = Nothing Then dgvSndIntChart(7, 0).Value = 0

                dgvSndIntChart(8, 0).Value = ""
                dgvSndIntChart(9, 0).Value = ""
                dgvSndIntChart(10, 0).Value = ""
                dgvSndIntChart(11, 0).Value = ""
            Case 5
                If dgvSndIntChart(8, 0).Value = Nothing Then dgvSndIntChart(8, 0).Value = 0
                If dgvSndIntChart(9, 0).Value = Nothing Then dgvSndIntChart(9, 0).Value = 0

                dgvSndIntChart(10, 0).Value = ""
                dgvSndIntChart(11, 0).Value = ""

            ' The top count uses the last pair, columns 10 and 11, so there is nothing after it to
            ' clear.
            Case 6
                If dgvSndIntChart(10, 0).Value = Nothing Then dgvSndIntChart(10, 0).Value = 0
                If dgvSndIntChart(11, 0).Value = Nothing Then dgvSndIntChart(11, 0).Value = 0

        End Select
    End Sub

    ''' <summary>
    ''' Same scheme as numSndIntChart_ValueChanged, applied to row 0 of dgvSndIntPitchChart. The two
    ''' grids and their counts are independent, so one chart can hold more pairs than the other.
    ''' </summary>
    Private Sub numSndIntPitchChart_ValueChanged(sender As Object, e As System.EventArgs) Handles numSndIntPitchChart.ValueChanged
        lblSndIntPitchChartVal.Text = numSndIntPitchChart.Value
        ' Values outside 0 through 6 match no case and only the label changes.
        Select Case numSndIntPitchChart.Value
            ' Zero clears every column of the pitch grid's first row.
            Case 0
                dgvSndIntPitchChart(0, 0).Value = ""
                dgvSndIntPitchChart(1, 0).Value = ""
                dgvSndIntPitchChart(2, 0).Value = ""
                dgvSndIntPitchChart(3, 0).Value = ""
                dgvSndIntPitchChart(4, 0).Value = ""
                dgvSndIntPitchChart(5, 0).Value = ""
                dgvSndIntPitchChart(6, 0).Value = ""
                dgvSndIntPitchChart(7, 0).Value = ""
                dgvSndIntPitchChart(8, 0).Value = ""
                dgvSndIntPitchChart(9, 0).Value = ""
                dgvSndIntPitchChart(10, 0).Value = ""
                dgvSndIntPitchChart(11, 0).Value = ""
            Case 1
                ' Blank or "" cells of pair 1 become 0, and existing values are kept.
                If dgvSndIntPitchChart(0, 0).Value = Nothing Then dgvSndIntPitchChart(0, 0).Value = 0
                If dgvSndIntPitchChart(1, 0).Value = Nothing Then dgvSndIntPitchChart(1, 0).Value = 0

                dgvSndIntPitchChart(2, 0).Value = ""
                dgvSndIntPitchChart(3, 0).Value = ""
                dgvSndIntPitchChart(4, 0).Value = ""
                dgvSndIntPitchChart(5, 0).Value = ""
                dgvSndIntPitchChart(6, 0).Value = ""
                dgvSndIntPitchChart(7, 0).Value = ""
                dgvSndIntPitchChart(8, 0).Value = ""
                dgvSndIntPitchChart(9, 0).Value = ""
                dgvSndIntPitchChart(10, 0).Value = ""
                dgvSndIntPitchChart(11, 0).Value = ""
            ' Count 2 owns columns 2 and 3. If the value jumps, for example from 0 straight to 2,
            ' columns 0 and 1 are not defaulted and stay blank.
            Case 2
                If dgvSndIntPitchChart(2, 0).Value = Nothing Then dgvSndIntPitchChart(2, 0).Value = 0
                If dgvSndIntPitchChart(3, 0).Value = Nothing Then dgvSndIntPitchChart(3, 0).Value = 0

                dgvSndIntPitchChart(4, 0).Value = ""
                dgvSndIntPitchChart(5, 0).Value = ""
                dgvSndIntPitchChart(6, 0).Value = ""
                dgvSndIntPitchChart(7, 0).Value = ""
                dgvSndIntPitchChart(8, 0).Value = ""
                dgvSndIntPitchChart(9, 0).Value = ""
                dgvSndIntPitchChart(10, 0).Value = ""
                dgvSndIntPitchChart(11, 0).Value = ""
            Case 3
                If dgvSndIntPitchChart(4, 0).Value = Nothing Then dgvSndIntPitchChart(4, 0).Value = 0
                If dgvSndIntPitchChart(5, 0).Value = Nothing Then dgvSndIntPitchChart(5, 0).Value = 0

                dgvSndIntPitchChart(6, 0).Value = ""
                dgvSndIntPitchChart(7, 0).Value = ""
                dgvSndIntPitchChart(8, 0).Value = ""
                dgvSndIntPitchChart(9, 0).Value = ""
                dgvSndIntPitchChart(10, 0).Value = ""
                dgvSndIntPitchChart(11, 0).Value = ""

            ' Count 4: columns 6 and 7 default to 0, and columns 8 through 11 are cleared.
            Case 4
                If dgvSndIntPitchChart(6, 0).Value = Nothing Then dgvSndIntPitchChart(6, 0).Value = 0
                If dgvSndIntPitchChart(7, 0).Value = Nothing Then dgvSndIntPitchChart(7, 0).Value = 0

                dgvSndIntPitchChart(8, 0).Value = ""
                dgvSndIntPitchChart(9, 0).Value = ""
                dgvSndIntPitchChart(10, 0).Value = ""
                dgvSndIntPitchChart(11, 0).Value = ""
            Case 5
                If dgvSndIntPitchChart(8, 0).Value = Nothing Then dgvSndIntPitchChart(8, 0).Value = 0
                If dgvSndIntPitchChart(9, 0).Value = Nothing Then dgvSndIntPitchChart(9, 0).Value = 0

                dgvSndIntPitchChart(10, 0).Value = ""
                dgvSndIntPitchChart(11, 0).Value = ""
            ' The highest count fills the final pair and leaves all earlier columns untouched.
            Case 6
                If dgvSndIntPitchChart(10, 0).Value = Nothing Then dgvSndIntPitchChart(10, 0).Value = 0
                If dgvSndIntPitchChart(11, 0).Value = Nothing Then dgvSndIntPitchChart(11, 0).Value = 0

        End Select
    End Sub

#End Region
End Class
