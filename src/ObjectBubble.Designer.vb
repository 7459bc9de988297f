<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ObjectBubble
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
        Me.displayObject = New System.Windows.Forms.PictureBox()
        Me.updateTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.displayObject, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'displayObject
        '
        Me.displayObject.BackColor = System.Drawing.Color.Transparent
        Me.displayObject.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.displayObject.Location = New System.Drawing.Point(0, 0)
        Me.displayObject.Name = "displayObject"
        Me.displayObject.Size = New System.Drawing.Size(132, 225)
        Me.displayObject.TabIndex = 4
        Me.displayObject.TabStop = False
        '
        'updateTimer
        '
        Me.updateTimer.Enabled = True
        Me.updateTimer.Interval = 50
        '
        'ObjectBubble
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(132, 225)
        Me.Controls.Add(Me.displayObject)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ObjectBubble"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "ObjectBubble"
        CType(Me.displayObject, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents displayObject As System.Windows.Forms.PictureBox
    Friend WithEvents updateTimer As System.Windows.Forms.Timer

End Class
