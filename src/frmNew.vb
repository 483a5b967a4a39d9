''' <summary>
''' Plays note.wav from the program folder in the background on load, ignoring playback errors.
''' </summary>
Public Class frmNew
    Private Sub frmNew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            My.Computer.Audio.Play(Application.StartupPath & "\note.wav", AudioPlayMode.Background)
        Catch ex As Exception
        End Try
    End Sub
End Class
