''' <summary>
''' Lets the user build a buddy from one of three heads, bodies and legs plus a name, showing each
''' choice as a background picture in three display boxes. Each pick handler loads the matching PNG
''' from the working folder and writes its number both to My.Settings and to a field; the name
''' handler does the same for the name. Open reads the numbers and name back from My.Settings to
''' redraw the boxes and reset the fields, and Save copies the fields into My.Settings. A shared
''' change handler tracks each box's previous picture in its Tag and disposes it. Close returns to
''' MainMenu.
''' </summary>
Public Class Editor
    ''' <summary>
    ''' The pick and name handlers and Open set these; until a part is opened or picked its value
    ''' stays 0 and nameB stays Nothing.
    ''' </summary>
    Dim head As Integer
    Dim body As Integer
    Dim legs As Integer
    ''' <summary>
    ''' Save writes this straight into buddyName, so saving before any name is entered or opened
    ''' stores Nothing there.
    ''' </summary>
    Dim nameB As String

    Private Sub editName_Click(sender As Object, e As EventArgs) Handles editName.Click
        ' InputBox returns an empty string on Cancel, which keeps the stored name.
        Dim newName As String = InputBox("Enter the Buddy's name:", "Buddy Creator")
        ' A non-empty name goes into My.Settings at once, without waiting for Save.
        If newName <> "" Then My.Settings.buddyName = newName
        BuddyInfo.Text = "Buddy Name: " & My.Settings.buddyName
        ' nameB is read back from the setting, so after Cancel it takes the stored name instead of
        ' staying Nothing.
        nameB = My.Settings.buddyName
    End Sub

    Private Sub choseHead1_Click(sender As Object, e As EventArgs) Handles choseHead1.Click
        displayHead.BackgroundImage = Image.FromFile("Head1.png")
        ' Each pick, like this one, updates My.Settings immediately as well as the field, so the
        ' setting already holds the choice before Save runs.
        My.Settings.headType = 1
        head = 1
    End Sub

    Private Sub choseHead2_Click(sender As Object, e As EventArgs) Handles choseHead2.Click
        displayHead.BackgroundImage = Image.FromFile("Head2.png")
        My.Settings.headType = 2
        head = 2
    End Sub

    Private Sub ChoseHead3_Click(sender As Object, e As EventArgs) Handles ChoseHead3.Click
        displayHead.BackgroundImage = Image.FromFile("Head3.png")
        My.Settings.headType = 3
        head = 3
    End Sub

    Private Sub choseBody1_Click(sender As Object, e As EventArgs) Handles choseBody1.Click
        displayBody.BackgroundImage = Image.FromFile("Body1.png")
        My.Settings.bodyType = 1
        body = 1
    End Sub

    Private Sub choseBody2_Click(sender As Object, e As EventArgs) Handles choseBody2.Click
        displayBody.BackgroundImage = Image.FromFile("Body2.png")
        My.Settings.bodyType = 2
        body = 2
    End Sub

    Private Sub choseBody3_Click(sender As Object, e As EventArgs) Handles choseBody3.Click
        displayBody.BackgroundImage = Image.FromFile("Body3.png")
        My.Settings.bodyType = 3
        body = 3
    End Sub

    Private Sub choseLegs1_Click(sender As Object, e As EventArgs) Handles choseLegs1.Click
        displayLegs.BackgroundImage = Image.FromFile("Legs1.png")
        My.Settings.legType = 1
        legs = 1
    End Sub

    Private Sub choseLegs2_Click(sender As Object, e As EventArgs) Handles choseLegs2.Click
        displayLegs.BackgroundImage = Image.FromFile("Legs2.png")
        My.Settings.legType = 2
        legs = 2
    End Sub

    Private Sub choseLegs3_Click(sender As Object, e As EventArgs) Handles choseLegs3.Click
        displayLegs.BackgroundImage = Image.FromFile("Legs3.png")
        My.Settings.legType = 3
        legs = 3
    End Sub


    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        ' With no Case Else, a stored value outside 1 to 3 leaves the current picture in place;
        ' for example, a Save before any head pick writes 0, and a later Open matches no case.
        Select Case My.Settings.headType   '1 = Head1, 2 = Head2, 3 = Head3
            Case 1
                displayHead.BackgroundImage = Image.FromFile("Head1.png")
            Case 2
                displayHead.BackgroundImage = Image.FromFile("Head2.png")
            Case 3
                displayHead.BackgroundImage = Image.FromFile("Head3.png")
        End Select

        Select Case My.Settings.bodyType  '1 = Body1, 2 = Body2, 3 = Body3
            Case 1
                displayBody.BackgroundImage = Image.FromFile("Body1.png")
            Case 2
                displayBody.BackgroundImage = Image.FromFile("Body2.png")
            Case 3
                displayBody.BackgroundImage = Image.FromFile("Body3.png")
        End Select


        Select Case My.Settings.legType  '1 = Legs1, 2 = Legs2, 3 = Legs3
            Case 1
                displayLegs.BackgroundImage = Image.FromFile("Legs1.png")
            Case 2
                displayLegs.BackgroundImage = Image.FromFile("Legs2.png")
            Case 3
                displayLegs.BackgroundImage = Image.FromFile("Legs3.png")
        End Select

        BuddyInfo.Text = "Buddy Name: " & My.Settings.buddyName
        ' Resetting the fields from the settings lets a later Save write back exactly what was
        ' opened.
        head = My.Settings.headType
        body = My.Settings.bodyType
        legs = My.Settings.legType
        nameB = My.Settings.buddyName
    End Sub
    
    ''' <summary>
    ''' This copies the fields, which Open and the picks set, so saving after Open keeps the opened
    ''' parts and name.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        ' The message box is modal, so the settings are written only after the user dismisses it.
        MessageBox.Show("Buddy Saved", "Buddy Creator", MessageBoxButtons.OK, MessageBoxIcon.Information)
        My.Settings.headType = head
        My.Settings.bodyType = body
        My.Settings.legType = legs
        My.Settings.buddyName = nameB
    End Sub

    ''' <summary>
    ''' Disposes the picture that a pick or Open replaces, which frees its file.
    ''' </summary>
    Private Sub display_BackgroundImageChanged(sender As Object, e As EventArgs) Handles displayHead.BackgroundImageChanged, displayBody.BackgroundImageChanged, displayLegs.BackgroundImageChanged
        ' sender is late-bound here; on the first change Tag is Nothing, so nothing is disposed,
        ' and each change then stores the new picture for the next change to dispose.
        If sender.Tag IsNot Nothing Then CType(sender.Tag, Image).Dispose()
        sender.Tag = sender.BackgroundImage
    End Sub

    Private Sub Editor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form's own background does not pass through the Tag handler, which watches only the
        ' three display boxes.
        Me.BackgroundImage = Image.FromFile("Theme.png")
    End Sub

    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem.Click
        ' MainMenu is shown before this form closes, so the user lands back on it.
        MainMenu.Show()
        Me.Close()
    End Sub
End Class
