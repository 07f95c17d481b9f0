' Stand-in for Managed DirectX's DirectSound and the sound device, which machines here lack.
' It plays nothing: it reads each recording's WAV header, keeps the state that the program
' gives it and prints one line on each Play and Stop, and on each change of Volume or
' Frequency while playing.

Public Enum CooperativeLevel
    Normal = 1
End Enum

Public Enum BufferPlayFlags
    Looping = 1
End Enum

Public Class Device
    Public Sub SetCooperativeLevel(ByVal owner As Control, ByVal level As CooperativeLevel)
    End Sub
End Class

Public Class BufferDescription
    Public ControlVolume As Boolean
    Public ControlFrequency As Boolean
    Public GlobalFocus As Boolean
End Class

Public Structure WaveFormat
    Public SamplesPerSecond As Integer
End Structure

Public Class SecondaryBuffer
    Public ReadOnly Format As WaveFormat
    Private ReadOnly description As BufferDescription
    Private playing, looping As Boolean
    Private vol, freq As Integer

    ''' <summary>
    ''' Reads the RIFF WAVE header of source up to its fmt chunk.
    ''' </summary>
    Public Sub New(ByVal source As Stream, ByVal description As BufferDescription, ByVal parent As Device)
        Dim reader As New BinaryReader(source)
        If Not Text.Encoding.ASCII.GetString(reader.ReadBytes(12)) Like "RIFF????WAVE" Then
            Throw New ArgumentException("Not a WAV recording", "source")
        End If
        Do While Text.Encoding.ASCII.GetString(reader.ReadBytes(4)) <> "fmt "
            source.Seek(reader.ReadInt32(), SeekOrigin.Current)
        Loop
        source.Seek(8, SeekOrigin.Current)
        Format.SamplesPerSecond = reader.ReadInt32()
        freq = Format.SamplesPerSecond
        Me.description = description
    End Sub

    Public Property Volume() As Integer
        Get
            Return vol
        End Get
        Set(ByVal value As Integer)
            If Not description.ControlVolume Then Throw New InvalidOperationException("The buffer has no ControlVolume")
            vol = value
            If playing Then Report()
        End Set
    End Property

    Public Property Frequency() As Integer
        Get
            Return freq
        End Get
        Set(ByVal value As Integer)
            If Not description.ControlFrequency Then Throw New InvalidOperationException("The buffer has no ControlFrequency")
            freq = value
            If playing Then Report()
        End Set
    End Property

    Public Sub Play(ByVal priority As Integer, ByVal flags As BufferPlayFlags)
        playing = True
        looping = (flags And BufferPlayFlags.Looping) <> 0
        Report()
    End Sub

    Public Sub [Stop]()
        playing = False
        Console.WriteLine("DirectSound stand-in: stopped")
    End Sub

    Private Sub Report()
        Console.WriteLine("DirectSound stand-in: playing {0} Hz recording at {1} Hz, volume {2}, {3}", _
            Format.SamplesPerSecond, freq, vol, If(looping, "looping", "once"))
    End Sub
End Class
