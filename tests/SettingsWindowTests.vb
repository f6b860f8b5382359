' The settings window's jobs, driven through Form1 and Form2 as the program joins them: the
' default instances, My.Settings and Form1's speaker. The tests share those, so they run one
' at a time in one class, and each restores My.Settings and drops the forms when it ends.
Public Class SettingsWindowTests
    Implements IDisposable

    Private ReadOnly savedVolume As Integer = Read_Aloud_2.My.MySettings.Default.stngVolume
    Private ReadOnly savedSpeed As Integer = Read_Aloud_2.My.MySettings.Default.stngSpeed
    Private ReadOnly savedVoice As String = Read_Aloud_2.My.MySettings.Default.stngVoice

    Private ReadOnly Property Main As Form1
        Get
            Return Read_Aloud_2.My.MyProject.Forms.Form1
        End Get
    End Property

    Private ReadOnly Property Settings As Form2
        Get
            Return Read_Aloud_2.My.MyProject.Forms.Form2
        End Get
    End Property

    ' Opens the settings window as a user does: the main window, then its Settings button.
    Private Function OpenSettings() As Form2
        Main.Show()
        Main.btnSettings.PerformClick()
        Return Settings
    End Function

    Private Function VoiceNames() As String()
        Return Main.speakRBox.GetInstalledVoices().Select(Function(v) v.VoiceInfo.Name).ToArray()
    End Function

    <Fact>
    Public Sub SettingsWindowListsTheSpeakersVoices()
        Dim window As Form2 = OpenSettings()
        Assert.True(window.Visible)
        Assert.NotEmpty(VoiceNames())
        Assert.Equal(VoiceNames(), window.lstVoices.Items.Cast(Of String)().ToArray())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Read_Aloud_2.My.MyProject.Forms.Form2 = Nothing
        Read_Aloud_2.My.MyProject.Forms.Form1 = Nothing
        Read_Aloud_2.My.MySettings.Default.stngVolume = savedVolume
        Read_Aloud_2.My.MySettings.Default.stngSpeed = savedSpeed
        Read_Aloud_2.My.MySettings.Default.stngVoice = savedVoice
    End Sub

End Class
