''' <summary>
''' Lets the user pick one image or sound resource file from the menu, preview it, and hand it to an
''' external editor or viewer. Each pick handler writes the shared pair selection and Stype, and the
''' Edit, Replace and View buttons read that pair to choose which program to start and with which
''' file. Images are previewed by loading them from disk into showFile. Sounds are played in the
''' background and shown with a placeholder picture. Each change of the preview image passes through
''' the BackgroundImageChanged handler, which disposes the image being replaced. The editor choices,
''' their reset and the texture pack choice are stored in My.Settings.
''' </summary>
Public Class Resource_Edit
    Dim selection As String 'The file to be processed
    Dim Stype As Boolean 'Differenciation between image and sound type editor
    Private Sub Resource_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The file is loaded from the working directory, and the BackgroundImageChanged handler
        ' records it in Tag, so it is released once the first pick replaces it.
        showFile.BackgroundImage = Image.FromFile("Logo.png") 'Set the logo as default opening image
    End Sub

    'Start editor
    Private Sub startEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startEdit.Click
        ' Stype is False until an image is picked, so a press before any pick takes the sound
        ' branch with selection still Nothing.
        If Stype = True Then 'If we are using Image editor
            showFile.BackgroundImage = My.Resources.ImaType 'set image to image type
            Try
                ' The file name goes in as the argument string, and none of the selection names
                ' contain spaces, so each reaches the editor as one argument. For example, after
                ' Head 2 is picked under the default preference, this runs mspaint.exe with
                ' Head2.png.
                Process.Start(My.Settings.imagePref, selection) 'Try to open the file in the image editor
            Catch ex As Exception
                MessageBox.Show("Could not open MS Paint.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            showFile.BackgroundImage = My.Resources.PicType 'Set image to sound type
            Try
                ' Under the default preference, a pick of Voice 2 runs sndrec32.exe with
                ' BuddyVoice2.wav; an exception from a missing or invalid program is caught and
                ' reported, not raised.
                Process.Start(My.Settings.soundPref, selection) 'Try to open the file in the sound editor
            Catch ex As Exception
                MessageBox.Show("Could not open Sound Recorder.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    'String Selection
    Private Sub MainThemeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainThemeToolStripMenuItem.Click
        ' selection is a bare name, so both Image.FromFile and the started editor resolve it
        ' against the current working directory, not the executable's folder.
        selection = "Theme.png" 'Process Theme.png
        resourceName.Text = "Main Theme.png" 'Set display text
        ' Image.FromFile holds the file open until the image is disposed, which
        ' showFile_BackgroundImageChanged does once another image replaces it.
        showFile.BackgroundImage = Image.FromFile("Theme.png") 'Output the chosen file
        ' Stype True routes the Edit button to the image editor and the View button to
        ' explorer.exe.
        Stype = True
    End Sub

    ''' <summary>
    ''' Each image pick below follows the same three steps as Main Theme, differing only in file
    ''' name and label; the label spaces out the name but keeps the file's own extension.
    ''' </summary>
    Private Sub MainLogoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainLogoToolStripMenuItem.Click
        selection = "Logo.png"
        resourceName.Text = "Main Logo.png"
        showFile.BackgroundImage = Image.FromFile("Logo.png")
        Stype = True
    End Sub

    Private Sub Head1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Head1ToolStripMenuItem.Click
        selection = "Head1.png"
        resourceName.Text = "Head 1.png"
        showFile.BackgroundImage = Image.FromFile("Head1.png")
        Stype = True
    End Sub

    Private Sub Head2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Head2ToolStripMenuItem.Click
        selection = "Head2.png"
        resourceName.Text = "Head 2.png"
        showFile.BackgroundImage = Image.FromFile("Head2.png")
        Stype = True
    End Sub

    Private Sub Head3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Head3ToolStripMenuItem.Click
        selection = "Head3.png"
        resourceName.Text = "Head 3.png"
        showFile.BackgroundImage = Image.FromFile("Head3.png")
        Stype = True
    End Sub

    Private Sub Body1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Body1ToolStripMenuItem.Click
        selection = "Body1.png"
        resourceName.Text = "Body 1.png"
        showFile.BackgroundImage = Image.FromFile("Body1.png")
        Stype = True
    End Sub

    Private Sub Body2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Body2ToolStripMenuItem.Click
        selection = "Body2.png"
        resourceName.Text = "Body 2.png"
        showFile.BackgroundImage = Image.FromFile("Body2.png")
        Stype = True
    End Sub

    Private Sub Body3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Body3ToolStripMenuItem.Click
        selection = "Body3.png"
        resourceName.Text = "Body 3.png"
        showFile.BackgroundImage = Image.FromFile("Body3.png")
        Stype = True
    End Sub

    Private Sub Legs1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Legs1ToolStripMenuItem.Click
        selection = "Legs1.png"
        resourceName.Text = "Legs 1.png"
        showFile.BackgroundImage = Image.FromFile("Legs1.png")
        Stype = True
    End Sub

    Private Sub Legs2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Legs2ToolStripMenuItem.Click
        selection = "Legs2.png"
        resourceName.Text = "Legs 2.png"
        showFile.BackgroundImage = Image.FromFile("Legs2.png")
        Stype = True
    End Sub

    Private Sub Legs3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Legs3ToolStripMenuItem.Click
        selection = "Legs3.png"
        resourceName.Text = "Legs 3.png"
        showFile.BackgroundImage = Image.FromFile("Legs3.png")
        Stype = True
    End Sub

    ''' <summary>
    ''' Sound picks keep the same selection and label steps but play the file instead of loading it
    ''' into the preview, and set Stype False so the buttons use the sound editor and the audio
    ''' player.
    ''' </summary>
    Private Sub Voice1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Voice1ToolStripMenuItem.Click
        selection = "BuddyVoice1.wav"
        resourceName.Text = "Voice 1.wav"
        ' Background mode returns at once, so the form stays responsive while the sound plays.
        My.Computer.Audio.Play("BuddyVoice1.wav", AudioPlayMode.Background) 'Play the sound selected
        ' The placeholder picture stands in for the sound, since a wav file has no image to show.
        showFile.BackgroundImage = My.Resources.PicType
        Stype = False
    End Sub

    Private Sub Voice2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Voice2ToolStripMenuItem.Click
        selection = "BuddyVoice2.wav"
        resourceName.Text = "Voice 2.wav"
        My.Computer.Audio.Play("BuddyVoice2.wav", AudioPlayMode.Background)
        showFile.BackgroundImage = My.Resources.PicType
        Stype = False
    End Sub

    Private Sub Voice3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Voice3ToolStripMenuItem.Click
        selection = "BuddyVoice3.wav"
        resourceName.Text = "Voice 3.wav"
        My.Computer.Audio.Play("BuddyVoice3.wav", AudioPlayMode.Background)
        showFile.BackgroundImage = My.Resources.PicType
        Stype = False
    End Sub

    Private Sub BuddyObjectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuddyObjectToolStripMenuItem.Click
        selection = "ObjectSound.wav"
        resourceName.Text = "Buddy Object.wav"
        My.Computer.Audio.Play("ObjectSound.wav", AudioPlayMode.Background)
        showFile.BackgroundImage = My.Resources.PicType
        Stype = False
    End Sub

    ''' <summary>
    ''' Disposes the image that the new one replaces, so a picked file is not held open while its
    ''' editor saves over it.
    ''' </summary>
    Private Sub showFile_BackgroundImageChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles showFile.BackgroundImageChanged
        ' Tag holds the image shown before this change. It is disposed only after the new image is
        ' already assigned, so the control never paints a disposed image. On the first change Tag
        ' is Nothing and nothing is disposed.
        If showFile.Tag IsNot Nothing Then CType(showFile.Tag, Image).Dispose()
        ' The current image is kept here so the next change can dispose it.
        showFile.Tag = showFile.BackgroundImage
    End Sub

    ''' <summary>
    ''' Unlike the Edit button, no file name is passed, so the editor opens empty for a new piece
    ''' instead of the selected file.
    ''' </summary>
    Private Sub replaceNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles replaceNew.Click
        If Stype = True Then
            Try
                Process.Start(My.Settings.imagePref) 'Attempt to open image editor
            Catch ex As Exception
                MessageBox.Show("Could not open MS Paint.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            Try
                Process.Start(My.Settings.soundPref) 'Attempt to open sound editor
            Catch ex As Exception
                MessageBox.Show("Could not open Sound Recorder.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If
    End Sub

    'Close, activate main menu
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ' The main menu is shown before this form closes, so an open window stays on screen
        ' between the two.
        MainMenu.Show() 'Show the main menu
        Me.Close() 'Close the resource editor
    End Sub

    Private Sub QuickHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuickHelpToolStripMenuItem.Click
        MessageBox.Show("This program is used to quickly and easily access and edit the resource files used by the Desktop Buddy Creator. Use the menu bar to select the certian resource to get a preview of it in the area below. Using the buttons, you can edit the resource and draw or record your own piece, and create a new file to replace the old one.", "Quick Help", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ReadMeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadMeToolStripMenuItem.Click
        ' Read_Me.rtf is a relative name and is resolved against the working directory; this call
        ' is not wrapped in a handler like the editor launches are.
        Process.Start("Wordpad.exe", "Read_Me.rtf") 'Open the read me in wordpad
    End Sub

    Private Sub CurrentIssuesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentIssuesToolStripMenuItem.Click
        MessageBox.Show("These are the current known issues that we are currently working on:" + vbNewLine + vbNewLine + "- Selecting Texture packs." + vbNewLine + "- Resetting to defaults.", "Known Issues", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub WebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebsiteToolStripMenuItem.Click
        ' A URL given to Process.Start is opened through the shell by whatever program handles web
        ' links.
        Process.Start("http://buddysite.example/#Home") 'open website in browser
    End Sub

    'Imput box to select preferred editor
    Private Sub ImageEditorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImageEditorToolStripMenuItem.Click
        ' Cancel returns an empty string, which keeps the stored preference.
        Dim chosen As String = InputBox("Choose your default editor: ", "Image Preferences", "mspaint.exe")
        ' An entry the user clears to empty and confirms is treated the same as Cancel.
        If chosen <> "" Then My.Settings.imagePref = chosen 'Set image pref to input
    End Sub

    Private Sub SoundEditorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoundEditorToolStripMenuItem.Click
        ' The default text is the same value the reset menu restores; Cancel keeps the preference.
        Dim chosen As String = InputBox("Choose your default editor: ", "Sound Preferences", "sndrec32.exe")
        ' The string is stored as is and is only checked when the next Process.Start call uses it.
        If chosen <> "" Then My.Settings.soundPref = chosen 'Set sound pref to input
    End Sub

    'Play the file in question
    Private Sub viewFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles viewFile.Click
        ' Stype decides the branch even if selection is still Nothing, which sends the image
        ' branch or the sound branch into the Catch.
        If Stype = True Then 'If file is an image
            Try
                ' Passing the file to explorer.exe opens it with the program the shell associates
                ' with its extension.
                Process.Start("explorer.exe", selection) 'Open image file in the default viewer
            Catch ex As Exception
                MessageBox.Show("Could not open the image viewer.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            Try
                ' A press before any file is picked fails here too and shows the message.
                My.Computer.Audio.Play(selection, AudioPlayMode.Background) 'play audio in background
            Catch ex As Exception
                MessageBox.Show("Could not play the sound.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' These are the same values offered as defaults by the two preference input boxes.
    ''' </summary>
    Private Sub PreferencesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreferencesToolStripMenuItem1.Click
        My.Settings.soundPref = "sndrec32.exe" 'Reset sound preference to default
        My.Settings.imagePref = "mspaint.exe" 'Reset image preference to default
    End Sub

    Private Sub ClassicPackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassicPackToolStripMenuItem.Click
        MessageBox.Show("The Classic Pack has been selected." + vbNewLine + "(See help manual for more info.)", "Warning:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ' The Classic Pack and the default body files both set rLocation True, and only the
        ' own-images choice sets it False.
        My.Settings.rLocation = True
    End Sub

    Private Sub BodyFilesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BodyFilesToolStripMenuItem.Click
        MessageBox.Show("This sets the images of the Desktop Buddy to the defaults." + vbNewLine + "To use your own choose the 'YOUR OWN' tab under select texture pack. (See help manual!)", "Warning:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        My.Settings.rLocation = True
    End Sub

    Private Sub OtherToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtherToolStripMenuItem.Click
        MessageBox.Show("This will allow you to upload your own images to the Desktop Buddy." + vbNewLine + "Make sure the correct image files are in the right folder. (See help manual!)", "Warning:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ' Like the two pack choices above, this only stores the flag and shows a warning; it
        ' reloads no images on this form.
        My.Settings.rLocation = False

    End Sub
End Class
