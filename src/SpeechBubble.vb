''' <summary>
''' Shows a brief, see-through speech bubble beside the DesktopBuddy form. On load it places itself
''' relative to the buddy, shows one of five phrases from settings and, if sound is on, plays a
''' voice chosen by headType. The endingTime timer closes it, while a click on bubble1 only hides
''' it.
''' </summary>
Public Class SpeechBubble

    Private Sub SpeechBubble_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Positions the bubble next to the buddy and picks a random phrase
        Me.SetDesktopLocation((DesktopBuddy.Left - 75), (DesktopBuddy.Top - 100))
        Dim phraseNumRandomGen As New Random()
        ' Next(1, 6) excludes 6, so values run 1 to 5 and Is >= 5 only ever matches 5.
        Dim phraseNumber As Integer = phraseNumRandomGen.Next(1, 6)
        Select Case phraseNumber
            Case 1
                Me.phraseText.Text = My.Settings.phrase1
            Case 2
                Me.phraseText.Text = My.Settings.phrase2
            Case 3
                Me.phraseText.Text = My.Settings.phrase3
            Case 4
                Me.phraseText.Text = My.Settings.phrase4
            Case Is >= 5
                Me.phraseText.Text = My.Settings.phrase5
        End Select

        'Transparency Settings -
        'TransparencyKey is set to the form's BackColor to achieve the effect
        Me.TransparencyKey = Me.BackColor

        'audio settings


        If My.Settings.setSound = True Then
            Select Case My.Settings.headType
                Case 1
                    ' The wav file beside the program is tried first; if playing it throws, the
                    ' embedded resource plays instead. Other headType values stay silent.
                    Try
                        My.Computer.Audio.Play("BuddyVoice1.wav", AudioPlayMode.Background)
                    Catch ex1 As Exception
                        My.Computer.Audio.Play(My.Resources.BuddyVoice1, AudioPlayMode.Background)
                    End Try
                Case 2
                    Try
                        My.Computer.Audio.Play("BuddyVoice2.wav", AudioPlayMode.Background)
                    Catch ex2 As Exception
                        My.Computer.Audio.Play(My.Resources.BuddyVoice2, AudioPlayMode.Background)
                    End Try
                Case 3
                    Try
                        My.Computer.Audio.Play("BuddyVoice3.wav", AudioPlayMode.Background)
                    Catch ex3 As Exception
                        My.Computer.Audio.Play(My.Resources.BuddyVoice3, AudioPlayMode.Background)
                    End Try

            End Select
        End If
    End Sub

    Private Sub endingTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles endingTime.Tick
        Me.Close()
    End Sub

    Private Sub bubble1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bubble1.Click
        ' Hide keeps the form loaded, unlike Close.
        Me.Hide()
    End Sub
End Class
