<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DebuggerMenu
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
        Me.closeButton = New System.Windows.Forms.Button()
        Me.showMain = New System.Windows.Forms.Button()
        Me.xAmount = New System.Windows.Forms.TextBox()
        Me.yAmount = New System.Windows.Forms.TextBox()
        Me.setMovement = New System.Windows.Forms.Button()
        Me.movement = New System.Windows.Forms.TabControl()
        Me.MainOptions = New System.Windows.Forms.TabPage()
        Me.applyMain = New System.Windows.Forms.Button()
        Me.mainText = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.labelPhysics = New System.Windows.Forms.Label()
        Me.setLimits = New System.Windows.Forms.Label()
        Me.setWarp = New System.Windows.Forms.Label()
        Me.gravityCheck = New System.Windows.Forms.CheckBox()
        Me.boundaryCheck = New System.Windows.Forms.CheckBox()
        Me.setGravity = New System.Windows.Forms.Label()
        Me.warpCheck = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.misclabel = New System.Windows.Forms.Label()
        Me.smartCheck = New System.Windows.Forms.CheckBox()
        Me.topLayerBox = New System.Windows.Forms.CheckBox()
        Me.objectOnBox = New System.Windows.Forms.CheckBox()
        Me.usermovebox = New System.Windows.Forms.CheckBox()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.movementTab = New System.Windows.Forms.TabPage()
        Me.refreshMove = New System.Windows.Forms.Button()
        Me.close2 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.setLocationB = New System.Windows.Forms.Button()
        Me.resetLocationB = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.keyMovemant = New System.Windows.Forms.Label()
        Me.downKey = New System.Windows.Forms.Button()
        Me.rightKey = New System.Windows.Forms.Button()
        Me.LeftKey = New System.Windows.Forms.Button()
        Me.upKey = New System.Windows.Forms.Button()
        Me.exactMove = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.speechTab = New System.Windows.Forms.TabPage()
        Me.refreshSpeech = New System.Windows.Forms.Button()
        Me.close3 = New System.Windows.Forms.Button()
        Me.applyPhrases = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.pText1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.pText5 = New System.Windows.Forms.TextBox()
        Me.pText2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pText4 = New System.Windows.Forms.TextBox()
        Me.pText3 = New System.Windows.Forms.TextBox()
        Me.managementTab = New System.Windows.Forms.TabPage()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.resetSetting = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.toggleSound = New System.Windows.Forms.Button()
        Me.close4 = New System.Windows.Forms.Button()
        Me.descripton_management = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.current_phrases = New System.Windows.Forms.Button()
        Me.current_settings = New System.Windows.Forms.Button()
        Me.current_movement = New System.Windows.Forms.Button()
        Me.movement.SuspendLayout()
        Me.MainOptions.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.movementTab.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.exactMove.SuspendLayout()
        Me.speechTab.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.managementTab.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'closeButton
        '
        Me.closeButton.Location = New System.Drawing.Point(205, 230)
        Me.closeButton.Name = "closeButton"
        Me.closeButton.Size = New System.Drawing.Size(75, 23)
        Me.closeButton.TabIndex = 0
        Me.closeButton.Text = "Close"
        Me.closeButton.UseVisualStyleBackColor = True
        '
        'showMain
        '
        Me.showMain.Location = New System.Drawing.Point(10, 230)
        Me.showMain.Name = "showMain"
        Me.showMain.Size = New System.Drawing.Size(75, 23)
        Me.showMain.TabIndex = 1
        Me.showMain.Text = "Main Menu"
        Me.showMain.UseVisualStyleBackColor = True
        '
        'xAmount
        '
        Me.xAmount.Location = New System.Drawing.Point(6, 34)
        Me.xAmount.Name = "xAmount"
        Me.xAmount.Size = New System.Drawing.Size(100, 20)
        Me.xAmount.TabIndex = 2
        Me.xAmount.Text = "0"
        '
        'yAmount
        '
        Me.yAmount.Location = New System.Drawing.Point(6, 73)
        Me.yAmount.Name = "yAmount"
        Me.yAmount.Size = New System.Drawing.Size(100, 20)
        Me.yAmount.TabIndex = 3
        Me.yAmount.Text = "0"
        '
        'setMovement
        '
        Me.setMovement.Location = New System.Drawing.Point(107, 230)
        Me.setMovement.Name = "setMovement"
        Me.setMovement.Size = New System.Drawing.Size(75, 23)
        Me.setMovement.TabIndex = 4
        Me.setMovement.Text = "Apply"
        Me.setMovement.UseVisualStyleBackColor = True
        '
        'movement
        '
        Me.movement.Controls.Add(Me.MainOptions)
        Me.movement.Controls.Add(Me.movementTab)
        Me.movement.Controls.Add(Me.speechTab)
        Me.movement.Controls.Add(Me.managementTab)
        Me.movement.Location = New System.Drawing.Point(-2, -3)
        Me.movement.Name = "movement"
        Me.movement.SelectedIndex = 0
        Me.movement.Size = New System.Drawing.Size(300, 282)
        Me.movement.TabIndex = 5
        '
        'MainOptions
        '
        Me.MainOptions.Controls.Add(Me.applyMain)
        Me.MainOptions.Controls.Add(Me.closeButton)
        Me.MainOptions.Controls.Add(Me.showMain)
        Me.MainOptions.Controls.Add(Me.mainText)
        Me.MainOptions.Controls.Add(Me.Panel3)
        Me.MainOptions.Controls.Add(Me.Panel1)
        Me.MainOptions.Location = New System.Drawing.Point(4, 22)
        Me.MainOptions.Name = "MainOptions"
        Me.MainOptions.Size = New System.Drawing.Size(292, 256)
        Me.MainOptions.TabIndex = 2
        Me.MainOptions.Text = "Main"
        Me.MainOptions.UseVisualStyleBackColor = True
        '
        'applyMain
        '
        Me.applyMain.Location = New System.Drawing.Point(107, 230)
        Me.applyMain.Name = "applyMain"
        Me.applyMain.Size = New System.Drawing.Size(75, 23)
        Me.applyMain.TabIndex = 15
        Me.applyMain.Text = "Apply"
        Me.applyMain.UseVisualStyleBackColor = True
        '
        'mainText
        '
        Me.mainText.AutoSize = True
        Me.mainText.Location = New System.Drawing.Point(18, 8)
        Me.mainText.Name = "mainText"
        Me.mainText.Size = New System.Drawing.Size(257, 26)
        Me.mainText.TabIndex = 14
        Me.mainText.Text = "This is your Buddy's toolbox. You can edit how it acts" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and oth" & _
            "er physics related stuff."
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.labelPhysics)
        Me.Panel3.Controls.Add(Me.setLimits)
        Me.Panel3.Controls.Add(Me.setWarp)
        Me.Panel3.Controls.Add(Me.gravityCheck)
        Me.Panel3.Controls.Add(Me.boundaryCheck)
        Me.Panel3.Controls.Add(Me.setGravity)
        Me.Panel3.Controls.Add(Me.warpCheck)
        Me.Panel3.Location = New System.Drawing.Point(142, 44)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(146, 180)
        Me.Panel3.TabIndex = 13
        '
        'labelPhysics
        '
        Me.labelPhysics.AutoSize = True
        Me.labelPhysics.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelPhysics.Location = New System.Drawing.Point(3, 0)
        Me.labelPhysics.Name = "labelPhysics"
        Me.labelPhysics.Size = New System.Drawing.Size(51, 15)
        Me.labelPhysics.TabIndex = 16
        Me.labelPhysics.Text = "Physics:"
        '
        'setLimits
        '
        Me.setLimits.AutoSize = True
        Me.setLimits.BackColor = System.Drawing.Color.Gainsboro
        Me.setLimits.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.setLimits.Location = New System.Drawing.Point(3, 141)
        Me.setLimits.Name = "setLimits"
        Me.setLimits.Size = New System.Drawing.Size(54, 15)
        Me.setLimits.TabIndex = 15
        Me.setLimits.Text = "Set Limits"
        '
        'setWarp
        '
        Me.setWarp.AutoSize = True
        Me.setWarp.BackColor = System.Drawing.Color.Gainsboro
        Me.setWarp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.setWarp.Location = New System.Drawing.Point(3, 94)
        Me.setWarp.Name = "setWarp"
        Me.setWarp.Size = New System.Drawing.Size(60, 15)
        Me.setWarp.TabIndex = 14
        Me.setWarp.Text = "Set Portals"
        '
        'gravityCheck
        '
        Me.gravityCheck.AutoSize = True
        Me.gravityCheck.Location = New System.Drawing.Point(3, 27)
        Me.gravityCheck.Name = "gravityCheck"
        Me.gravityCheck.Size = New System.Drawing.Size(59, 17)
        Me.gravityCheck.TabIndex = 9
        Me.gravityCheck.Text = "Gravity"
        Me.gravityCheck.UseVisualStyleBackColor = True
        '
        'boundaryCheck
        '
        Me.boundaryCheck.AutoSize = True
        Me.boundaryCheck.Location = New System.Drawing.Point(3, 121)
        Me.boundaryCheck.Name = "boundaryCheck"
        Me.boundaryCheck.Size = New System.Drawing.Size(79, 17)
        Me.boundaryCheck.TabIndex = 12
        Me.boundaryCheck.Text = "Boundaries"
        Me.boundaryCheck.UseVisualStyleBackColor = True
        '
        'setGravity
        '
        Me.setGravity.AutoSize = True
        Me.setGravity.BackColor = System.Drawing.Color.Gainsboro
        Me.setGravity.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.setGravity.Location = New System.Drawing.Point(3, 47)
        Me.setGravity.Name = "setGravity"
        Me.setGravity.Size = New System.Drawing.Size(61, 15)
        Me.setGravity.TabIndex = 13
        Me.setGravity.Text = "Set Gravity"
        '
        'warpCheck
        '
        Me.warpCheck.AutoSize = True
        Me.warpCheck.Location = New System.Drawing.Point(3, 74)
        Me.warpCheck.Name = "warpCheck"
        Me.warpCheck.Size = New System.Drawing.Size(86, 17)
        Me.warpCheck.TabIndex = 11
        Me.warpCheck.Text = "WarpScreen"
        Me.warpCheck.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.misclabel)
        Me.Panel1.Controls.Add(Me.smartCheck)
        Me.Panel1.Controls.Add(Me.topLayerBox)
        Me.Panel1.Controls.Add(Me.objectOnBox)
        Me.Panel1.Controls.Add(Me.usermovebox)
        Me.Panel1.Controls.Add(Me.ShapeContainer2)
        Me.Panel1.Location = New System.Drawing.Point(0, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(136, 179)
        Me.Panel1.TabIndex = 11
        '
        'misclabel
        '
        Me.misclabel.AutoSize = True
        Me.misclabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.misclabel.Location = New System.Drawing.Point(8, 0)
        Me.misclabel.Name = "misclabel"
        Me.misclabel.Size = New System.Drawing.Size(42, 15)
        Me.misclabel.TabIndex = 17
        Me.misclabel.Text = "Misc. :"
        '
        'smartCheck
        '
        Me.smartCheck.AutoSize = True
        Me.smartCheck.Location = New System.Drawing.Point(5, 108)
        Me.smartCheck.Name = "smartCheck"
        Me.smartCheck.Size = New System.Drawing.Size(72, 17)
        Me.smartCheck.TabIndex = 14
        Me.smartCheck.Text = "Smart A.I."
        Me.smartCheck.UseVisualStyleBackColor = True
        '
        'topLayerBox
        '
        Me.topLayerBox.AutoSize = True
        Me.topLayerBox.Checked = True
        Me.topLayerBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.topLayerBox.Location = New System.Drawing.Point(5, 86)
        Me.topLayerBox.Name = "topLayerBox"
        Me.topLayerBox.Size = New System.Drawing.Size(84, 17)
        Me.topLayerBox.TabIndex = 12
        Me.topLayerBox.Text = "Stay on Top"
        Me.topLayerBox.UseVisualStyleBackColor = True
        '
        'objectOnBox
        '
        Me.objectOnBox.AutoSize = True
        Me.objectOnBox.Location = New System.Drawing.Point(5, 50)
        Me.objectOnBox.Name = "objectOnBox"
        Me.objectOnBox.Size = New System.Drawing.Size(90, 17)
        Me.objectOnBox.TabIndex = 11
        Me.objectOnBox.Text = "Buddy Object"
        Me.objectOnBox.UseVisualStyleBackColor = True
        '
        'usermovebox
        '
        Me.usermovebox.AutoSize = True
        Me.usermovebox.Checked = True
        Me.usermovebox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.usermovebox.Location = New System.Drawing.Point(5, 27)
        Me.usermovebox.Name = "usermovebox"
        Me.usermovebox.Size = New System.Drawing.Size(78, 17)
        Me.usermovebox.TabIndex = 9
        Me.usermovebox.Text = "User Move"
        Me.usermovebox.UseVisualStyleBackColor = True
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(132, 175)
        Me.ShapeContainer2.TabIndex = 13
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = -2
        Me.LineShape1.X2 = 136
        Me.LineShape1.Y1 = 74
        Me.LineShape1.Y2 = 74
        '
        'movementTab
        '
        Me.movementTab.Controls.Add(Me.refreshMove)
        Me.movementTab.Controls.Add(Me.close2)
        Me.movementTab.Controls.Add(Me.Panel4)
        Me.movementTab.Controls.Add(Me.Panel2)
        Me.movementTab.Controls.Add(Me.exactMove)
        Me.movementTab.Controls.Add(Me.setMovement)
        Me.movementTab.Controls.Add(Me.Label1)
        Me.movementTab.Location = New System.Drawing.Point(4, 22)
        Me.movementTab.Name = "movementTab"
        Me.movementTab.Padding = New System.Windows.Forms.Padding(3)
        Me.movementTab.Size = New System.Drawing.Size(292, 256)
        Me.movementTab.TabIndex = 0
        Me.movementTab.Text = "Movement"
        Me.movementTab.UseVisualStyleBackColor = True
        '
        'refreshMove
        '
        Me.refreshMove.Location = New System.Drawing.Point(10, 230)
        Me.refreshMove.Name = "refreshMove"
        Me.refreshMove.Size = New System.Drawing.Size(75, 23)
        Me.refreshMove.TabIndex = 15
        Me.refreshMove.Text = "Refresh"
        Me.refreshMove.UseVisualStyleBackColor = True
        '
        'close2
        '
        Me.close2.Location = New System.Drawing.Point(205, 230)
        Me.close2.Name = "close2"
        Me.close2.Size = New System.Drawing.Size(75, 23)
        Me.close2.TabIndex = 14
        Me.close2.Text = "Close"
        Me.close2.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.setLocationB)
        Me.Panel4.Controls.Add(Me.resetLocationB)
        Me.Panel4.Location = New System.Drawing.Point(10, 164)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(267, 63)
        Me.Panel4.TabIndex = 13
        '
        'setLocationB
        '
        Me.setLocationB.BackColor = System.Drawing.Color.Gainsboro
        Me.setLocationB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.setLocationB.Location = New System.Drawing.Point(146, 11)
        Me.setLocationB.Name = "setLocationB"
        Me.setLocationB.Size = New System.Drawing.Size(86, 39)
        Me.setLocationB.TabIndex = 1
        Me.setLocationB.Text = "Choose Location"
        Me.setLocationB.UseVisualStyleBackColor = False
        '
        'resetLocationB
        '
        Me.resetLocationB.BackColor = System.Drawing.Color.Gainsboro
        Me.resetLocationB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.resetLocationB.Location = New System.Drawing.Point(32, 11)
        Me.resetLocationB.Name = "resetLocationB"
        Me.resetLocationB.Size = New System.Drawing.Size(85, 39)
        Me.resetLocationB.TabIndex = 0
        Me.resetLocationB.Text = "Reset Location"
        Me.resetLocationB.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.keyMovemant)
        Me.Panel2.Controls.Add(Me.downKey)
        Me.Panel2.Controls.Add(Me.rightKey)
        Me.Panel2.Controls.Add(Me.LeftKey)
        Me.Panel2.Controls.Add(Me.upKey)
        Me.Panel2.Location = New System.Drawing.Point(135, 41)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(142, 117)
        Me.Panel2.TabIndex = 12
        '
        'keyMovemant
        '
        Me.keyMovemant.AutoSize = True
        Me.keyMovemant.Location = New System.Drawing.Point(18, 5)
        Me.keyMovemant.Name = "keyMovemant"
        Me.keyMovemant.Size = New System.Drawing.Size(108, 13)
        Me.keyMovemant.TabIndex = 15
        Me.keyMovemant.Text = "ArrowKey Movement:"
        '
        'downKey
        '
        Me.downKey.BackColor = System.Drawing.Color.White
        Me.downKey.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.downKey.Location = New System.Drawing.Point(48, 68)
        Me.downKey.Name = "downKey"
        Me.downKey.Size = New System.Drawing.Size(42, 38)
        Me.downKey.TabIndex = 14
        Me.downKey.Text = "v"
        Me.downKey.UseVisualStyleBackColor = False
        '
        'rightKey
        '
        Me.rightKey.BackColor = System.Drawing.Color.White
        Me.rightKey.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.rightKey.Location = New System.Drawing.Point(93, 68)
        Me.rightKey.Name = "rightKey"
        Me.rightKey.Size = New System.Drawing.Size(42, 38)
        Me.rightKey.TabIndex = 13
        Me.rightKey.Text = "-->"
        Me.rightKey.UseVisualStyleBackColor = False
        '
        'LeftKey
        '
        Me.LeftKey.BackColor = System.Drawing.Color.White
        Me.LeftKey.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LeftKey.Location = New System.Drawing.Point(3, 68)
        Me.LeftKey.Name = "LeftKey"
        Me.LeftKey.Size = New System.Drawing.Size(42, 38)
        Me.LeftKey.TabIndex = 12
        Me.LeftKey.Text = "<--"
        Me.LeftKey.UseVisualStyleBackColor = False
        '
        'upKey
        '
        Me.upKey.BackColor = System.Drawing.Color.White
        Me.upKey.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.upKey.Location = New System.Drawing.Point(48, 26)
        Me.upKey.Name = "upKey"
        Me.upKey.Size = New System.Drawing.Size(42, 38)
        Me.upKey.TabIndex = 11
        Me.upKey.Text = "^"
        Me.upKey.UseVisualStyleBackColor = False
        '
        'exactMove
        '
        Me.exactMove.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.exactMove.Controls.Add(Me.Label2)
        Me.exactMove.Controls.Add(Me.Label3)
        Me.exactMove.Controls.Add(Me.yAmount)
        Me.exactMove.Controls.Add(Me.xAmount)
        Me.exactMove.Location = New System.Drawing.Point(10, 41)
        Me.exactMove.Name = "exactMove"
        Me.exactMove.Size = New System.Drawing.Size(119, 117)
        Me.exactMove.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Horizontal Movement:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Vertical Movement:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(235, 26)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Edit the buddy's movement type. You can toggle" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the buddy to move" & _
            " by clicking on the legs."
        '
        'speechTab
        '
        Me.speechTab.Controls.Add(Me.refreshSpeech)
        Me.speechTab.Controls.Add(Me.close3)
        Me.speechTab.Controls.Add(Me.applyPhrases)
        Me.speechTab.Controls.Add(Me.Label4)
        Me.speechTab.Controls.Add(Me.Panel5)
        Me.speechTab.Location = New System.Drawing.Point(4, 22)
        Me.speechTab.Name = "speechTab"
        Me.speechTab.Padding = New System.Windows.Forms.Padding(3)
        Me.speechTab.Size = New System.Drawing.Size(292, 256)
        Me.speechTab.TabIndex = 1
        Me.speechTab.Text = "Speech"
        Me.speechTab.UseVisualStyleBackColor = True
        '
        'refreshSpeech
        '
        Me.refreshSpeech.Location = New System.Drawing.Point(10, 230)
        Me.refreshSpeech.Name = "refreshSpeech"
        Me.refreshSpeech.Size = New System.Drawing.Size(75, 23)
        Me.refreshSpeech.TabIndex = 16
        Me.refreshSpeech.Text = "Refresh"
        Me.refreshSpeech.UseVisualStyleBackColor = True
        '
        'close3
        '
        Me.close3.Location = New System.Drawing.Point(205, 230)
        Me.close3.Name = "close3"
        Me.close3.Size = New System.Drawing.Size(75, 23)
        Me.close3.TabIndex = 12
        Me.close3.Text = "Close"
        Me.close3.UseVisualStyleBackColor = True
        '
        'applyPhrases
        '
        Me.applyPhrases.Location = New System.Drawing.Point(107, 230)
        Me.applyPhrases.Name = "applyPhrases"
        Me.applyPhrases.Size = New System.Drawing.Size(75, 23)
        Me.applyPhrases.TabIndex = 11
        Me.applyPhrases.Text = "Apply"
        Me.applyPhrases.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(29, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(234, 26)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Your Buddy can talk! Choose your own phrases " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that the buddy wi" & _
            "ll spit out randomly!"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.pText1)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.pText5)
        Me.Panel5.Controls.Add(Me.pText2)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.pText4)
        Me.Panel5.Controls.Add(Me.pText3)
        Me.Panel5.Location = New System.Drawing.Point(10, 33)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(270, 191)
        Me.Panel5.TabIndex = 13
        '
        'pText1
        '
        Me.pText1.Location = New System.Drawing.Point(3, 13)
        Me.pText1.Name = "pText1"
        Me.pText1.Size = New System.Drawing.Size(255, 20)
        Me.pText1.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 12)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Phrase 2:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 12)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Phrase 1:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(3, 150)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 12)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Phrase 5:"
        '
        'pText5
        '
        Me.pText5.Location = New System.Drawing.Point(4, 165)
        Me.pText5.Name = "pText5"
        Me.pText5.Size = New System.Drawing.Size(254, 20)
        Me.pText5.TabIndex = 5
        '
        'pText2
        '
        Me.pText2.Location = New System.Drawing.Point(3, 51)
        Me.pText2.Name = "pText2"
        Me.pText2.Size = New System.Drawing.Size(254, 20)
        Me.pText2.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 12)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Phrase 4:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 12)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Phrase 3:"
        '
        'pText4
        '
        Me.pText4.Location = New System.Drawing.Point(3, 127)
        Me.pText4.Name = "pText4"
        Me.pText4.Size = New System.Drawing.Size(255, 20)
        Me.pText4.TabIndex = 4
        '
        'pText3
        '
        Me.pText3.Location = New System.Drawing.Point(3, 89)
        Me.pText3.Name = "pText3"
        Me.pText3.Size = New System.Drawing.Size(255, 20)
        Me.pText3.TabIndex = 3
        '
        'managementTab
        '
        Me.managementTab.Controls.Add(Me.Panel7)
        Me.managementTab.Controls.Add(Me.close4)
        Me.managementTab.Controls.Add(Me.descripton_management)
        Me.managementTab.Controls.Add(Me.Panel6)
        Me.managementTab.Location = New System.Drawing.Point(4, 22)
        Me.managementTab.Name = "managementTab"
        Me.managementTab.Size = New System.Drawing.Size(292, 256)
        Me.managementTab.TabIndex = 3
        Me.managementTab.Text = "Management"
        Me.managementTab.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.resetSetting)
        Me.Panel7.Controls.Add(Me.Label11)
        Me.Panel7.Controls.Add(Me.toggleSound)
        Me.Panel7.Location = New System.Drawing.Point(176, 70)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(104, 157)
        Me.Panel7.TabIndex = 14
        '
        'resetSetting
        '
        Me.resetSetting.Location = New System.Drawing.Point(3, 77)
        Me.resetSetting.Name = "resetSetting"
        Me.resetSetting.Size = New System.Drawing.Size(94, 23)
        Me.resetSetting.TabIndex = 2
        Me.resetSetting.Text = "Reset Settings"
        Me.resetSetting.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Properties:"
        '
        'toggleSound
        '
        Me.toggleSound.Location = New System.Drawing.Point(3, 37)
        Me.toggleSound.Name = "toggleSound"
        Me.toggleSound.Size = New System.Drawing.Size(94, 23)
        Me.toggleSound.TabIndex = 0
        Me.toggleSound.Text = "Turn Sound Off"
        Me.toggleSound.UseVisualStyleBackColor = True
        '
        'close4
        '
        Me.close4.Location = New System.Drawing.Point(205, 230)
        Me.close4.Name = "close4"
        Me.close4.Size = New System.Drawing.Size(75, 23)
        Me.close4.TabIndex = 13
        Me.close4.Text = "Close"
        Me.close4.UseVisualStyleBackColor = True
        '
        'descripton_management
        '
        Me.descripton_management.AutoSize = True
        Me.descripton_management.BackColor = System.Drawing.Color.Transparent
        Me.descripton_management.Location = New System.Drawing.Point(15, 7)
        Me.descripton_management.Name = "descripton_management"
        Me.descripton_management.Size = New System.Drawing.Size(252, 52)
        Me.descripton_management.TabIndex = 1
        Me.descripton_management.Text = "This tab is for managing the Desktop Buddy and it's " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "toolbox." & _
            " Sometimes the toolbox does not refresh it's " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "current settings f" & _
            "rom the last time the desktop buddy" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "was used, so you ca" & _
            "n view them here."
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.Label10)
        Me.Panel6.Controls.Add(Me.current_phrases)
        Me.Panel6.Controls.Add(Me.current_settings)
        Me.Panel6.Controls.Add(Me.current_movement)
        Me.Panel6.Location = New System.Drawing.Point(10, 70)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(160, 157)
        Me.Panel6.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Current Options:"
        '
        'current_phrases
        '
        Me.current_phrases.Location = New System.Drawing.Point(4, 116)
        Me.current_phrases.Name = "current_phrases"
        Me.current_phrases.Size = New System.Drawing.Size(146, 23)
        Me.current_phrases.TabIndex = 3
        Me.current_phrases.Text = "View Current Phrases"
        Me.current_phrases.UseVisualStyleBackColor = True
        '
        'current_settings
        '
        Me.current_settings.Location = New System.Drawing.Point(4, 37)
        Me.current_settings.Name = "current_settings"
        Me.current_settings.Size = New System.Drawing.Size(146, 23)
        Me.current_settings.TabIndex = 0
        Me.current_settings.Text = "View Current Physics"
        Me.current_settings.UseVisualStyleBackColor = True
        '
        'current_movement
        '
        Me.current_movement.Location = New System.Drawing.Point(4, 77)
        Me.current_movement.Name = "current_movement"
        Me.current_movement.Size = New System.Drawing.Size(146, 23)
        Me.current_movement.TabIndex = 2
        Me.current_movement.Text = "View Current Movement"
        Me.current_movement.UseVisualStyleBackColor = True
        '
        'DebuggerMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 276)
        Me.Controls.Add(Me.movement)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "DebuggerMenu"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Buddy Toolbox"
        Me.movement.ResumeLayout(False)
        Me.MainOptions.ResumeLayout(False)
        Me.MainOptions.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.movementTab.ResumeLayout(False)
        Me.movementTab.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.exactMove.ResumeLayout(False)
        Me.exactMove.PerformLayout()
        Me.speechTab.ResumeLayout(False)
        Me.speechTab.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.managementTab.ResumeLayout(False)
        Me.managementTab.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents closeButton As System.Windows.Forms.Button
    Friend WithEvents showMain As System.Windows.Forms.Button
    Friend WithEvents xAmount As System.Windows.Forms.TextBox
    Friend WithEvents yAmount As System.Windows.Forms.TextBox
    Friend WithEvents setMovement As System.Windows.Forms.Button
    Friend WithEvents movement As System.Windows.Forms.TabControl
    Friend WithEvents movementTab As System.Windows.Forms.TabPage
    Friend WithEvents speechTab As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents exactMove As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents upKey As System.Windows.Forms.Button
    Friend WithEvents downKey As System.Windows.Forms.Button
    Friend WithEvents rightKey As System.Windows.Forms.Button
    Friend WithEvents LeftKey As System.Windows.Forms.Button
    Friend WithEvents keyMovemant As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MainOptions As System.Windows.Forms.TabPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents topLayerBox As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents boundaryCheck As System.Windows.Forms.CheckBox
    Friend WithEvents objectOnBox As System.Windows.Forms.CheckBox
    Friend WithEvents warpCheck As System.Windows.Forms.CheckBox
    Friend WithEvents usermovebox As System.Windows.Forms.CheckBox
    Friend WithEvents gravityCheck As System.Windows.Forms.CheckBox
    Friend WithEvents mainText As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents setLocationB As System.Windows.Forms.Button
    Friend WithEvents resetLocationB As System.Windows.Forms.Button
    Friend WithEvents pText3 As System.Windows.Forms.TextBox
    Friend WithEvents pText2 As System.Windows.Forms.TextBox
    Friend WithEvents pText1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pText5 As System.Windows.Forms.TextBox
    Friend WithEvents pText4 As System.Windows.Forms.TextBox
    Friend WithEvents applyMain As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents setGravity As System.Windows.Forms.Label
    Friend WithEvents setLimits As System.Windows.Forms.Label
    Friend WithEvents setWarp As System.Windows.Forms.Label
    Friend WithEvents applyPhrases As System.Windows.Forms.Button
    Friend WithEvents close2 As System.Windows.Forms.Button
    Friend WithEvents labelPhysics As System.Windows.Forms.Label
    Friend WithEvents smartCheck As System.Windows.Forms.CheckBox
    Friend WithEvents misclabel As System.Windows.Forms.Label
    Friend WithEvents close3 As System.Windows.Forms.Button
    Friend WithEvents managementTab As System.Windows.Forms.TabPage
    Friend WithEvents descripton_management As System.Windows.Forms.Label
    Friend WithEvents current_settings As System.Windows.Forms.Button
    Friend WithEvents current_phrases As System.Windows.Forms.Button
    Friend WithEvents current_movement As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents close4 As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents toggleSound As System.Windows.Forms.Button
    Friend WithEvents resetSetting As System.Windows.Forms.Button
    Friend WithEvents refreshMove As System.Windows.Forms.Button
    Friend WithEvents refreshSpeech As System.Windows.Forms.Button
End Class
