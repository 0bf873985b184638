' PLACEHOLDER (to be replaced)
Namespace Un4seen.Bass
    Public Class BassNet
        Public Shared Sub Registration(eMail As String, key As String)
        End Sub
    End Class
    <Flags> Public Enum BASSInit
        BASS_DEVICE_DEFAULT = 0
        BASS_DEVICE_CPSPEAKERS = 1024
    End Enum
    <Flags> Public Enum BASSFlag
        BASS_DEFAULT = 0
        BASS_SAMPLE_LOOP = 4
        BASS_STREAM_AUTOFREE = &H40000
    End Enum
    Public Enum BASSActive
        BASS_ACTIVE_STOPPED = 0
        BASS_ACTIVE_PLAYING = 1
    End Enum
    Public Enum BASSAttribute
        BASS_ATTRIB_FREQ = 1
        BASS_ATTRIB_VOL = 2
    End Enum
    Public Class Bass
        Public Shared Function BASS_Init(device As Integer, freq As Integer, flags As BASSInit, win As IntPtr, clsid As Guid) As Boolean
            Return True
        End Function
        Public Shared Function BASS_Init(device As Integer, freq As Integer, flags As BASSInit, win As IntPtr) As Boolean
            Return True
        End Function
        Public Shared Function BASS_StreamCreateFile(file As String, offset As Long, length As Long, flags As BASSFlag) As Integer
            Return 0
        End Function
        Public Shared Function BASS_ChannelPlay(handle As Integer, restart As Boolean) As Boolean
            Return False
        End Function
        Public Shared Function BASS_ChannelIsActive(handle As Integer) As BASSActive
            Return BASSActive.BASS_ACTIVE_STOPPED
        End Function
        Public Shared Function BASS_ChannelStop(handle As Integer) As Boolean
            Return True
        End Function
        Public Shared Function BASS_StreamFree(handle As Integer) As Boolean
            Return True
        End Function
        Public Shared Function FreeMe() As Boolean
            Return True
        End Function
        Public Shared Function BASS_ChannelGetAttribute(handle As Integer, attrib As BASSAttribute, ByRef value As Single) As Boolean
            Return False
        End Function
        Public Shared Function BASS_ChannelSetAttribute(handle As Integer, attrib As BASSAttribute, value As Single) As Boolean
            Return False
        End Function
    End Class
End Namespace
Namespace Un4seen.Bass.AddOn.Enc
End Namespace
Namespace Un4seen.BassWasapi
End Namespace
