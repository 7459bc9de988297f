<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Editor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Editor))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.editName = New System.Windows.Forms.ToolStripDropDownButton()
        Me.editHead = New System.Windows.Forms.ToolStripDropDownButton()
        Me.editLegs = New System.Windows.Forms.ToolStripDropDownButton()
        Me.displayHead = New System.Windows.Forms.PictureBox()
        Me.displayBody = New System.Windows.Forms.PictureBox()
        Me.displayLegs = New System.Windows.Forms.PictureBox()
        Me.editFile = New System.Windows.Forms.ToolStripDropDownButton()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.choseHead1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.choseHead2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChoseHead3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.choseLegs1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.choseLegs2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.choseLegs3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.editBody = New System.Windows.Forms.ToolStripDropDownButton()
        Me.choseBody1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.choseBody2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.choseBody3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuddyInfo = New System.Windows.Forms.Label()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.displayHead, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.displayBody, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.displayLegs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.editFile, Me.editName, Me.editHead, Me.editBody, Me.editLegs})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(392, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'editName
        '
        Me.editName.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.editName.Image = CType(resources.GetObject("editName.Image"), System.Drawing.Image)
        Me.editName.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.editName.Name = "editName"
        Me.editName.Size = New System.Drawing.Size(47, 22)
        Me.editName.Text = "Name"
        '
        'editHead
        '
        Me.editHead.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.editHead.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.choseHead1, Me.choseHead2, Me.ChoseHead3})
        Me.editHead.Image = CType(resources.GetObject("editHead.Image"), System.Drawing.Image)
        Me.editHead.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.editHead.Name = "editHead"
        Me.editHead.Size = New System.Drawing.Size(45, 22)
        Me.editHead.Text = "Head"
        '
        'editLegs
        '
        Me.editLegs.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.editLegs.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.choseLegs1, Me.choseLegs2, Me.choseLegs3})
        Me.editLegs.Image = CType(resources.GetObject("editLegs.Image"), System.Drawing.Image)
        Me.editLegs.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.editLegs.Name = "editLegs"
        Me.editLegs.Size = New System.Drawing.Size(42, 22)
        Me.editLegs.Text = "Legs"
        '
        'displayHead
        '
        Me.displayHead.BackColor = System.Drawing.Color.Transparent
        Me.displayHead.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.displayHead.Location = New System.Drawing.Point(235, 30)
        Me.displayHead.Name = "displayHead"
        Me.displayHead.Size = New System.Drawing.Size(64, 64)
        Me.displayHead.TabIndex = 1
        Me.displayHead.TabStop = False
        '
        'displayBody
        '
        Me.displayBody.BackColor = System.Drawing.Color.Transparent
        Me.displayBody.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.displayBody.Location = New System.Drawing.Point(201, 93)
        Me.displayBody.Name = "displayBody"
        Me.displayBody.Size = New System.Drawing.Size(132, 96)
        Me.displayBody.TabIndex = 2
        Me.displayBody.TabStop = False
        '
        'displayLegs
        '
        Me.displayLegs.BackColor = System.Drawing.Color.Transparent
        Me.displayLegs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.displayLegs.Location = New System.Drawing.Point(236, 188)
        Me.displayLegs.Name = "displayLegs"
        Me.displayLegs.Size = New System.Drawing.Size(64, 64)
        Me.displayLegs.TabIndex = 3
        Me.displayLegs.TabStop = False
        '
        'editFile
        '
        Me.editFile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.editFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripMenuItem, Me.OpenToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.editFile.Image = CType(resources.GetObject("editFile.Image"), System.Drawing.Image)
        Me.editFile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.editFile.Name = "editFile"
        Me.editFile.Size = New System.Drawing.Size(36, 22)
        Me.editFile.Text = "File"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'choseHead1
        '
        Me.choseHead1.Name = "choseHead1"
        Me.choseHead1.Size = New System.Drawing.Size(152, 22)
        Me.choseHead1.Text = "Head 1"
        '
        'choseHead2
        '
        Me.choseHead2.Name = "choseHead2"
        Me.choseHead2.Size = New System.Drawing.Size(152, 22)
        Me.choseHead2.Text = "Head 2"
        '
        'ChoseHead3
        '
        Me.ChoseHead3.Name = "ChoseHead3"
        Me.ChoseHead3.Size = New System.Drawing.Size(152, 22)
        Me.ChoseHead3.Text = "Head 3"
        '
        'choseLegs1
        '
        Me.choseLegs1.Name = "choseLegs1"
        Me.choseLegs1.Size = New System.Drawing.Size(152, 22)
        Me.choseLegs1.Text = "Legs 1"
        '
        'choseLegs2
        '
        Me.choseLegs2.Name = "choseLegs2"
        Me.choseLegs2.Size = New System.Drawing.Size(152, 22)
        Me.choseLegs2.Text = "Legs 2"
        '
        'choseLegs3
        '
        Me.choseLegs3.Name = "choseLegs3"
        Me.choseLegs3.Size = New System.Drawing.Size(152, 22)
        Me.choseLegs3.Text = "Legs 3"
        '
        'editBody
        '
        Me.editBody.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.editBody.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.choseBody1, Me.choseBody2, Me.choseBody3})
        Me.editBody.Image = CType(resources.GetObject("editBody.Image"), System.Drawing.Image)
        Me.editBody.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.editBody.Name = "editBody"
        Me.editBody.Size = New System.Drawing.Size(44, 22)
        Me.editBody.Text = "Body"
        '
        'choseBody1
        '
        Me.choseBody1.Name = "choseBody1"
        Me.choseBody1.Size = New System.Drawing.Size(152, 22)
        Me.choseBody1.Text = "Body 1"
        '
        'choseBody2
        '
        Me.choseBody2.Name = "choseBody2"
        Me.choseBody2.Size = New System.Drawing.Size(152, 22)
        Me.choseBody2.Text = "Body 2"
        '
        'choseBody3
        '
        Me.choseBody3.Name = "choseBody3"
        Me.choseBody3.Size = New System.Drawing.Size(152, 22)
        Me.choseBody3.Text = "Body 3"
        '
        'BuddyInfo
        '
        Me.BuddyInfo.AutoSize = True
        Me.BuddyInfo.BackColor = System.Drawing.Color.Transparent
        Me.BuddyInfo.Location = New System.Drawing.Point(12, 30)
        Me.BuddyInfo.Name = "BuddyInfo"
        Me.BuddyInfo.Size = New System.Drawing.Size(71, 13)
        Me.BuddyInfo.TabIndex = 4
        Me.BuddyInfo.Text = "Buddy Name:"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'Editor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(392, 266)
        Me.Controls.Add(Me.BuddyInfo)
        Me.Controls.Add(Me.displayLegs)
        Me.Controls.Add(Me.displayBody)
        Me.Controls.Add(Me.displayHead)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Editor"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Editor"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.displayHead, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.displayBody, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.displayLegs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents editName As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents editHead As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents editLegs As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents editFile As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents displayHead As System.Windows.Forms.PictureBox
    Friend WithEvents displayBody As System.Windows.Forms.PictureBox
    Friend WithEvents displayLegs As System.Windows.Forms.PictureBox
    Friend WithEvents choseHead1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents choseHead2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChoseHead3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents choseLegs1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents choseLegs2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents choseLegs3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents editBody As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents choseBody1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents choseBody2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents choseBody3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuddyInfo As System.Windows.Forms.Label
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
