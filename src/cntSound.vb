' Designer half of a UserControl holding sound-related buttons and a volume track bar, with two
' public fields other code can read or set.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class cntSound
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Windows Designer"
    ''' <summary>
    ''' WithEvents lets handlers elsewhere in this partial class attach through Handles clauses;
    ''' Friend exposes them across the assembly.
    ''' </summary>
    Friend WithEvents btnSndGearOpenStart As System.Windows.Forms.Button
    Friend WithEvents btnSndGearCloseEnd As System.Windows.Forms.Button
    Friend WithEvents btnSndGearCloseStart As System.Windows.Forms.Button
    Friend WithEvents btnSndWheelBrakes As System.Windows.Forms.Button
    Friend WithEvents btnSndTouchDown As System.Windows.Forms.Button
    Friend WithEvents btnSndCanopyCloseEnd As System.Windows.Forms.Button
    Friend WithEvents btnSndCanopyCloseLoop As System.Windows.Forms.Button
    Friend WithEvents btnSndCanopyCloseStart As System.Windows.Forms.Button
    Friend WithEvents btnSndCanopyOpenEnd As System.Windows.Forms.Button
    Friend WithEvents btnSndCanopyOpenLoop As System.Windows.Forms.Button
    Friend WithEvents btnSndCanopyOpenStart As System.Windows.Forms.Button
    Friend WithEvents btnSndJFSendInt As System.Windows.Forms.Button
    Friend WithEvents btnSndJFSLoopInt As System.Windows.Forms.Button
    Friend WithEvents btnSndJFSStartInt As System.Windows.Forms.Button
    Friend WithEvents btnSndJFSEnd As System.Windows.Forms.Button
    Friend WithEvents btnSndJFSLoop As System.Windows.Forms.Button
    Friend WithEvents btnSndJFSStart As System.Windows.Forms.Button
    ''' <summary>
    ''' Its position is read from Value, bounded by Minimum and Maximum.
    ''' </summary>
    Friend WithEvents trbSndExternalVol As System.Windows.Forms.TrackBar

#End Region
    ''' <summary>
    ''' No initializer, so it stays zero until assigned.
    ''' </summary>
    Public stream As Integer
    ''' <summary>
    ''' Starts as Nothing; indexing it before assigning an array throws.
    ''' </summary>
    Public peak As Single()

End Class
