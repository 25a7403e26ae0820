''' <summary>
''' Plays one wave file for a form, the same way Helper_functions_fn plays the program's sounds
''' (NAudio at masterVolume). Where there is no sound device the error is written to the console
''' and nothing plays.
''' </summary>
Public Class MCIPlayer
    Private myFileName As String

    ''' <summary>
    ''' owner is the form the sound belongs to; NAudio needs no window, so it is not kept.
    ''' </summary>
    Public Sub New(ByVal owner As Control, ByVal fileName As String)
        myFileName = fileName
    End Sub

    ''' <summary>
    ''' Starts the sound and returns at once; with WaitToComplete it returns when the sound has
    ''' ended.
    ''' </summary>
    Public Sub Play(ByVal playMode As AudioPlayMode)
        Try
            Dim outputDevice As New NAudio.Wave.WaveOutEvent()
            Dim audioFile As New NAudio.Wave.AudioFileReader(myFileName)
            outputDevice.Init(audioFile)
            outputDevice.Volume = masterVolume / 100
            outputDevice.Play()
            If playMode = AudioPlayMode.WaitToComplete Then
                Do While outputDevice.PlaybackState = NAudio.Wave.PlaybackState.Playing
                    Threading.Thread.Sleep(50)
                Loop
            End If
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
    End Sub

End Class
