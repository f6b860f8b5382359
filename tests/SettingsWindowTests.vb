' The settings window's jobs, driven through Form1 and Form2 as the program joins them: the
' default instances, My.Settings and Form1's speaker. The tests share those, so they run one
' at a time in one class, and each restores My.Settings and drops the forms when it ends.
Public Class SettingsWindowTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so these capture My.Settings as it stood before
    ''' that test, and Dispose writes them back.
    ''' </summary>
    Private ReadOnly savedVolume As Integer = Read_Aloud_2.My.MySettings.Default.stngVolume
    Private ReadOnly savedSpeed As Integer = Read_Aloud_2.My.MySettings.Default.stngSpeed
    Private ReadOnly savedVoice As String = Read_Aloud_2.My.MySettings.Default.stngVoice

    Private ReadOnly Property Main As Form1
        Get
            ' After Dispose sets this default instance to Nothing, the next read creates a fresh
            ' Form1 with its own speakRBox.
            Return Read_Aloud_2.My.MyProject.Forms.Form1
        End Get
    End Property

    ' Opens the settings window as a user does: the main window, then its Settings button.
    Private Function OpenSettings() As Form2
        ' The first Show raises Load, which runs initialiseSpeaker, so the speaker takes the
        ' values SetSaved stored before this call.
        Main.Show()
        Main.btnSettings.PerformClick()
        ' The default instance read here is the same one btnSettings_Click showed.
        Return Read_Aloud_2.My.MyProject.Forms.Form2
    End Function

    Private Function VoiceNames() As String()
        ' Each call runs espeak-ng again through the stub. The tests index up to 3, so they need
        ' at least four installed voices.
        Return Main.speakRBox.GetInstalledVoices().Select(Function(v) v.VoiceInfo.Name).ToArray()
    End Function

    ' Stores values in My.Settings as a save from an earlier run would have left them.
    Private Sub SetSaved(ByVal volume As Integer, ByVal speed As Integer, ByVal voice As String)
        Read_Aloud_2.My.MySettings.Default.stngVolume = volume
        Read_Aloud_2.My.MySettings.Default.stngSpeed = speed
        Read_Aloud_2.My.MySettings.Default.stngVoice = voice
    End Sub

    Private Sub AssertSaved(ByVal volume As Integer, ByVal speed As Integer, ByVal voice As String)
        Assert.Equal(volume, Read_Aloud_2.My.MySettings.Default.stngVolume)
        Assert.Equal(speed, Read_Aloud_2.My.MySettings.Default.stngSpeed)
        Assert.Equal(voice, Read_Aloud_2.My.MySettings.Default.stngVoice)
    End Sub

    Private Sub AssertSpeaker(ByVal volume As Integer, ByVal rate As Integer, ByVal voice As String)
        Assert.Equal(volume, Main.speakRBox.Volume)
        Assert.Equal(rate, Main.speakRBox.Rate)
        Assert.Equal(voice, Main.speakRBox.Voice.Name)
    End Sub

    ' Moves a slider as a user does: its value changes and it raises Scroll.
    Private Sub Scroll(ByVal slider As System.Windows.Forms.TrackBar, ByVal value As Integer)
        slider.Value = value
        ' Setting Value raises ValueChanged but not Scroll, so the protected OnScroll is invoked
        ' through reflection to raise Scroll as a drag would.
        GetType(System.Windows.Forms.TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(slider, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub OpeningTheSettingsShowsTheVoicesAndTheSavedValues()
        ' Index 2 picks a voice other than the first, so a selection that merely defaulted to the
        ' top item would fail the check below.
        SetSaved(40, -3, VoiceNames()(2))
        Dim window As Form2 = OpenSettings()
        Assert.True(window.Visible)
        ' The list must hold every installed voice in the order espeak-ng reports them.
        Assert.Equal(VoiceNames(), window.lstVoices.Items.Cast(Of String)().ToArray())
        Assert.Equal(VoiceNames()(2), window.lstVoices.SelectedItem)
        Assert.Equal(40, window.trbVolume.Value)
        Assert.Equal(-3, window.trbSpeed.Value)
        Assert.Equal("Volume : 40", window.Label1.Text)
        Assert.Equal("Reading Speed : -3", window.Label2.Text)
    End Sub

    <Fact>
    Public Sub ASavedVoiceThatIsNotInstalledLeavesNothingSelected()
        ' initialiseSpeaker catches the ArgumentException that SelectVoice throws for this name,
        ' so the main window still opens.
        SetSaved(60, 2, "No such voice")
        Dim window As Form2 = OpenSettings()
        Assert.Null(window.lstVoices.SelectedItem)
        ' The volume label still loads even though no voice matched.
        Assert.Equal("Volume : 60", window.Label1.Text)
    End Sub

    <Fact>
    Public Sub MovingASliderUpdatesItsLabel()
        Dim window As Form2 = OpenSettings()
        ' Scroll is called rather than only setting Value, because the labels are expected to
        ' follow the Scroll event.
        Scroll(window.trbVolume, 35)
        Scroll(window.trbSpeed, -7)
        Assert.Equal("Volume : 35", window.Label1.Text)
        Assert.Equal("Reading Speed : -7", window.Label2.Text)
    End Sub

    <Fact>
    Public Sub SaveStoresTheValuesAppliesThemAndHides()
        SetSaved(100, 1, VoiceNames()(1))
        Dim window As Form2 = OpenSettings()
        Scroll(window.trbVolume, 25)
        Scroll(window.trbSpeed, 4)
        ' The saved voice is index 1, so picking index 3 shows whether Save takes the list's
        ' choice.
        window.lstVoices.SelectedItem = VoiceNames()(3)
        window.btnSave.PerformClick()
        Assert.False(window.Visible)
        AssertSaved(25, 4, VoiceNames()(3))
        ' The speaker belongs to Form1, so Save must reach Form1's speaker as well as My.Settings.
        AssertSpeaker(25, 4, VoiceNames()(3))
    End Sub

    <Fact>
    Public Sub SaveWithNoVoiceSelectedKeepsTheSavedVoice()
        SetSaved(100, 1, VoiceNames()(1))
        Dim window As Form2 = OpenSettings()
        ' With no item selected, SelectedItem is Nothing. The saved voice from index 1 is expected
        ' to survive the save.
        window.lstVoices.ClearSelected()
        Scroll(window.trbVolume, 50)
        window.btnSave.PerformClick()
        AssertSaved(50, 1, VoiceNames()(1))
        AssertSpeaker(50, 1, VoiceNames()(1))
    End Sub

    <Fact>
    Public Sub CancelHidesAndKeepsTheSettingsAndTheSpeaker()
        SetSaved(70, -2, VoiceNames()(1))
        Dim window As Form2 = OpenSettings()
        Scroll(window.trbVolume, 10)
        Scroll(window.trbSpeed, 9)
        window.lstVoices.SelectedItem = VoiceNames()(3)
        ' The volume, speed and voice were all changed above, so each stored value and the speaker
        ' must still hold the values from SetSaved.
        window.btnCancle.PerformClick()
        Assert.False(window.Visible)
        AssertSaved(70, -2, VoiceNames()(1))
        AssertSpeaker(70, -2, VoiceNames()(1))
    End Sub

    <Fact>
    Public Sub StartAppliesTheSavedSettingsToTheSpeaker()
        SetSaved(30, -5, VoiceNames()(2))
        ' Because Dispose dropped the previous Form1, this Show raises Load again on a new form.
        Main.Show()
        AssertSpeaker(30, -5, VoiceNames()(2))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting a default instance to Nothing disposes that form, so the next test gets new
        ' windows.
        Read_Aloud_2.My.MyProject.Forms.Form2 = Nothing
        Read_Aloud_2.My.MyProject.Forms.Form1 = Nothing
        SetSaved(savedVolume, savedSpeed, savedVoice)
    End Sub

End Class
