''' <summary>
''' Main menu window that shows the logo and theme at start, then rebuilds a saved buddy from the
''' name and three part numbers held in My.Settings when loadBuddy is clicked. The images come from
''' loose PNG files or from embedded resources, depending on rLocation. The other handlers open the
''' Editor, Resource_Edit or DesktopBuddy forms, or launch outside programs. Most of those programs'
''' paths come from settings, and a launch that throws shows an error box instead. Reset changes the
''' same settings that the load handler reads, so it controls what a later load can show.
''' </summary>
Public Class MainMenu

    '=================================Load========================================
    Private Sub MainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Sets the body animation to the exicute logo
        displayBody.Image = Image.FromFile("Logo.png")

        'Sets the picture to show above buddy to the display area
        displayArea.BackgroundImage = Image.FromFile("Theme.png")

        'Hides the legs and head animations until avalible
        displayLegs.Visible = False
        ' Head and legs stay hidden until loadBuddy_Click shows them, so at start only the logo in
        ' displayBody is visible over the theme.
        displayHead.Visible = False
    End Sub

    '================================Load Existing BUDDY==========================
    Private Sub loadBuddy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loadBuddy.Click
        'Makes the legs and head visible & avalible
        displayLegs.Visible = True
        displayHead.Visible = True
        ' With rLocation False, each image is read by a relative path resolved against the current
        ' working directory, so the PNG files must sit there or Image.FromFile throws
        ' FileNotFoundException; with True the images compiled into My.Resources are used instead.
        If My.Settings.rLocation = False Then
            ' Only the values 1, 2 and 3 match a Case. Any other number, such as the 0 written by
            ' Reset, leaves the previous image in place: for the body that is the logo set in
            ' Load, and for a first load the head has no image at all.
            Select Case My.Settings.headType
                Case Is = 1
                    displayHead.Image = Image.FromFile("Head1.png")
                Case Is = 2
                    displayHead.Image = Image.FromFile("Head2.png")
                Case Is = 3
                    displayHead.Image = Image.FromFile("Head3.png")
            End Select

            ' Same 1 to 3 mapping for the body, replacing the logo set in Load.
            Select Case My.Settings.bodyType
                Case Is = 1
                    displayBody.Image = Image.FromFile("Body1.png")
                Case Is = 2
                    displayBody.Image = Image.FromFile("Body2.png")
                Case Is = 3
                    displayBody.Image = Image.FromFile("Body3.png")
            End Select

            Select Case My.Settings.legType
                Case Is = 1
                    displayLegs.Image = Image.FromFile("Legs1.png")
                Case Is = 2
                    displayLegs.Image = Image.FromFile("Legs2.png")
                Case Is = 3
                    displayLegs.Image = Image.FromFile("Legs3.png")
            End Select

        Else
            ' Same part-number mapping as the file branch, but taken from embedded resources, so
            ' no file on disk is needed.
            Select Case My.Settings.headType
                Case Is = 1
                    displayHead.Image = My.Resources.Head1
                Case Is = 2
                    displayHead.Image = My.Resources.Head2
                Case Is = 3
                    displayHead.Image = My.Resources.Head3
            End Select

            Select Case My.Settings.bodyType
                Case Is = 1
                    displayBody.Image = My.Resources.Body1
                Case Is = 2
                    displayBody.Image = My.Resources.Body2
                Case Is = 3
                    displayBody.Image = My.Resources.Body3
            End Select

            Select Case My.Settings.legType
                Case Is = 1
                    displayLegs.Image = My.Resources.Legs1
                Case Is = 2
                    displayLegs.Image = My.Resources.Legs2
                Case Is = 3
                    displayLegs.Image = My.Resources.Legs3
            End Select
        End If
        ' After Reset the name is empty, so the bar reads just "Buddy Name: ".
        nameBar.Text = "Buddy Name: " & My.Settings.buddyName
        
    End Sub

    '===============================BUTTON CLICKS==============================
    Private Sub newBuddy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newBuddy.Click
        'Plays the static noise in the background
        My.Computer.Audio.Play(My.Resources.Static_1_Noise, AudioPlayMode.Background)
        'Open buddy creation
        Editor.Show()
    End Sub

    Private Sub ThemeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThemeToolStripMenuItem.Click
        'Try to open image program user picks
        Try
            ' imagePref goes straight to Process.Start, so it can be a program path or anything
            ' the shell can open; an empty or unknown value throws and is caught below.
            Process.Start(My.Settings.imagePref)
            'If image program is not found catch error
        Catch ex As Exception
            MessageBox.Show("Could not open image editor", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BuddyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuddyToolStripMenuItem.Click
        ' Background mode returns at once, so Resource_Edit opens while the static sound is still
        ' playing.
        My.Computer.Audio.Play(My.Resources.Static_1_Noise, AudioPlayMode.Background)
        Resource_Edit.Show()
    End Sub

    ''' <summary>
    ''' DesktopBuddy is shown before this form closes, so the buddy window is already open when the
    ''' menu goes away.
    ''' </summary>
    Private Sub runBuddy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles runBuddy.Click
        'Show desktop buddy form
        DesktopBuddy.Show()
        'close main menu
        Me.Close()
    End Sub

    Private Sub ResetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetToolStripMenuItem.Click
        ' Only a Yes answer touches the settings; No or closing the box leaves them unchanged.
        If MessageBox.Show("Are you sure you want to reset all the saved data?", "Warning:", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then

            ' These assignments change My.Settings in memory; this handler makes no Save call.
            My.Settings.buddyName = ""
            ' 0 is outside the 1 to 3 range that loadBuddy_Click handles, so loading after a reset
            ' keeps whatever images are already shown.
            My.Settings.headType = 0
            My.Settings.bodyType = 0
            My.Settings.legType = 0
        End If
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        'closes the program
        Me.Close()
    End Sub

    ''' <summary>
    ''' Read_Me.rtf is a relative path, resolved against the current working directory when Wordpad
    ''' starts.
    ''' </summary>
    Private Sub HowToToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToToolStripMenuItem.Click
        'Opens the help file (located here:"See General Option" in project options)
        Process.Start("Wordpad.exe", "Read_Me.rtf")
    End Sub

    ''' <summary>
    ''' A URL passed to Process.Start is handed to the shell, which opens it in the default browser.
    ''' </summary>
    Private Sub WebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebsiteToolStripMenuItem.Click
        'Opens the website
        Process.Start("http://brarilio.example/#Home")
    End Sub

    ''' <summary>
    ''' The text is fixed here and is not read from the assembly.
    ''' </summary>
    Private Sub BuildVersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuildVersionToolStripMenuItem.Click
        'Labels this build version followed by the copyright date and self
        MessageBox.Show("Beta 1.3                 " & vbCrLf & _
                        "MeldeTo (C) 2011       ", "Build Version:", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub CreditsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreditsToolStripMenuItem.Click
        MessageBox.Show("Special thanks to Alex who contributed a lot to the developement of this program. ", "Special Thanks", MessageBoxButtons.OK)
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        Try
            ' This starts another copy by name; a failed launch shows the message.
            Process.Start("DesktopBuddyCreator")
        Catch ex As Exception
            MessageBox.Show("Could not start another Desktop Buddy Creator.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SoundToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoundToolStripMenuItem.Click
        'try to open sound recorder
        Try
            ' Same pattern as the theme item: soundPref goes to Process.Start, and any launch
            ' failure ends in the message below.
            Process.Start(My.Settings.soundPref)
            'if sound recorder can't be opened
        Catch ex As Exception
            MessageBox.Show("Could not open Sound Recorder.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

   
End Class
