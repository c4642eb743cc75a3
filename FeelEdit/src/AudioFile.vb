''' <summary>
''' Plays one sound file through System.Media.SoundPlayer. After Close, setting Filename makes the
''' next Play load the new file.
''' </summary>
Public Class AudioFile

    Public Filename As String

    Dim player As Media.SoundPlayer

    Public Sub New(ByVal filename As String)
        Me.Filename = filename
    End Sub

    ''' <summary>
    ''' Starts playing without waiting for the end. A file that is not a playable WAV, or a folder,
    ''' plays nothing.
    ''' </summary>
    Public Sub Play()
        Try
            If player Is Nothing Then
                player = New Media.SoundPlayer(Filename)
            End If
            player.Play()
        Catch ex As Exception
            Close()
        End Try
    End Sub

    Public Sub [Stop]()
        If Not player Is Nothing Then
            player.Stop()
        End If
    End Sub

    Public Sub Close()
        If Not player Is Nothing Then
            player.Dispose()
            player = Nothing
        End If
    End Sub

End Class
