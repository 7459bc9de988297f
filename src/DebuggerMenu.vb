Public Class DebuggerMenu

    'Close button will serve as a Minimize option, not a CLOSE option, cause who wants to completely close it?
    Private firstHints As Boolean = True


    Private Sub showMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles showMain.Click
        DesktopBuddy.Close()

        ObjectBubble.Close()

        MainMenu.Show()
        Me.Close()


    End Sub

    Private Sub closeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeButton.Click
        Me.Hide()


    End Sub


    Private Sub setMovement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles setMovement.Click
        If My.Settings.setSound = True Then My.Computer.Audio.Play(My.Resources.Hard_Bop, AudioPlayMode.Background)
        My.Settings.xAmount = xAmount.Text

        My.Settings.yAmount = yAmount.Text

    End Sub

    Private Sub upKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles upKey.Click
        DesktopBuddy.Top += (-My.Settings.yAmount)
    End Sub

    Private Sub downKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles downKey.Click
        DesktopBuddy.Top += My.Settings.yAmount
    End Sub


    Private Sub rightKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rightKey.Click
        DesktopBuddy.Left += My.Settings.xAmount
    End Sub

    Private Sub LeftKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftKey.Click
        DesktopBuddy.Left += -(My.Settings.xAmount)
    End Sub


    Private Sub resetLocationB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resetLocationB.Click
        DesktopBuddy.SetDesktopLocation(500, 360)
    End Sub

    Private Sub setLocationB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles setLocationB.Click
        Try
            Dim x As Integer = InputBox("Enter the X coordinate position:" & vbNewLine & "(Press Enter)", "Choose Position:", "0")
            Dim y As Integer = InputBox("Enter the Y coordinate position:" & vbNewLine & "(Press Enter)", "Choose Position:", "0")

            DesktopBuddy.SetDesktopLocation(x, y)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub applyMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles applyMain.Click
        'Checks what's ticked so it won't do something that's not ticked on start.
        If My.Settings.setSound = True Then My.Computer.Audio.Play(My.Resources.Hard_Bop, AudioPlayMode.Background)


        If gravityCheck.Checked Then

            My.Settings.gravitySet = True

        Else

            My.Settings.gravitySet = False
        End If

        If boundaryCheck.Checked Then

            My.Settings.boundarySet = True


        Else

            My.Settings.boundarySet = False

        End If


        If warpCheck.Checked Then

            My.Settings.warpSet = True


        Else

            My.Settings.warpSet = False


        End If

        If smartCheck.Checked Then

            If firstHints Then
                MessageBox.Show("Turning on the Smart A.I. will make constant" & vbNewLine & "changes automatically to the Buddy's settings" & vbNewLine & "to make it alive. For the best results, do not edit" & vbNewLine & "the tool box settings while it is running.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                firstHints = False
            End If
            My.Settings.smartAI = True


            DesktopBuddy.timerAI.Enabled = True


        Else

            My.Settings.smartAI = False

            DesktopBuddy.timerAI.Enabled = False

        End If

        If topLayerBox.Checked Then

            DesktopBuddy.TopMost = True

        Else

            DesktopBuddy.TopMost = False



        End If


        If objectOnBox.Checked Then


            ObjectBubble.Show()


        Else

            ObjectBubble.Close()

        End If

    End Sub

    Private Sub setGravity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles setGravity.Click
        Dim default1 As Integer = 545
        Try
            My.Settings.gravityFloor = InputBox("Enter the floor's position:", "Set Gravity Floor", default1)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub setWarp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles setWarp.Click
        Dim default1 As Integer = 1000
        Try
            My.Settings.warpEnd = InputBox("Enter the warp position(x value): ", "Set Warp Portal", default1)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub setLimits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles setLimits.Click
        Try
            My.Settings.boundaryLimit = InputBox("Enter the boundary limit(x value):", "Set Boundaries", "968")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub close2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles close2.Click
        Me.Hide()

    End Sub

    Private Sub applyPhrases_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles applyPhrases.Click
        If My.Settings.setSound = True Then My.Computer.Audio.Play(My.Resources.Hard_Bop, AudioPlayMode.Background)

        My.Settings.phrase1 = pText1.Text
        My.Settings.phrase2 = pText2.Text
        My.Settings.phrase3 = pText3.Text
        My.Settings.phrase4 = pText4.Text
        My.Settings.phrase5 = pText5.Text

    End Sub

    Private Sub close3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles close3.Click
        Me.Hide()

    End Sub

    Private Sub current_settings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles current_settings.Click
        MessageBox.Show("Current Main Settings:                  " & vbNewLine & vbNewLine & _
                        "Gravity: " & My.Settings.gravitySet & " (" & My.Settings.gravityFloor & ") " & vbNewLine & "Warp:  " & My.Settings.warpSet & " (" & My.Settings.warpEnd & ") " & vbNewLine & "Boundary: " & My.Settings.boundarySet & " (" & My.Settings.boundaryLimit & ") ", "Manage Settings", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub current_movement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles current_movement.Click
        MessageBox.Show("Current Movement Settings:              " & vbNewLine & vbNewLine & _
                       "Horizontal Speed: " & My.Settings.xAmount & vbNewLine & "Vertical Speed: " & My.Settings.yAmount, "Manage Settings", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub current_phrases_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles current_phrases.Click
        MessageBox.Show("Current Phrases:                        " & vbNewLine & vbNewLine & _
                       "Phrase 1: " & My.Settings.phrase1 & vbNewLine & "Phrase 2: " & My.Settings.phrase2 & vbNewLine & "Phrase 3: " & My.Settings.phrase3 & vbNewLine & _
                       "Phrase 4: " & My.Settings.phrase4 & vbNewLine & "Phrase 5: " & My.Settings.phrase5, "Manage Settings", MessageBoxButtons.OK, MessageBoxIcon.Information)


    End Sub

    Private Sub close4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles close4.Click
        Me.Hide()

    End Sub

    Private Sub toggleSound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toggleSound.Click
        If toggleSound.Text = "Turn Sound Off" Then
            toggleSound.Text = "Turn Sound On"
            My.Settings.setSound = False

        Else
            toggleSound.Text = "Turn Sound Off"
            My.Settings.setSound = True

        End If

    End Sub

    Private Sub DebuggerMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If My.Settings.setSound = True Then My.Computer.Audio.Play(My.Resources.BooWOOO_Beep_Noise, AudioPlayMode.Background)


        If My.Settings.gravitySet = True Then

            gravityCheck.Checked = True
        End If

        If My.Settings.warpSet = True Then
            warpCheck.Checked = True

        End If

        If My.Settings.boundarySet = True Then
            boundaryCheck.Checked = True

        End If


        If My.Settings.setObject = True Then
            objectOnBox.Checked = True

        End If

        xAmount.Text = My.Settings.xAmount
        yAmount.Text = My.Settings.yAmount


        pText1.Text = My.Settings.phrase1
        pText2.Text = My.Settings.phrase2
        pText3.Text = My.Settings.phrase3
        pText4.Text = My.Settings.phrase4
        pText5.Text = My.Settings.phrase5

    End Sub

    Private Sub resetSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resetSetting.Click
        Dim msgRes As DialogResult
        msgRes = MessageBox.Show("Are you sure you want to erase all saved data?", "Warning:", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If msgRes = DialogResult.Yes Then

            My.Settings.phrase1 = ""
            My.Settings.phrase2 = ""
            My.Settings.phrase3 = ""
            My.Settings.phrase4 = ""
            My.Settings.phrase5 = ""
            My.Settings.warpSet = False
            My.Settings.gravitySet = False
            My.Settings.boundarySet = False
        End If
    End Sub

    Private Sub refreshMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles refreshMove.Click
        xAmount.Text = My.Settings.xAmount
        yAmount.Text = My.Settings.yAmount

    End Sub

    Private Sub refreshSpeech_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles refreshSpeech.Click
        pText1.Text = My.Settings.phrase1
        pText2.Text = My.Settings.phrase2
        pText3.Text = My.Settings.phrase3
        pText4.Text = My.Settings.phrase4
        pText5.Text = My.Settings.phrase5


    End Sub
End Class
