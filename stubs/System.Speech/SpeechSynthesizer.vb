' Stands in for the Windows speech engine (System.Speech), which Mono lacks: the installed voices
' are those that Debian's espeak-ng lists.
Namespace Global.System.Speech.Synthesis

    Public Class SpeechSynthesizer

        ''' <summary>
        ''' Volume and Rate accept any integer here; System.Speech throws
        ''' ArgumentOutOfRangeException outside 0 to 100 and -10 to 10.
        ''' </summary>
        Public Property Volume As Integer = 100
        Public Property Rate As Integer
        ''' <summary>
        ''' Stays Nothing until SelectVoice succeeds; the real synthesizer starts with its default
        ''' voice.
        ''' </summary>
        Public ReadOnly Property Voice As VoiceInfo

        Public Function GetInstalledVoices() As System.Collections.ObjectModel.ReadOnlyCollection(Of InstalledVoice)
            Dim voices As New System.Collections.Generic.List(Of InstalledVoice)
            Dim espeak As New System.Diagnostics.ProcessStartInfo("espeak-ng", "--voices")
            espeak.UseShellExecute = False
            espeak.RedirectStandardOutput = True
            Using p As System.Diagnostics.Process = System.Diagnostics.Process.Start(espeak)
                Dim lines() As String = p.StandardOutput.ReadToEnd().Split(ControlChars.Lf)
                p.WaitForExit()
                ' After the header, one voice a line: Pty, Language, Age/Gender, VoiceName, File...
                For i As Integer = 1 To lines.Length - 1
                    Dim fields() As String = lines(i).Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                    If fields.Length > 3 Then voices.Add(New InstalledVoice(New VoiceInfo(fields(3))))
                Next
            End Using
            Return voices.AsReadOnly()
        End Function

        Public Sub SelectVoice(ByVal name As String)
            For Each installed As InstalledVoice In GetInstalledVoices()
                If installed.VoiceInfo.Name = name Then
                    _Voice = installed.VoiceInfo
                    Return
                End If
            Next
            Throw New ArgumentException("No installed voice is named " & name & ".", "name")
        End Sub

    End Class

    Public Class InstalledVoice
        Public ReadOnly Property VoiceInfo As VoiceInfo

        Friend Sub New(ByVal info As VoiceInfo)
            VoiceInfo = info
        End Sub
    End Class

    Public Class VoiceInfo
        Public ReadOnly Property Name As String

        Friend Sub New(ByVal voiceName As String)
            Name = voiceName
        End Sub
    End Class

End Namespace
