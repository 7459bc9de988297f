<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainMenu))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.fileMenu = New System.Windows.Forms.ToolStripDropDownButton()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.editMenu = New System.Windows.Forms.ToolStripDropDownButton()
        Me.BuddyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThemeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.helpMenu = New System.Windows.Forms.ToolStripDropDownButton()
        Me.BuildVersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreditsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.nameBar = New System.Windows.Forms.ToolStripLabel()
        Me.buttonPanel = New System.Windows.Forms.Panel()
        Me.runBuddy = New System.Windows.Forms.Button()
        Me.loadBuddy = New System.Windows.Forms.Button()
        Me.newBuddy = New System.Windows.Forms.Button()
        Me.displayLegs = New System.Windows.Forms.PictureBox()
        Me.displayBody = New System.Windows.Forms.PictureBox()
        Me.displayHead = New System.Windows.Forms.PictureBox()
        Me.displayArea = New System.Windows.Forms.PictureBox()
        Me.ToolStrip1.SuspendLayout()
        Me.buttonPanel.SuspendLayout()
        CType(Me.displayLegs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.displayBody, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.displayHead, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.displayArea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.fileMenu, Me.editMenu, Me.helpMenu, Me.nameBar})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(390, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'fileMenu
        '
        Me.fileMenu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.fileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.ResetToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.fileMenu.Image = CType(resources.GetObject("fileMenu.Image"), System.Drawing.Image)
        Me.fileMenu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.fileMenu.Name = "fileMenu"
        Me.fileMenu.Size = New System.Drawing.Size(36, 22)
        Me.fileMenu.Text = "File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Font = New System.Drawing.Font("Terminator Two", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewToolStripMenuItem.ForeColor = System.Drawing.Color.DarkGreen
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.NewToolStripMenuItem.Text = "Run Multiple"
        '
        'ResetToolStripMenuItem
        '
        Me.ResetToolStripMenuItem.Font = New System.Drawing.Font("Terminator Two", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetToolStripMenuItem.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
        Me.ResetToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ResetToolStripMenuItem.Text = "Reset Data"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Font = New System.Drawing.Font("Terminator Two", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'editMenu
        '
        Me.editMenu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.editMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BuddyToolStripMenuItem, Me.ThemeToolStripMenuItem, Me.SoundToolStripMenuItem})
        Me.editMenu.Image = CType(resources.GetObject("editMenu.Image"), System.Drawing.Image)
        Me.editMenu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.editMenu.Name = "editMenu"
        Me.editMenu.Size = New System.Drawing.Size(38, 22)
        Me.editMenu.Text = "Edit"
        '
        'BuddyToolStripMenuItem
        '
        Me.BuddyToolStripMenuItem.Font = New System.Drawing.Font("Elephant", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuddyToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.BuddyToolStripMenuItem.Name = "BuddyToolStripMenuItem"
        Me.BuddyToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.BuddyToolStripMenuItem.Text = "All Resources"
        '
        'ThemeToolStripMenuItem
        '
        Me.ThemeToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThemeToolStripMenuItem.ForeColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ThemeToolStripMenuItem.Name = "ThemeToolStripMenuItem"
        Me.ThemeToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.ThemeToolStripMenuItem.Text = "Images"
        '
        'SoundToolStripMenuItem
        '
        Me.SoundToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoundToolStripMenuItem.ForeColor = System.Drawing.Color.DarkViolet
        Me.SoundToolStripMenuItem.Name = "SoundToolStripMenuItem"
        Me.SoundToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.SoundToolStripMenuItem.Text = "Sound"
        '
        'helpMenu
        '
        Me.helpMenu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.helpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BuildVersionToolStripMenuItem, Me.HowToToolStripMenuItem, Me.WebsiteToolStripMenuItem, Me.CreditsToolStripMenuItem})
        Me.helpMenu.Image = CType(resources.GetObject("helpMenu.Image"), System.Drawing.Image)
        Me.helpMenu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.helpMenu.Name = "helpMenu"
        Me.helpMenu.Size = New System.Drawing.Size(41, 22)
        Me.helpMenu.Text = "Help"
        '
        'BuildVersionToolStripMenuItem
        '
        Me.BuildVersionToolStripMenuItem.Font = New System.Drawing.Font("X-Files", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuildVersionToolStripMenuItem.ForeColor = System.Drawing.Color.Gray
        Me.BuildVersionToolStripMenuItem.Name = "BuildVersionToolStripMenuItem"
        Me.BuildVersionToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.BuildVersionToolStripMenuItem.Text = "Build Version"
        '
        'HowToToolStripMenuItem
        '
        Me.HowToToolStripMenuItem.Font = New System.Drawing.Font("Segoe Media Center Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HowToToolStripMenuItem.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.HowToToolStripMenuItem.Name = "HowToToolStripMenuItem"
        Me.HowToToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.HowToToolStripMenuItem.Text = "How To"
        '
        'WebsiteToolStripMenuItem
        '
        Me.WebsiteToolStripMenuItem.Font = New System.Drawing.Font("Whimsy TT", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebsiteToolStripMenuItem.ForeColor = System.Drawing.Color.OrangeRed
        Me.WebsiteToolStripMenuItem.Name = "WebsiteToolStripMenuItem"
        Me.WebsiteToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.WebsiteToolStripMenuItem.Text = "Website"
        '
        'CreditsToolStripMenuItem
        '
        Me.CreditsToolStripMenuItem.Font = New System.Drawing.Font("Chinyen", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditsToolStripMenuItem.ForeColor = System.Drawing.Color.Olive
        Me.CreditsToolStripMenuItem.Name = "CreditsToolStripMenuItem"
        Me.CreditsToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.CreditsToolStripMenuItem.Text = "Credits"
        '
        'nameBar
        '
        Me.nameBar.Name = "nameBar"
        Me.nameBar.Size = New System.Drawing.Size(71, 22)
        Me.nameBar.Text = "Buddy Name:"
        Me.nameBar.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'buttonPanel
        '
        Me.buttonPanel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.buttonPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.buttonPanel.Controls.Add(Me.runBuddy)
        Me.buttonPanel.Controls.Add(Me.loadBuddy)
        Me.buttonPanel.Controls.Add(Me.newBuddy)
        Me.buttonPanel.Location = New System.Drawing.Point(0, 28)
        Me.buttonPanel.Name = "buttonPanel"
        Me.buttonPanel.Size = New System.Drawing.Size(159, 226)
        Me.buttonPanel.TabIndex = 1
        '
        'runBuddy
        '
        Me.runBuddy.BackColor = System.Drawing.Color.Transparent
        Me.runBuddy.Location = New System.Drawing.Point(18, 160)
        Me.runBuddy.Name = "runBuddy"
        Me.runBuddy.Size = New System.Drawing.Size(114, 32)
        Me.runBuddy.TabIndex = 4
        Me.runBuddy.Text = "Run Buddy"
        Me.runBuddy.UseVisualStyleBackColor = False
        '
        'loadBuddy
        '
        Me.loadBuddy.BackColor = System.Drawing.Color.Transparent
        Me.loadBuddy.Location = New System.Drawing.Point(18, 93)
        Me.loadBuddy.Name = "loadBuddy"
        Me.loadBuddy.Size = New System.Drawing.Size(114, 32)
        Me.loadBuddy.TabIndex = 3
        Me.loadBuddy.Text = "Load Buddy"
        Me.loadBuddy.UseVisualStyleBackColor = False
        '
        'newBuddy
        '
        Me.newBuddy.BackColor = System.Drawing.Color.Transparent
        Me.newBuddy.Location = New System.Drawing.Point(18, 24)
        Me.newBuddy.Name = "newBuddy"
        Me.newBuddy.Size = New System.Drawing.Size(114, 32)
        Me.newBuddy.TabIndex = 2
        Me.newBuddy.Text = "Edit Buddy"
        Me.newBuddy.UseVisualStyleBackColor = False
        '
        'displayLegs
        '
        Me.displayLegs.BackColor = System.Drawing.Color.Transparent
        Me.displayLegs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.displayLegs.Location = New System.Drawing.Point(249, 188)
        Me.displayLegs.Name = "displayLegs"
        Me.displayLegs.Size = New System.Drawing.Size(64, 64)
        Me.displayLegs.TabIndex = 5
        Me.displayLegs.TabStop = False
        '
        'displayBody
        '
        Me.displayBody.BackColor = System.Drawing.Color.Transparent
        Me.displayBody.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.displayBody.Location = New System.Drawing.Point(213, 93)
        Me.displayBody.Name = "displayBody"
        Me.displayBody.Size = New System.Drawing.Size(132, 96)
        Me.displayBody.TabIndex = 4
        Me.displayBody.TabStop = False
        '
        'displayHead
        '
        Me.displayHead.BackColor = System.Drawing.Color.Transparent
        Me.displayHead.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.displayHead.Location = New System.Drawing.Point(247, 30)
        Me.displayHead.Name = "displayHead"
        Me.displayHead.Size = New System.Drawing.Size(64, 64)
        Me.displayHead.TabIndex = 3
        Me.displayHead.TabStop = False
        '
        'displayArea
        '
        Me.displayArea.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.displayArea.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.displayArea.Location = New System.Drawing.Point(165, 28)
        Me.displayArea.Name = "displayArea"
        Me.displayArea.Size = New System.Drawing.Size(227, 226)
        Me.displayArea.TabIndex = 2
        Me.displayArea.TabStop = False
        '
        'MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(390, 264)
        Me.Controls.Add(Me.displayLegs)
        Me.Controls.Add(Me.displayBody)
        Me.Controls.Add(Me.displayHead)
        Me.Controls.Add(Me.displayArea)
        Me.Controls.Add(Me.buttonPanel)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "MainMenu"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Buddy Creator"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.buttonPanel.ResumeLayout(False)
        CType(Me.displayLegs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.displayBody, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.displayHead, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.displayArea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents fileMenu As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents editMenu As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents helpMenu As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents buttonPanel As System.Windows.Forms.Panel
    Friend WithEvents loadBuddy As System.Windows.Forms.Button
    Friend WithEvents newBuddy As System.Windows.Forms.Button
    Friend WithEvents runBuddy As System.Windows.Forms.Button
    Friend WithEvents displayArea As System.Windows.Forms.PictureBox
    Friend WithEvents displayHead As System.Windows.Forms.PictureBox
    Friend WithEvents displayBody As System.Windows.Forms.PictureBox
    Friend WithEvents displayLegs As System.Windows.Forms.PictureBox
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuddyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThemeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuildVersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowToToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents nameBar As System.Windows.Forms.ToolStripLabel
    Friend WithEvents WebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreditsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
