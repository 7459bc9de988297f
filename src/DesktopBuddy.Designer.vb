<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DesktopBuddy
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
        Me.components = New System.ComponentModel.Container()
        Me.Animate = New System.Windows.Forms.Timer(Me.components)
        Me.MoveTime = New System.Windows.Forms.Timer(Me.components)
        Me.Gravity = New System.Windows.Forms.Timer(Me.components)
        Me.timerAI = New System.Windows.Forms.Timer(Me.components)
        Me.stopAction = New System.Windows.Forms.Timer(Me.components)
        Me.displayBody = New System.Windows.Forms.PictureBox()
        Me.displayLegs = New System.Windows.Forms.PictureBox()
        Me.displayHead = New System.Windows.Forms.PictureBox()
        CType(Me.displayBody, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.displayLegs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.displayHead, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Animate
        '
        Me.Animate.Enabled = True
        '
        'MoveTime
        '
        Me.MoveTime.Interval = 125
        '
        'Gravity
        '
        Me.Gravity.Enabled = True
        Me.Gravity.Interval = 225
        '
        'timerAI
        '
        Me.timerAI.Interval = 1000
        '
        'displayBody
        '
        Me.displayBody.BackColor = System.Drawing.Color.Transparent
        Me.displayBody.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.displayBody.Location = New System.Drawing.Point(0, 65)
        Me.displayBody.Name = "displayBody"
        Me.displayBody.Size = New System.Drawing.Size(132, 96)
        Me.displayBody.TabIndex = 2
        Me.displayBody.TabStop = False
        '
        'displayLegs
        '
        Me.displayLegs.BackColor = System.Drawing.Color.Transparent
        Me.displayLegs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.displayLegs.Location = New System.Drawing.Point(33, 160)
        Me.displayLegs.Name = "displayLegs"
        Me.displayLegs.Size = New System.Drawing.Size(64, 64)
        Me.displayLegs.TabIndex = 1
        Me.displayLegs.TabStop = False
        '
        'displayHead
        '
        Me.displayHead.BackColor = System.Drawing.Color.Transparent
        Me.displayHead.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.displayHead.Location = New System.Drawing.Point(32, 2)
        Me.displayHead.Name = "displayHead"
        Me.displayHead.Size = New System.Drawing.Size(64, 64)
        Me.displayHead.TabIndex = 0
        Me.displayHead.TabStop = False
        '
        'DesktopBuddy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(132, 225)
        Me.ControlBox = False
        Me.Controls.Add(Me.displayBody)
        Me.Controls.Add(Me.displayLegs)
        Me.Controls.Add(Me.displayHead)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DesktopBuddy"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Desktop Buddy"
        Me.TopMost = True
        CType(Me.displayBody, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.displayLegs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.displayHead, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents displayHead As System.Windows.Forms.PictureBox
    Friend WithEvents displayLegs As System.Windows.Forms.PictureBox
    Friend WithEvents displayBody As System.Windows.Forms.PictureBox
    Friend WithEvents Animate As System.Windows.Forms.Timer
    Friend WithEvents MoveTime As System.Windows.Forms.Timer
    Friend WithEvents Gravity As System.Windows.Forms.Timer
    Friend WithEvents timerAI As System.Windows.Forms.Timer
    Friend WithEvents stopAction As System.Windows.Forms.Timer
End Class
