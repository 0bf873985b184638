' Fills sixteen hardpoint group drop-downs with the same choices when the control loads: the group
' names held in fclsMain.arrHpGroups, then the numbers 1 to 100, then sorted. PopulateHardpoints
' is public, so it can be called again to rebuild the lists after the shared array changes.
Imports System.Windows.Forms

Partial Public Class cntWeapons
    Inherits System.Windows.Forms.UserControl

    '---events---
    Private Sub cntWeapons_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The lists are filled before SetToolTip runs, which does nothing yet.
        PopulateHardpoints()
        SetToolTip()
    End Sub

    '---methods---
    Private Sub SetToolTip()

    End Sub

    ''' <summary>
    ''' Each of the sixteen combo boxes gets identical items in identical order, so any hardpoint
    ''' can pick any group.
    ''' </summary>
    Public Sub PopulateHardpoints()
        'clear
        cboHardpoint1Grp.Items.Clear()
        ' Clearing first keeps repeat calls from piling up duplicate entries.
        cboHardpoint2Grp.Items.Clear()
        cboHardpoint3Grp.Items.Clear()
        cboHardpoint4Grp.Items.Clear()
        cboHardpoint5Grp.Items.Clear()
        cboHardpoint6Grp.Items.Clear()
        cboHardpoint7Grp.Items.Clear()
        cboHardpoint8Grp.Items.Clear()
        cboHardpoint9Grp.Items.Clear()
        cboHardpoint10Grp.Items.Clear()
        cboHardpoint11Grp.Items.Clear()
        cboHardpoint12Grp.Items.Clear()
        cboHardpoint13Grp.Items.Clear()
        cboHardpoint14Grp.Items.Clear()
        cboHardpoint15Grp.Items.Clear()
        cboHardpoint16Grp.Items.Clear()
        'fill from fcl
        Dim index As Integer = 0
        ' Reads the shared array in index order, starting at 0.
        For i As Integer = index To fclsMain.arrHpGroups.Length - 1
            Dim value As String = fclsMain.arrHpGroups(i)
            ' In Visual Basic, a String compared with Nothing also matches "", so both unset and
            ' empty entries are skipped.
            If value <> Nothing Then
                cboHardpoint1Grp.Items.Add(value)
                cboHardpoint2Grp.Items.Add(value)
                cboHardpoint3Grp.Items.Add(value)
                cboHardpoint4Grp.Items.Add(value)
                cboHardpoint5Grp.Items.Add(value)
                cboHardpoint6Grp.Items.Add(value)
                cboHardpoint7Grp.Items.Add(value)
                cboHardpoint8Grp.Items.Add(value)
                cboHardpoint9Grp.Items.Add(value)
                cboHardpoint10Grp.Items.Add(value)
                cboHardpoint11Grp.Items.Add(value)
                cboHardpoint12Grp.Items.Add(value)
                cboHardpoint13Grp.Items.Add(value)
                cboHardpoint14Grp.Items.Add(value)
                cboHardpoint15Grp.Items.Add(value)
                cboHardpoint16Grp.Items.Add(value)
            End If
        Next
        'free values
        For i As Integer = 1 To 100
            ' These are added as Integer objects, not strings, next to the string group names.
            cboHardpoint1Grp.Items.Add(i)
            cboHardpoint2Grp.Items.Add(i)
            cboHardpoint3Grp.Items.Add(i)
            cboHardpoint4Grp.Items.Add(i)
            cboHardpoint5Grp.Items.Add(i)
            cboHardpoint6Grp.Items.Add(i)
            cboHardpoint7Grp.Items.Add(i)
            cboHardpoint8Grp.Items.Add(i)
            cboHardpoint9Grp.Items.Add(i)
            cboHardpoint10Grp.Items.Add(i)
            cboHardpoint11Grp.Items.Add(i)
            cboHardpoint12Grp.Items.Add(i)
            cboHardpoint13Grp.Items.Add(i)
            cboHardpoint14Grp.Items.Add(i)
            cboHardpoint15Grp.Items.Add(i)
            cboHardpoint16Grp.Items.Add(i)
        Next
        'sort
        cboHardpoint1Grp.Sorted = True
        ' Turning Sorted on reorders the existing items by their display text and keeps later adds
        ' in order. Numbers sort as text, so 10 and 100 come before 2.
        cboHardpoint2Grp.Sorted = True
        cboHardpoint3Grp.Sorted = True
        cboHardpoint4Grp.Sorted = True
        cboHardpoint5Grp.Sorted = True
        cboHardpoint6Grp.Sorted = True
        cboHardpoint7Grp.Sorted = True
        cboHardpoint8Grp.Sorted = True
        cboHardpoint9Grp.Sorted = True
        cboHardpoint10Grp.Sorted = True
        cboHardpoint11Grp.Sorted = True
        cboHardpoint12Grp.Sorted = True
        cboHardpoint13Grp.Sorted = True
        cboHardpoint14Grp.Sorted = True
        cboHardpoint15Grp.Sorted = True
        cboHardpoint16Grp.Sorted = True
    End Sub

End Class
