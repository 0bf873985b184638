' Editor panel for four aero sound slots, numbered 1 to 4. Each slot has a sound-ID combo box, a
' text box, and three chart selectors (AOA, speed and G). Each selector's numeric up-down echoes
' its value into a label beside it, and each chart has its own data grid. Typing in any of the
' four text boxes rebuilds all four tooltips from their current texts through SetToolTip.
' PopulateSound fills the combos from fclsMain's sound table when fclsMain.blnSoundTable is set,
' or from a plain ID range otherwise. ClearSoundAero resets the combos, up-downs, grids and text
' boxes, leaving one empty row per grid.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class cntSoundAero
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents DataGridViewTextBoxColumn112 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn113 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn114 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn115 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn116 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn117 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn118 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn119 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn120 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Shows the G chart up-down's current value. It is not bound to the up-down;
    ''' numSndAero4GChart_ValueChanged keeps it in step.
    ''' </summary>
    Friend WithEvents lblSndAero4GChartVal As System.Windows.Forms.Label
    Friend WithEvents lblSndAero4GChart As System.Windows.Forms.Label
    ''' <summary>
    ''' Selects a G chart entry for slot 4. ClearSoundAero sets it to 0, so its Minimum must not
    ''' exceed 0 and its Maximum must not be below 0, or that assignment throws.
    ''' </summary>
    Friend WithEvents numSndAero4GChart As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Speed chart grid for slot 4. ClearSoundAero empties it and adds back a single row that holds
    ''' the points.
    ''' </summary>
    Friend WithEvents dgvSndAero4SpeedChart As System.Windows.Forms.DataGridView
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
    ''' <summary>
    ''' AOA chart grid for slot 4, reset in the same way as the speed grid.
    ''' </summary>
    Friend WithEvents dgvSndAero4AOAChart As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn133 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn134 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn135 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn136 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn137 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn138 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn139 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn140 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn141 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn142 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn143 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn144 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblSndAero4SpeedChartVal As System.Windows.Forms.Label
    Friend WithEvents lblSndAero4SpeedChart As System.Windows.Forms.Label
    Friend WithEvents numSndAero4SpeedChart As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSndAero4AOAChartVal As System.Windows.Forms.Label
    Friend WithEvents lblSndAero4AOAChart As System.Windows.Forms.Label
    Friend WithEvents numSndAero4AOAChart As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Sound ID picker for slot 4. PopulateSound fills it, and ClearSoundAero sets its text to "0".
    ''' </summary>
    Friend WithEvents cboSndAero4 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSndAero4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its text is copied into its tooltip on each change, through txtSndAero4_TextChanged.
    ''' </summary>
    Friend WithEvents txtSndAero4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' One tooltip component serves all four text boxes. SetToolTip replaces a box's existing tip,
    ''' so each box carries at most one tip.
    ''' </summary>
    Friend WithEvents ttpSoundAero As System.Windows.Forms.ToolTip

    Private Sub cntSoundAero_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    'Set all tool tips
    Private Sub SetToolTip()
        ' Refreshes all four tips, not only the box that changed. After any TextChanged handler,
        ' each box's tip equals its current text, and an empty text gives an empty tip.
        ttpSoundAero.SetToolTip(txtSndAero1, txtSndAero1.Text)
        ttpSoundAero.SetToolTip(txtSndAero2, txtSndAero2.Text)
        ttpSoundAero.SetToolTip(txtSndAero3, txtSndAero3.Text)
        ttpSoundAero.SetToolTip(txtSndAero4, txtSndAero4.Text)
    End Sub

    Private Sub numSndAero1AOAChart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSndAero1AOAChart.ValueChanged
        ' Value is a Decimal and Text is a String, so this assignment relies on implicit
        ' conversion. ValueChanged fires only when the value actually changes, including changes
        ' made in code such as ClearSoundAero's zeroing. An up-down already at 0 therefore leaves
        ' its label as it was.
        lblSndAero1AOAChartVal.Text = numSndAero1AOAChart.Value
    End Sub

    Private Sub numSndAero1SpeedChart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSndAero1SpeedChart.ValueChanged
        lblSndAero1SpeedChartVal.Text = numSndAero1SpeedChart.Value
    End Sub

    Private Sub numSndAero1GChart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSndAero1GChart.ValueChanged
        lblSndAero1GChartVal.Text = numSndAero1GChart.Value
    End Sub

    Private Sub numSndAero2AOAChart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSndAero2AOAChart.ValueChanged
        lblSndAero2AOAChartVal.Text = numSndAero2AOAChart.Value
    End Sub

    Private Sub numSndAero2SpeedChart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSndAero2SpeedChart.ValueChanged
        lblSndAero2SpeedChartVal.Text = numSndAero2SpeedChart.Value
    End Sub

    Private Sub numSndAero2GChart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSndAero2GChart.ValueChanged
        lblSndAero2GChartVal.Text = numSndAero2GChart.Value
    End Sub

    Private Sub numSndAero3AOAChart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSndAero3AOAChart.ValueChanged
        lblSndAero3AOAChartVal.Text = numSndAero3AOAChart.Value
    End Sub

    Private Sub numSndAero3SpeedChart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSndAero3SpeedChart.ValueChanged
        lblSndAero3SpeedChartVal.Text = numSndAero3SpeedChart.Value
    End Sub

    Private Sub numSndAero3GChart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSndAero3GChart.ValueChanged
        lblSndAero3GChartVal.Text = numSndAero3GChart.Value
    End Sub

    Private Sub numSndAero4AOAChart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSndAero4AOAChart.ValueChanged
        ' Same echo pattern as slot 1. Each slot and chart pair has its own handler and label, so
        ' adding a chart means adding both.
        lblSndAero4AOAChartVal.Text = numSndAero4AOAChart.Value
    End Sub

    Private Sub numSndAero4SpeedChart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSndAero4SpeedChart.ValueChanged
        lblSndAero4SpeedChartVal.Text = numSndAero4SpeedChart.Value
    End Sub

    Private Sub numSndAero4GChart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSndAero4GChart.ValueChanged
        lblSndAero4GChartVal.Text = numSndAero4GChart.Value
    End Sub

    Private Sub txtSndAero1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSndAero1.TextChanged
        ' ClearSoundAero blanking this box also lands here, so the tooltips follow the reset.
        SetToolTip()
    End Sub

    Private Sub txtSndAero2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSndAero2.TextChanged
        SetToolTip()
    End Sub

    Private Sub txtSndAero3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSndAero3.TextChanged
        SetToolTip()
    End Sub

    Private Sub txtSndAero4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSndAero4.TextChanged
        SetToolTip()
    End Sub

    ''' <summary>
    ''' Add sounds for aero to the comboboxes
    ''' </summary>
    Public Sub PopulateSound()
        Dim i As Integer

        ' Emptying the lists first lets PopulateSound be called again without duplicating entries.
        cboSndAero1.Items.Clear()
        cboSndAero2.Items.Clear()
        cboSndAero3.Items.Clear()
        cboSndAero4.Items.Clear()

        ' The flag picks the source of the entries; arrF4sndtbl is read only on this branch.
        If fclsMain.blnSoundTable Then

            ' "-1" is added as a String and 0 as an Integer; the combo displays both as text.
            cboSndAero1.Items.Add("-1")
            cboSndAero2.Items.Add("-1")
            cboSndAero3.Items.Add("-1")
            cboSndAero4.Items.Add("-1")
            cboSndAero1.Items.Add(0)
            cboSndAero2.Items.Add(0)
            cboSndAero3.Items.Add(0)
            cboSndAero4.Items.Add(0)

            ' Adds one entry per table row, taken from the row's first word via FirstWord. An
            ' empty table leaves just -1 and 0. Nothing filters repeats, so two rows with the same
            ' first word give two identical entries.
            For i = 0 To fclsMain.arrF4sndtbl.Length - 1
                cboSndAero1.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndAero2.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndAero3.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
                cboSndAero4.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(i)))
            Next

            ' Setting Sorted after the adds reorders the existing items by their displayed text,
            ' which is not numeric order: "10" sorts ahead of "9".
            cboSndAero1.Sorted = True
            cboSndAero2.Sorted = True
            cboSndAero3.Sorted = True
            cboSndAero4.Sorted = True
        Else
            ' Without a sound table the pickers offer every ID from -1 to 400, giving 402 entries
            ' each. Sorted is set False first, as a table loaded before left it True.
            cboSndAero1.Sorted = False
            cboSndAero2.Sorted = False
            cboSndAero3.Sorted = False
            cboSndAero4.Sorted = False
            ' Items here are Integers, and with Sorted False they keep insertion order. Index 0
            ' holds -1 and index 401 holds 400.
            For i = -1 To 400
                cboSndAero1.Items.Add(i)
                cboSndAero2.Items.Add(i)
                cboSndAero3.Items.Add(i)
                cboSndAero4.Items.Add(i)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Clear all GUI entries on loading a new flight.dat
    ''' </summary>
    Public Sub ClearSoundAero()
        ' Assigning the Integer 0 converts it to the text "0". That matches the 0 entry that both
        ' branches of PopulateSound add.
        cboSndAero1.Text = 0
        cboSndAero2.Text = 0
        cboSndAero3.Text = 0
        cboSndAero4.Text = 0

        ' Zeroing the up-downs fires their ValueChanged handlers where the value differs, which
        ' resets the value labels to match.
        numSndAero1AOAChart.Value = 0
        numSndAero1SpeedChart.Value = 0
        numSndAero1GChart.Value = 0

        numSndAero2AOAChart.Value = 0
        numSndAero2SpeedChart.Value = 0
        numSndAero2GChart.Value = 0

        numSndAero3AOAChart.Value = 0
        numSndAero3SpeedChart.Value = 0
        numSndAero3GChart.Value = 0

        numSndAero4AOAChart.Value = 0
        numSndAero4SpeedChart.Value = 0
        numSndAero4GChart.Value = 0

        ' Every grid is cleared before the loop below adds its single row. Each grid therefore
        ' ends with exactly one row of points, however many it held before.
        dgvSndAero1AOAChart.Rows.Clear()
        dgvSndAero1SpeedChart.Rows.Clear()
        dgvSndAero1GChart.Rows.Clear()
        dgvSndAero2AOAChart.Rows.Clear()
        dgvSndAero2SpeedChart.Rows.Clear()
        dgvSndAero2GChart.Rows.Clear()
        dgvSndAero3AOAChart.Rows.Clear()
        dgvSndAero3SpeedChart.Rows.Clear()
        dgvSndAero3GChart.Rows.Clear()
        dgvSndAero4AOAChart.Rows.Clear()
        dgvSndAero4SpeedChart.Rows.Clear()
        dgvSndAero4GChart.Rows.Clear()
        ' Each chart keeps its points in row 0. Mono's grid holds no values in the row for new
        ' entries, so row 0 is added as a row of its own.
        For Each dgv As DataGridView In {dgvSndAero1AOAChart, dgvSndAero1SpeedChart, dgvSndAero1GChart, dgvSndAero2AOAChart, dgvSndAero2SpeedChart, dgvSndAero2GChart, dgvSndAero3AOAChart, dgvSndAero3SpeedChart, dgvSndAero3GChart, dgvSndAero4AOAChart, dgvSndAero4SpeedChart, dgvSndAero4GChart}
            dgv.Rows.Add()
        Next

        ' Blanking the text boxes fires their TextChanged handlers, which empty the tooltips
        ' through SetToolTip.
        txtSndAero1.Text = ""
        txtSndAero2.Text = ""
        txtSndAero3.Text = ""
        txtSndAero4.Text = ""
    End Sub

End Class
