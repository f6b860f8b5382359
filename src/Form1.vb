Public Class Form1

    Public speakRBox As New System.Speech.Synthesis.SpeechSynthesizer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        initialiseSpeaker()
    End Sub

    Public Sub initialiseSpeaker()
        speakRBox.Volume = My.Settings.stngVolume
        speakRBox.Rate = My.Settings.stngSpeed
        Try
            ' An empty saved voice (the default) or one no longer installed keeps the current voice.
            speakRBox.SelectVoice(My.Settings.stngVoice)
        Catch ex As ArgumentException
        End Try
    End Sub

    Private Sub btnSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSettings.Click
        Form2.Show()
    End Sub

End Class
