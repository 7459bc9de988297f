''' <summary>
''' Tests the debugger tool box form against the shared Settings and the other forms it drives. Each
''' test shows the tool box and prepares Settings or its controls. It then presses buttons with
''' PerformClick, or raises OnClick on labels through Raise. Finally it asserts on Settings, the
''' buddy and object forms, and the titles gathered in Dialogs. Answer is called just before each
''' click that opens a message or input dialog, giving the button to press and, for input boxes, the
''' text typed in.
''' </summary>
Public Class DebuggerMenuTests
    Inherits UiTest

    ''' <summary>
    ''' xUnit makes a new instance of the test class for every test, so this form is read from Forms
    ''' once per test, before the test body runs.
    ''' </summary>
    Private ReadOnly tools As DebuggerMenu = Forms.DebuggerMenu

    <Fact>
    Public Sub LoadFillsTheBoxesFromTheSettings()
        ' Settings are written before Show because the tool box fills its boxes when it loads;
        ' changing them after Show would not reach the boxes.
        Settings.gravitySet = True
        Settings.warpSet = True
        Settings.boundarySet = True
        Settings.setObject = True
        Settings.xAmount = 7
        Settings.yAmount = 3
        Settings.phrase1 = "a"
        Settings.phrase5 = "e"
        tools.Show()
        Assert.True(tools.gravityCheck.Checked AndAlso tools.warpCheck.Checked AndAlso tools.boundaryCheck.Checked AndAlso tools.objectOnBox.Checked)
        ' This test never sets phrase2, so the "..." in pText2 comes from the load itself.
        Assert.Equal({"7", "3", "a", "...", "e"}, {tools.xAmount.Text, tools.yAmount.Text, tools.pText1.Text, tools.pText2.Text, tools.pText5.Text})
    End Sub

    <Fact>
    Public Sub ApplyStoresTheMainOptionsAndShowsOrClosesTheObject()
        tools.Show()
        For Each box In {tools.gravityCheck, tools.boundaryCheck, tools.warpCheck, tools.smartCheck, tools.objectOnBox}
            box.Checked = True
        Next
        ' One answer is given because applying these options is expected to raise exactly one
        ' dialog, titled Warning.
        Answer("OK")
        tools.applyMain.PerformClick()
        Assert.Equal({"Warning"}, Dialogs)
        Assert.True(Settings.gravitySet AndAlso Settings.boundarySet AndAlso Settings.warpSet AndAlso Settings.smartAI)
        Assert.True(Forms.DesktopBuddy.TopMost AndAlso Forms.DesktopBuddy.timerAI.Enabled)
        ' The object form is taken after the first apply so that this same instance can be checked
        ' for disposal after the second apply.
        Dim thing As ObjectBubble = Forms.ObjectBubble
        Assert.True(thing.Visible)
        ' topLayerBox is cleared only in this pass: the first pass expects TopMost on without
        ' touching it, and the second expects TopMost off after unchecking it.
        For Each box In {tools.gravityCheck, tools.boundaryCheck, tools.warpCheck, tools.smartCheck, tools.objectOnBox, tools.topLayerBox}
            box.Checked = False
        Next
        tools.applyMain.PerformClick()
        Assert.False(Settings.gravitySet OrElse Settings.boundarySet OrElse Settings.warpSet OrElse Settings.smartAI)
        Assert.False(Forms.DesktopBuddy.TopMost OrElse Forms.DesktopBuddy.timerAI.Enabled)
        ' Unchecking the object box disposes the object form rather than hiding it.
        Assert.True(thing.IsDisposed)
    End Sub

    <Fact>
    Public Sub FloorWarpAndLimitAskForValuesAndIgnoreBadInput()
        tools.Show()
        ' Each tuple pairs a clickable label with the name of the setting it fills, and Settings
        ' is indexed by that name to read the stored value.
        For Each label In {(tools.setGravity, "gravityFloor"), (tools.setWarp, "warpEnd"), (tools.setLimits, "boundaryLimit")}
            Answer("OK", "321")
            Raise(label.Item1, "OnClick")
            Assert.Equal(321, Settings(label.Item2))
            ' Text that is not a number leaves the earlier 321 in place, so a bad entry changes
            ' nothing.
            Answer("OK", "lots")
            Raise(label.Item1, "OnClick")
            Assert.Equal(321, Settings(label.Item2))
        Next
    End Sub

    ''' <summary>Shows the tool box on its Movement tab and the buddy, held still.</summary>
    Private Function ShowBuddyAndMovementTab() As DesktopBuddy
        tools.Show()
        Dim buddy As DesktopBuddy = Forms.DesktopBuddy
        buddy.Show()
        ' With the gravity timer off, the buddy moves only when the buttons below move it.
        buddy.Gravity.Enabled = False
        tools.movement.SelectedTab = tools.movementTab
        Return buddy
    End Function

    <Fact>
    Public Sub MovementStoresAmountsAndMovesTheBuddy()
        Dim buddy As DesktopBuddy = ShowBuddyAndMovementTab()
        tools.xAmount.Text = "6"
        tools.yAmount.Text = "4"
        tools.setMovement.PerformClick()
        Assert.Equal({6, 4}, {Settings.xAmount, Settings.yAmount})
        tools.resetLocationB.PerformClick()
        ' Reset puts the buddy at (500, 360), the fixed start for the key moves that follow.
        Assert.Equal(New Point(500, 360), buddy.DesktopLocation)
        tools.rightKey.PerformClick()
        tools.downKey.PerformClick()
        ' Right adds xAmount and down adds yAmount: (500 + 6, 360 + 4) = (506, 364); then left and
        ' two ups give (506 - 6, 364 - 4 - 4) = (500, 356).
        Assert.Equal(New Point(506, 364), buddy.Location)
        tools.LeftKey.PerformClick()
        tools.upKey.PerformClick()
        tools.upKey.PerformClick()
        Assert.Equal(New Point(500, 356), buddy.Location)
        Settings.xAmount = 9
        ' Refresh reads Settings back into the boxes, so the 9 written straight to Settings shows
        ' up in xAmount.
        tools.refreshMove.PerformClick()
        Assert.Equal("9", tools.xAmount.Text)
    End Sub

    <Fact>
    Public Sub SetLocationAsksForXAndYAndIgnoresBadInput()
        Dim buddy As DesktopBuddy = ShowBuddyAndMovementTab()
        ' Two answers are given, the first for X and the second for Y, giving (120, 140).
        Answer("OK", "120")
        Answer("OK", "140")
        tools.setLocationB.PerformClick()
        Assert.Equal(New Point(120, 140), buddy.DesktopLocation)
        ' A non-numeric X leaves the buddy where it was.
        Answer("OK", "left")
        tools.setLocationB.PerformClick()
        Assert.Equal(New Point(120, 140), buddy.DesktopLocation)
    End Sub

    <Fact>
    Public Sub ApplyPhrasesStoresTheFivePhrasesAndRefreshReadsThemBack()
        tools.Show()
        tools.movement.SelectedTab = tools.speechTab
        Dim boxes As TextBox() = {tools.pText1, tools.pText2, tools.pText3, tools.pText4, tools.pText5}
        For i As Integer = 0 To 4
            boxes(i).Text = "p" & i
        Next
        tools.applyPhrases.PerformClick()
        ' Box i is stored in phrase i + 1, so pText1 feeds phrase1, and so on.
        Assert.Equal({"p0", "p1", "p2", "p3", "p4"}, {Settings.phrase1, Settings.phrase2, Settings.phrase3, Settings.phrase4, Settings.phrase5})
        Settings.phrase3 = "new"
        tools.refreshSpeech.PerformClick()
        Assert.Equal("new", tools.pText3.Text)
    End Sub

    <Fact>
    Public Sub ManagementShowsTheCurrentSettingsAndTogglesSound()
        tools.Show()
        tools.movement.SelectedTab = tools.managementTab
        For Each button In {tools.current_settings, tools.current_movement, tools.current_phrases}
            Answer("OK")
            button.PerformClick()
        Next
        ' Each of the three buttons shows one dialog, and every one of them has the title Manage
        ' Settings.
        Assert.Equal({"Manage Settings", "Manage Settings", "Manage Settings"}, Dialogs)
        ' Each click flips setSound; the first click is expected to turn it off, so setSound
        ' starts true in these tests.
        tools.toggleSound.PerformClick()
        Assert.False(Settings.setSound)
        tools.toggleSound.PerformClick()
        Assert.True(Settings.setSound)
    End Sub

    <Fact>
    Public Sub ResetClearsPhrasesAndPhysicsOnlyAfterYes()
        Settings.phrase2 = "hi"
        Settings.gravitySet = True
        Settings.warpSet = True
        Settings.boundarySet = True
        tools.Show()
        tools.movement.SelectedTab = tools.managementTab
        ' Answering No to the confirmation leaves every value as it was; only Yes clears the five
        ' phrases to empty and turns the three physics options off.
        Answer("No")
        tools.resetSetting.PerformClick()
        Assert.True(Settings.phrase2 = "hi" AndAlso Settings.gravitySet AndAlso Settings.warpSet AndAlso Settings.boundarySet)
        Answer("Yes")
        tools.resetSetting.PerformClick()
        Assert.Equal({"", "", "", "", ""}, {Settings.phrase1, Settings.phrase2, Settings.phrase3, Settings.phrase4, Settings.phrase5})
        Assert.False(Settings.gravitySet OrElse Settings.warpSet OrElse Settings.boundarySet)
    End Sub

    <Fact>
    Public Sub ShowMainMenuClosesBuddyAndObjectAndCloseButtonsHide()
        tools.Show()
        Dim buddy As DesktopBuddy = Forms.DesktopBuddy
        Dim thing As ObjectBubble = Forms.ObjectBubble
        buddy.Show()
        thing.Show()
        ' Each tuple pairs a tab with its own close button. Closing only hides the tool box, which
        ' is why Show can bring it back on the next pass.
        For Each close In {(tools.MainOptions, tools.closeButton), (tools.movementTab, tools.close2), (tools.speechTab, tools.close3), (tools.managementTab, tools.close4)}
            tools.movement.SelectedTab = close.Item1
            close.Item2.PerformClick()
            Assert.False(tools.Visible)
            tools.Show()
        Next
        tools.movement.SelectedTab = tools.MainOptions
        ' Going back to the main menu disposes the buddy, the object and the tool box, and leaves
        ' the main menu visible.
        tools.showMain.PerformClick()
        Assert.True(buddy.IsDisposed AndAlso thing.IsDisposed AndAlso tools.IsDisposed)
        Assert.True(Forms.MainMenu.Visible)
    End Sub
End Class
