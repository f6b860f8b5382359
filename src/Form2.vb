''' <summary>
''' Settings dialog for speech output: on load it lists the voices installed on Form1's speakRBox
''' and shows the saved voice, speed and volume. Save writes the chosen values to My.Settings and
''' calls Form1.initialiseSpeaker, while Cancel only hides the form.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mVoices As System.Collections.ObjectModel.ReadOnlyCollection(Of System.Speech.Synthesis.InstalledVoice)
        Dim i As Integer
        mVoices = Form1.speakRBox.GetInstalledVoices
        For i = 0 To mVoices.Count - 1
            lstVoices.Items.Add(mVoices.Item(i).VoiceInfo.Name)
        Next
        Try
            ' Any exception from selecting the saved voice is ignored.
            lstVoices.SelectedItem = My.Settings.stngVoice
        Catch ex As Exception
        End Try
        ' The saved values must lie within each trackbar's Minimum to Maximum range, or assigning
        ' Value throws.
        trbSpeed.Value = My.Settings.stngSpeed
        trbVolume.Value = My.Settings.stngVolume
        Label1.Text = "Volume : " & trbVolume.Value
        Label2.Text = "Reading Speed : " & trbSpeed.Value
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        My.Settings.stngVolume = trbVolume.Value
        My.Settings.stngSpeed = trbSpeed.Value
        ' With no voice selected, the previously saved voice is kept.
        If lstVoices.SelectedItem IsNot Nothing Then
            My.Settings.stngVoice = lstVoices.SelectedItem.ToString
        End If
        ' Called only after the new values are stored in My.Settings.
        Form1.initialiseSpeaker()
        Me.Hide()
    End Sub

    Private Sub btnCancle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancle.Click
        Me.Hide()
    End Sub

    Private Sub trbVolume_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbVolume.Scroll
        Label1.Text = "Volume : " & trbVolume.Value
    End Sub

    Private Sub trbSpeed_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbSpeed.Scroll
        Label2.Text = "Reading Speed : " & trbSpeed.Value
    End Sub


End Class
