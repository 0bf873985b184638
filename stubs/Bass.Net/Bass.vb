' Stand-in for Bass.Net, the .NET wrapper of the BASS sound library (namespaces Un4seen.Bass,
' Un4seen.Bass.AddOn.Enc and Un4seen.BassWasapi), which no package registry serves. It holds only
' the members the program's sound tabs call, written from those calls. These machines have no sound
' device, so nothing is heard: a stream is opened from its file (a WAV file's RIFF header gives the
' sample rate and the length), "plays" by the clock and reports its state and attributes as the
' callers expect. All shared state is guarded by one lock, because the engine tabs set attributes
' from a background thread.
Imports System.Collections.Generic
Imports System.IO

Namespace Un4seen.Bass

    Public NotInheritable Class BassNet
        ''' <summary>Registration of the library: nothing to do in the stand-in.</summary>
        Public Shared Sub Registration(eMail As String, registrationKey As String)
        End Sub
    End Class

    <Flags> Public Enum BASSInit
        BASS_DEVICE_DEFAULT = 0
        BASS_DEVICE_CPSPEAKERS = 1
    End Enum

    <Flags> Public Enum BASSFlag
        BASS_DEFAULT = 0
        BASS_SAMPLE_LOOP = 1
        BASS_STREAM_AUTOFREE = 2
    End Enum

    Public Enum BASSActive
        BASS_ACTIVE_STOPPED = 0
        BASS_ACTIVE_PLAYING = 1
        BASS_ACTIVE_STALLED = 2
        BASS_ACTIVE_PAUSED = 3
    End Enum

    Public Enum BASSAttribute
        BASS_ATTRIB_FREQ = 1
        BASS_ATTRIB_VOL = 2
    End Enum

    Public NotInheritable Class Bass

        Private Class Channel
            Public Freq As Single
            Public Volume As Single = 1
            Public Seconds As Double
            Public Looping As Boolean
            Public AutoFree As Boolean
            Public Playing As Boolean
            Public StartedAt As DateTime
        End Class

        Private Shared ReadOnly Gate As New Object
        Private Shared ReadOnly Channels As New Dictionary(Of Integer, Channel)
        Private Shared LastHandle As Integer
        Private Shared Initialized As Boolean

        ''' <summary>True on the first call; False while already initialised (as after an earlier call).</summary>
        Public Shared Function BASS_Init(device As Integer, freq As Integer, flags As BASSInit, win As IntPtr, clsid As Guid) As Boolean
            SyncLock Gate
                If Initialized Then Return False
                Initialized = True
                Return True
            End SyncLock
        End Function

        Public Shared Function BASS_Init(device As Integer, freq As Integer, flags As BASSInit, win As IntPtr) As Boolean
            Return BASS_Init(device, freq, flags, win, Guid.Empty)
        End Function

        ''' <summary>Releases the library: every stream is freed and the next stream needs BASS_Init.</summary>
        Public Shared Function FreeMe() As Boolean
            SyncLock Gate
                Channels.Clear()
                Initialized = False
            End SyncLock
            Return True
        End Function

        ''' <summary>A new handle for a readable WAV file, 0 for a missing or unreadable file or before BASS_Init.</summary>
        Public Shared Function BASS_StreamCreateFile(file As String, offset As Long, length As Long, flags As BASSFlag) As Integer
            Dim ch = ReadWave(file)
            If ch Is Nothing Then Return 0
            ch.Looping = (flags And BASSFlag.BASS_SAMPLE_LOOP) <> 0
            ch.AutoFree = (flags And BASSFlag.BASS_STREAM_AUTOFREE) <> 0
            SyncLock Gate
                If Not Initialized Then Return 0
                LastHandle += 1
                Channels(LastHandle) = ch
                Return LastHandle
            End SyncLock
        End Function

        Public Shared Function BASS_ChannelPlay(handle As Integer, restart As Boolean) As Boolean
            SyncLock Gate
                Dim ch = Find(handle)
                If ch Is Nothing Then Return False
                ch.Playing = True
                ch.StartedAt = DateTime.UtcNow
                Return True
            End SyncLock
        End Function

        ''' <summary>Playing until a one-shot stream's length has passed; stopped for a stopped, freed or unknown handle.</summary>
        Public Shared Function BASS_ChannelIsActive(handle As Integer) As BASSActive
            SyncLock Gate
                Dim ch = Find(handle)
                If ch Is Nothing OrElse Not ch.Playing Then Return BASSActive.BASS_ACTIVE_STOPPED
                Return BASSActive.BASS_ACTIVE_PLAYING
            End SyncLock
        End Function

        Public Shared Function BASS_ChannelStop(handle As Integer) As Boolean
            SyncLock Gate
                Dim ch = Find(handle)
                If ch Is Nothing Then Return False
                ch.Playing = False
                If ch.AutoFree Then Channels.Remove(handle)
                Return True
            End SyncLock
        End Function

        Public Shared Function BASS_StreamFree(handle As Integer) As Boolean
            SyncLock Gate
                Return Channels.Remove(handle)
            End SyncLock
        End Function

        Public Shared Function BASS_ChannelGetAttribute(handle As Integer, attrib As BASSAttribute, ByRef value As Single) As Boolean
            SyncLock Gate
                Dim ch = Find(handle)
                If ch Is Nothing Then Return False
                Select Case attrib
                    Case BASSAttribute.BASS_ATTRIB_FREQ : value = ch.Freq
                    Case BASSAttribute.BASS_ATTRIB_VOL : value = ch.Volume
                    Case Else : Return False
                End Select
                Return True
            End SyncLock
        End Function

        Public Shared Function BASS_ChannelSetAttribute(handle As Integer, attrib As BASSAttribute, value As Single) As Boolean
            SyncLock Gate
                Dim ch = Find(handle)
                If ch Is Nothing Then Return False
                Select Case attrib
                    Case BASSAttribute.BASS_ATTRIB_FREQ : ch.Freq = value
                    Case BASSAttribute.BASS_ATTRIB_VOL : ch.Volume = value
                    Case Else : Return False
                End Select
                Return True
            End SyncLock
        End Function

        ''' <summary>The live channel of a handle (call inside the lock). A one-shot stream whose length
        ''' has passed stops here, and is freed if it was created with AUTOFREE.</summary>
        Private Shared Function Find(handle As Integer) As Channel
            Dim ch As Channel = Nothing
            If Not Channels.TryGetValue(handle, ch) Then Return Nothing
            If ch.Playing AndAlso Not ch.Looping AndAlso (DateTime.UtcNow - ch.StartedAt).TotalSeconds >= ch.Seconds Then
                ch.Playing = False
                If ch.AutoFree Then
                    Channels.Remove(handle)
                    Return Nothing
                End If
            End If
            Return ch
        End Function

        ''' <summary>Reads a RIFF/WAVE header: the "fmt " chunk gives the sample rate and bytes per second,
        ''' the "data" chunk the length. Nothing for anything else.</summary>
        Private Shared Function ReadWave(file As String) As Channel
            Try
                Using r As New BinaryReader(New FileStream(file, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
                    If Text.Encoding.ASCII.GetString(r.ReadBytes(4)) <> "RIFF" Then Return Nothing
                    r.ReadInt32()
                    If Text.Encoding.ASCII.GetString(r.ReadBytes(4)) <> "WAVE" Then Return Nothing
                    Dim rate As Integer = 0, bytesPerSecond As Integer = 0
                    Do While r.BaseStream.Length - r.BaseStream.Position >= 8
                        Dim id As String = Text.Encoding.ASCII.GetString(r.ReadBytes(4))
                        Dim size As Long = r.ReadUInt32()
                        Dim start As Long = r.BaseStream.Position
                        If id = "fmt " Then
                            r.ReadInt16()
                            r.ReadInt16()
                            rate = r.ReadInt32()
                            bytesPerSecond = r.ReadInt32()
                        ElseIf id = "data" Then
                            If rate <= 0 OrElse bytesPerSecond <= 0 Then Return Nothing
                            size = Math.Min(size, r.BaseStream.Length - start)
                            Return New Channel With {.Freq = rate, .Seconds = size / bytesPerSecond}
                        End If
                        r.BaseStream.Position = start + size + (size And 1)
                    Loop
                End Using
            Catch ex As Exception
            End Try
            Return Nothing
        End Function
    End Class

End Namespace

Namespace Un4seen.Bass.AddOn.Enc
End Namespace

Namespace Un4seen.BassWasapi
End Namespace
