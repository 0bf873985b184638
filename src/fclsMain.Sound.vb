Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The inverse of GetSoundName: the sound id of a name chosen in a sound list. A number (a list
    ''' entry when no sound table was read, "-1", or a chart's point count) passes through unchanged.
    ''' No choice, or a name the table does not hold, gives -1.
    ''' </summary>
    Public Function GetSoundNr(ByVal Item As Object) As String
        Dim Name As String = Trim(CStr(Item))
        If Name = "" Then Return "-1"
        If IsNumeric(Name) Then Return Name
        If blnSoundTable Then
            For i As Integer = 0 To arrF4sndtbl.Length - 1
                If FirstWord(arrF4sndtbl(i)) = Name Then Return CStr(i)
            Next
        End If
        Return "-1"
    End Function

    ''' <summary>
    ''' Stops the previews of the sound tabs, as closing the form does.
    ''' </summary>
    Private Sub StopAllSounds()
        cntSound.StopSound()
        cntSoundEngExt.StopSound()
        cntSoundEngInt.StopSound()
    End Sub

End Class
