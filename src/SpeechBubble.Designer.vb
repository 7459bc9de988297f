<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SpeechBubble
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
        Me.phraseText = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.bubble1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.endingTime = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'phraseText
        '
        Me.phraseText.AutoSize = True
        Me.phraseText.BackColor = System.Drawing.Color.White
        Me.phraseText.Location = New System.Drawing.Point(12, 34)
        Me.phraseText.Name = "phraseText"
        Me.phraseText.Size = New System.Drawing.Size(25, 13)
        Me.phraseText.TabIndex = 0
        Me.phraseText.Text = "___"
        Me.phraseText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.bubble1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(300, 80)
        Me.ShapeContainer2.TabIndex = 1
        Me.ShapeContainer2.TabStop = False
        '
        'bubble1
        '
        Me.bubble1.FillColor = System.Drawing.Color.White
        Me.bubble1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.bubble1.Location = New System.Drawing.Point(0, 3)
        Me.bubble1.Name = "bubble1"
        Me.bubble1.Size = New System.Drawing.Size(296, 75)
        '
        'endingTime
        '
        Me.endingTime.Enabled = True
        Me.endingTime.Interval = 2000
        '
        'SpeechBubble
        '
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(300, 80)
        Me.Controls.Add(Me.phraseText)
        Me.Controls.Add(Me.ShapeContainer2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SpeechBubble"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents bubble As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents text As System.Windows.Forms.Label
    Friend WithEvents phraseText As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents endingTime As System.Windows.Forms.Timer
    Friend WithEvents bubble1 As Microsoft.VisualBasic.PowerPacks.OvalShape
End Class
