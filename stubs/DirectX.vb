' Stand-in for Managed DirectX sound (Microsoft.DirectX.DirectSound and
' Microsoft.DirectX.AudioVideoPlayback), with just the members the game calls. There is no sound
' device here: each sound reads its file, so a missing file fails as it would on the device, and
' playing or stopping writes one line to standard output naming what it does and the file.
Imports System.IO
Imports System.Windows.Forms

Namespace Microsoft.DirectX.DirectSound

    Public Enum CooperativeLevel
        Normal = 1
    End Enum

    Public Enum BufferPlayFlags
        [Default] = 0
    End Enum

    Public Structure WaveFormat
        Public SamplesPerSecond As Integer
    End Structure

    Public Class BufferDescription
        Public ControlVolume As Boolean

        Public Sub New(ByVal Format As WaveFormat)
        End Sub
    End Class

    Public Class Device
        Public Sub SetCooperativeLevel(ByVal Owner As Control, ByVal Level As CooperativeLevel)
        End Sub
    End Class

    Public Class Buffer
        Private sFileName As String

        Public Sub New(ByVal FileName As String, ByVal Description As BufferDescription, ByVal Parent As Device)
            File.ReadAllBytes(FileName)
            sFileName = FileName
        End Sub

        Public Sub Play(ByVal Priority As Integer, ByVal Flags As BufferPlayFlags)
            Console.WriteLine("play " & sFileName)
        End Sub
    End Class

End Namespace

Namespace Microsoft.DirectX.AudioVideoPlayback

    Public Class Audio
        Implements IDisposable

        Private sFileName As String

        Public Sub New(ByVal FileName As String, ByVal AutoRun As Boolean)
            File.ReadAllBytes(FileName)
            sFileName = FileName
            If AutoRun Then Console.WriteLine("midi " & sFileName)
        End Sub

        Public Sub [Stop]()
            Console.WriteLine("stop " & sFileName)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
