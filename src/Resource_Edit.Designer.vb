<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Resource_Edit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClassicPackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PresidentsPackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnimalPackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetToDefaultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreferencesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BodyFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AudioFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThemesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageEditorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoundEditorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThemesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainThemeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainLogoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BodyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Head1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Head2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Head3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BodyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Body1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Body2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Body3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LegsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Legs1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Legs2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Legs3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AudioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuddyVoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Voice1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Voice2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Voice3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuddyObjectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadMeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuickHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentIssuesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.showFile = New System.Windows.Forms.PictureBox()
        Me.mainPanel = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.viewFile = New System.Windows.Forms.Button()
        Me.startEdit = New System.Windows.Forms.Button()
        Me.replaceNew = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.resourceName = New System.Windows.Forms.Label()
        Me.resourceDescription = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.showFile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mainPanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ThemesToolStripMenuItem, Me.BodyToolStripMenuItem, Me.AudioToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(390, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.ResetToDefaultToolStripMenuItem, Me.PreferencesToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClassicPackToolStripMenuItem, Me.PresidentsPackToolStripMenuItem, Me.AnimalPackToolStripMenuItem, Me.OtherToolStripMenuItem})
        Me.NewToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewToolStripMenuItem.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.NewToolStripMenuItem.Text = "Select Texture Pack"
        '
        'ClassicPackToolStripMenuItem
        '
        Me.ClassicPackToolStripMenuItem.Name = "ClassicPackToolStripMenuItem"
        Me.ClassicPackToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ClassicPackToolStripMenuItem.Text = "Classic Pack"
        '
        'PresidentsPackToolStripMenuItem
        '
        Me.PresidentsPackToolStripMenuItem.Name = "PresidentsPackToolStripMenuItem"
        Me.PresidentsPackToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PresidentsPackToolStripMenuItem.Text = "Presidents Pack"
        '
        'AnimalPackToolStripMenuItem
        '
        Me.AnimalPackToolStripMenuItem.Name = "AnimalPackToolStripMenuItem"
        Me.AnimalPackToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AnimalPackToolStripMenuItem.Text = "Animal Pack"
        '
        'OtherToolStripMenuItem
        '
        Me.OtherToolStripMenuItem.Font = New System.Drawing.Font("Rockwell Extra Bold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherToolStripMenuItem.Name = "OtherToolStripMenuItem"
        Me.OtherToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.OtherToolStripMenuItem.Text = "Your Own"
        '
        'ResetToDefaultToolStripMenuItem
        '
        Me.ResetToDefaultToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PreferencesToolStripMenuItem1, Me.BodyFilesToolStripMenuItem, Me.AudioFilesToolStripMenuItem, Me.ThemesToolStripMenuItem1})
        Me.ResetToDefaultToolStripMenuItem.Name = "ResetToDefaultToolStripMenuItem"
        Me.ResetToDefaultToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.ResetToDefaultToolStripMenuItem.Text = "Reset To Default"
        '
        'PreferencesToolStripMenuItem1
        '
        Me.PreferencesToolStripMenuItem1.Name = "PreferencesToolStripMenuItem1"
        Me.PreferencesToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.PreferencesToolStripMenuItem1.Text = "Preferences"
        '
        'BodyFilesToolStripMenuItem
        '
        Me.BodyFilesToolStripMenuItem.Name = "BodyFilesToolStripMenuItem"
        Me.BodyFilesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.BodyFilesToolStripMenuItem.Text = "Body Files"
        '
        'AudioFilesToolStripMenuItem
        '
        Me.AudioFilesToolStripMenuItem.Name = "AudioFilesToolStripMenuItem"
        Me.AudioFilesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AudioFilesToolStripMenuItem.Text = "Audio Files"
        '
        'ThemesToolStripMenuItem1
        '
        Me.ThemesToolStripMenuItem1.Name = "ThemesToolStripMenuItem1"
        Me.ThemesToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ThemesToolStripMenuItem1.Text = "Themes"
        '
        'PreferencesToolStripMenuItem
        '
        Me.PreferencesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImageEditorToolStripMenuItem, Me.SoundEditorToolStripMenuItem})
        Me.PreferencesToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreferencesToolStripMenuItem.ForeColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.PreferencesToolStripMenuItem.Name = "PreferencesToolStripMenuItem"
        Me.PreferencesToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.PreferencesToolStripMenuItem.Text = "Preferences"
        '
        'ImageEditorToolStripMenuItem
        '
        Me.ImageEditorToolStripMenuItem.Name = "ImageEditorToolStripMenuItem"
        Me.ImageEditorToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ImageEditorToolStripMenuItem.Text = "Image Editor"
        '
        'SoundEditorToolStripMenuItem
        '
        Me.SoundEditorToolStripMenuItem.Name = "SoundEditorToolStripMenuItem"
        Me.SoundEditorToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SoundEditorToolStripMenuItem.Text = "Sound Editor"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'ThemesToolStripMenuItem
        '
        Me.ThemesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainThemeToolStripMenuItem, Me.MainLogoToolStripMenuItem})
        Me.ThemesToolStripMenuItem.Name = "ThemesToolStripMenuItem"
        Me.ThemesToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.ThemesToolStripMenuItem.Text = "Themes"
        '
        'MainThemeToolStripMenuItem
        '
        Me.MainThemeToolStripMenuItem.Name = "MainThemeToolStripMenuItem"
        Me.MainThemeToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.MainThemeToolStripMenuItem.Text = "Main Theme"
        '
        'MainLogoToolStripMenuItem
        '
        Me.MainLogoToolStripMenuItem.Name = "MainLogoToolStripMenuItem"
        Me.MainLogoToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.MainLogoToolStripMenuItem.Text = "Main Logo"
        '
        'BodyToolStripMenuItem
        '
        Me.BodyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HeadToolStripMenuItem, Me.BodyToolStripMenuItem1, Me.LegsToolStripMenuItem})
        Me.BodyToolStripMenuItem.Name = "BodyToolStripMenuItem"
        Me.BodyToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.BodyToolStripMenuItem.Text = "Body"
        '
        'HeadToolStripMenuItem
        '
        Me.HeadToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Head1ToolStripMenuItem, Me.Head2ToolStripMenuItem, Me.Head3ToolStripMenuItem})
        Me.HeadToolStripMenuItem.Name = "HeadToolStripMenuItem"
        Me.HeadToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.HeadToolStripMenuItem.Text = "Head"
        '
        'Head1ToolStripMenuItem
        '
        Me.Head1ToolStripMenuItem.Name = "Head1ToolStripMenuItem"
        Me.Head1ToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.Head1ToolStripMenuItem.Text = "Head 1"
        '
        'Head2ToolStripMenuItem
        '
        Me.Head2ToolStripMenuItem.Name = "Head2ToolStripMenuItem"
        Me.Head2ToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.Head2ToolStripMenuItem.Text = "Head 2"
        '
        'Head3ToolStripMenuItem
        '
        Me.Head3ToolStripMenuItem.Name = "Head3ToolStripMenuItem"
        Me.Head3ToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.Head3ToolStripMenuItem.Text = "Head 3"
        '
        'BodyToolStripMenuItem1
        '
        Me.BodyToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Body1ToolStripMenuItem, Me.Body2ToolStripMenuItem, Me.Body3ToolStripMenuItem})
        Me.BodyToolStripMenuItem1.Name = "BodyToolStripMenuItem1"
        Me.BodyToolStripMenuItem1.Size = New System.Drawing.Size(99, 22)
        Me.BodyToolStripMenuItem1.Text = "Body"
        '
        'Body1ToolStripMenuItem
        '
        Me.Body1ToolStripMenuItem.Name = "Body1ToolStripMenuItem"
        Me.Body1ToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.Body1ToolStripMenuItem.Text = "Body 1"
        '
        'Body2ToolStripMenuItem
        '
        Me.Body2ToolStripMenuItem.Name = "Body2ToolStripMenuItem"
        Me.Body2ToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.Body2ToolStripMenuItem.Text = "Body 2"
        '
        'Body3ToolStripMenuItem
        '
        Me.Body3ToolStripMenuItem.Name = "Body3ToolStripMenuItem"
        Me.Body3ToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.Body3ToolStripMenuItem.Text = "Body 3"
        '
        'LegsToolStripMenuItem
        '
        Me.LegsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Legs1ToolStripMenuItem, Me.Legs2ToolStripMenuItem, Me.Legs3ToolStripMenuItem})
        Me.LegsToolStripMenuItem.Name = "LegsToolStripMenuItem"
        Me.LegsToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.LegsToolStripMenuItem.Text = "Legs"
        '
        'Legs1ToolStripMenuItem
        '
        Me.Legs1ToolStripMenuItem.Name = "Legs1ToolStripMenuItem"
        Me.Legs1ToolStripMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.Legs1ToolStripMenuItem.Text = "Legs 1"
        '
        'Legs2ToolStripMenuItem
        '
        Me.Legs2ToolStripMenuItem.Name = "Legs2ToolStripMenuItem"
        Me.Legs2ToolStripMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.Legs2ToolStripMenuItem.Text = "Legs 2"
        '
        'Legs3ToolStripMenuItem
        '
        Me.Legs3ToolStripMenuItem.Name = "Legs3ToolStripMenuItem"
        Me.Legs3ToolStripMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.Legs3ToolStripMenuItem.Text = "Legs 3"
        '
        'AudioToolStripMenuItem
        '
        Me.AudioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BuddyVoiceToolStripMenuItem, Me.BuddyObjectToolStripMenuItem})
        Me.AudioToolStripMenuItem.Name = "AudioToolStripMenuItem"
        Me.AudioToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.AudioToolStripMenuItem.Text = "Audio"
        '
        'BuddyVoiceToolStripMenuItem
        '
        Me.BuddyVoiceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Voice1ToolStripMenuItem, Me.Voice2ToolStripMenuItem, Me.Voice3ToolStripMenuItem})
        Me.BuddyVoiceToolStripMenuItem.Name = "BuddyVoiceToolStripMenuItem"
        Me.BuddyVoiceToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.BuddyVoiceToolStripMenuItem.Text = "Buddy Voice"
        '
        'Voice1ToolStripMenuItem
        '
        Me.Voice1ToolStripMenuItem.Name = "Voice1ToolStripMenuItem"
        Me.Voice1ToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.Voice1ToolStripMenuItem.Text = "Voice 1"
        '
        'Voice2ToolStripMenuItem
        '
        Me.Voice2ToolStripMenuItem.Name = "Voice2ToolStripMenuItem"
        Me.Voice2ToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.Voice2ToolStripMenuItem.Text = "Voice 2"
        '
        'Voice3ToolStripMenuItem
        '
        Me.Voice3ToolStripMenuItem.Name = "Voice3ToolStripMenuItem"
        Me.Voice3ToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.Voice3ToolStripMenuItem.Text = "Voice 3"
        '
        'BuddyObjectToolStripMenuItem
        '
        Me.BuddyObjectToolStripMenuItem.Name = "BuddyObjectToolStripMenuItem"
        Me.BuddyObjectToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.BuddyObjectToolStripMenuItem.Text = "Buddy Object"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReadMeToolStripMenuItem, Me.QuickHelpToolStripMenuItem, Me.WebsiteToolStripMenuItem, Me.CurrentIssuesToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ReadMeToolStripMenuItem
        '
        Me.ReadMeToolStripMenuItem.Name = "ReadMeToolStripMenuItem"
        Me.ReadMeToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.ReadMeToolStripMenuItem.Text = "How To"
        '
        'QuickHelpToolStripMenuItem
        '
        Me.QuickHelpToolStripMenuItem.Name = "QuickHelpToolStripMenuItem"
        Me.QuickHelpToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.QuickHelpToolStripMenuItem.Text = "Quick Help"
        '
        'WebsiteToolStripMenuItem
        '
        Me.WebsiteToolStripMenuItem.Name = "WebsiteToolStripMenuItem"
        Me.WebsiteToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.WebsiteToolStripMenuItem.Text = "Website"
        '
        'CurrentIssuesToolStripMenuItem
        '
        Me.CurrentIssuesToolStripMenuItem.Name = "CurrentIssuesToolStripMenuItem"
        Me.CurrentIssuesToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.CurrentIssuesToolStripMenuItem.Text = "Current Issues"
        '
        'showFile
        '
        Me.showFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.showFile.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.showFile.Location = New System.Drawing.Point(5, 70)
        Me.showFile.Name = "showFile"
        Me.showFile.Size = New System.Drawing.Size(185, 150)
        Me.showFile.TabIndex = 1
        Me.showFile.TabStop = False
        '
        'mainPanel
        '
        Me.mainPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mainPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mainPanel.Controls.Add(Me.Panel1)
        Me.mainPanel.Controls.Add(Me.Label1)
        Me.mainPanel.Controls.Add(Me.resourceName)
        Me.mainPanel.Controls.Add(Me.resourceDescription)
        Me.mainPanel.Controls.Add(Me.showFile)
        Me.mainPanel.Location = New System.Drawing.Point(0, 27)
        Me.mainPanel.Name = "mainPanel"
        Me.mainPanel.Size = New System.Drawing.Size(392, 227)
        Me.mainPanel.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.viewFile)
        Me.Panel1.Controls.Add(Me.startEdit)
        Me.Panel1.Controls.Add(Me.replaceNew)
        Me.Panel1.Location = New System.Drawing.Point(194, 70)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(190, 150)
        Me.Panel1.TabIndex = 6
        '
        'viewFile
        '
        Me.viewFile.Location = New System.Drawing.Point(41, 18)
        Me.viewFile.Name = "viewFile"
        Me.viewFile.Size = New System.Drawing.Size(110, 31)
        Me.viewFile.TabIndex = 8
        Me.viewFile.Text = "View/Play"
        Me.viewFile.UseVisualStyleBackColor = True
        '
        'startEdit
        '
        Me.startEdit.Location = New System.Drawing.Point(41, 61)
        Me.startEdit.Name = "startEdit"
        Me.startEdit.Size = New System.Drawing.Size(110, 31)
        Me.startEdit.TabIndex = 4
        Me.startEdit.Text = "Edit"
        Me.startEdit.UseVisualStyleBackColor = True
        '
        'replaceNew
        '
        Me.replaceNew.Location = New System.Drawing.Point(41, 103)
        Me.replaceNew.Name = "replaceNew"
        Me.replaceNew.Size = New System.Drawing.Size(110, 31)
        Me.replaceNew.TabIndex = 5
        Me.replaceNew.Text = "Create New"
        Me.replaceNew.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("SF Movie Poster", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(206, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 17)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Action:"
        '
        'resourceName
        '
        Me.resourceName.AutoSize = True
        Me.resourceName.BackColor = System.Drawing.Color.Transparent
        Me.resourceName.Location = New System.Drawing.Point(10, 54)
        Me.resourceName.Name = "resourceName"
        Me.resourceName.Size = New System.Drawing.Size(57, 13)
        Me.resourceName.TabIndex = 3
        Me.resourceName.Text = "Image.png"
        '
        'resourceDescription
        '
        Me.resourceDescription.AutoSize = True
        Me.resourceDescription.BackColor = System.Drawing.Color.Transparent
        Me.resourceDescription.Font = New System.Drawing.Font("SF Movie Poster", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resourceDescription.Location = New System.Drawing.Point(10, 17)
        Me.resourceDescription.Name = "resourceDescription"
        Me.resourceDescription.Size = New System.Drawing.Size(117, 17)
        Me.resourceDescription.TabIndex = 2
        Me.resourceDescription.Text = "Resource File:"
        '
        'Resource_Edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(390, 264)
        Me.Controls.Add(Me.mainPanel)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Resource_Edit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Resource Editor"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.showFile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mainPanel.ResumeLayout(False)
        Me.mainPanel.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetToDefaultToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThemesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainThemeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainLogoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BodyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Head1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Head2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Head3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BodyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Body1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Body2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Body3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LegsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Legs1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Legs2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Legs3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AudioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuddyVoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuddyObjectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents showFile As System.Windows.Forms.PictureBox
    Friend WithEvents mainPanel As System.Windows.Forms.Panel
    Friend WithEvents resourceName As System.Windows.Forms.Label
    Friend WithEvents resourceDescription As System.Windows.Forms.Label
    Friend WithEvents startEdit As System.Windows.Forms.Button
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents replaceNew As System.Windows.Forms.Button
    Friend WithEvents Voice1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Voice2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Voice3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents viewFile As System.Windows.Forms.Button
    Friend WithEvents PreferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadMeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentIssuesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageEditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoundEditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClassicPackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PresidentsPackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreferencesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BodyFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AudioFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThemesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnimalPackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
