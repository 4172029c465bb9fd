''' <summary>
''' Plays a MIDI file through Windows' MCI.
''' </summary>
Public Class MidiFile
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByVal strCommand As String, ByVal strReturn As String, ByVal intReturnLength As Integer, ByVal hwndCallback As IntPtr) As Integer

    Private fPaused As Boolean

    Public Sub New(ByVal strFile As String)
        mciSendString("open """ & strFile & """ type sequencer alias music", "", 0, IntPtr.Zero)
    End Sub

    Public Sub Play()
        mciSendString("play music", "", 0, IntPtr.Zero)
    End Sub

    ''' <summary>
    ''' True pauses the music, False plays on from where it was paused.
    ''' </summary>
    Public Property Paused() As Boolean
        Get
            Return fPaused
        End Get
        Set(ByVal value As Boolean)
            fPaused = value
            If value Then
                mciSendString("pause music", "", 0, IntPtr.Zero)
            Else
                Play()
            End If
        End Set
    End Property
End Class
