Imports System.IO

''' <summary>
''' Plays the program's sounds from the sounds folder, unless the Sounds setting is off. A missing
''' file plays nothing.
''' </summary>
Module playsound2
    ''' <summary>
    ''' Plays sounds\NAME.wav and returns at once.
    ''' </summary>
    Public Sub PlaySound(ByVal strName As String)
        PlayFile(Path.Combine(GetAppPath(), "sounds", strName & ".wav"), False)
    End Sub

    ''' <summary>
    ''' Says a letter and returns when it has played.
    ''' </summary>
    Public Sub PlayLetter(ByVal strLetter As String)
        PlaySpoken(strLetter)
    End Sub

    Public Sub PlayNumber(ByVal strNumber As String)
        PlaySpoken(strNumber)
    End Sub

    Public Sub PlayColor(ByVal strColor As String)
        PlaySpoken(strColor)
    End Sub

    ' The spoken sounds lie in sounds\LANGUAGE\NAME.wav.
    Private Sub PlaySpoken(ByVal strName As String)
        PlayFile(Path.Combine(GetAppPath(), "sounds", strLanguage, strName & ".wav"), True)
    End Sub

    Private Sub PlayFile(ByVal strFile As String, ByVal fWait As Boolean)
        If Not fSounds OrElse Not File.Exists(strFile) Then Exit Sub
        ' Tells which file plays, for a listener such as MONO_TRACE_LISTENER=Console.Error.
        System.Diagnostics.Trace.WriteLine("Sound: " & strFile)
        Dim player As New System.Media.SoundPlayer(strFile)
        If fWait Then
            player.PlaySync()
        Else
            player.Play()
        End If
    End Sub
End Module
