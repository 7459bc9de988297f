''' <summary>
''' Tests the buddy form's timers and click handlers by raising their events directly instead of
''' waiting for real ticks or clicks. ShowAt shows the buddy at a chosen point with the Gravity and
''' Animate timers stopped, so a part moves only when a test raises a tick. Settings set before
''' showing decide the physics: gravity, warp, boundaries, step sizes and the smart AI. The speech
''' bubble, object and tool box forms that the buddy opens are then read back from Forms.
''' </summary>
Public Class DesktopBuddyTests
    Inherits UiTest

    Private ReadOnly buddy As DesktopBuddy = Forms.DesktopBuddy

    ''' <summary>
    ''' Both timers are stopped before the location is set, so a real tick cannot move the buddy
    ''' between placement and the assertions.
    ''' </summary>
    Private Sub ShowAt(ByVal x As Integer, ByVal y As Integer)
        buddy.Show()
        buddy.Gravity.Enabled = False
        buddy.Animate.Enabled = False
        buddy.SetDesktopLocation(x, y)
    End Sub

    <Fact>
    Public Sub LoadShowsThePartsFromFilesWithWhiteSeeThroughAndBobs()
        ' With rLocation False the parts come from picture files, and AssertPartFiles checks each
        ' against the files for type t.
        Settings.rLocation = False
        For t As Integer = 1 To 3
            ' SetParts takes the head, body and leg types in that order, as the reset test in the
            ' main menu tests shows with 1, 2, 3.
            SetParts(t, t, t)
            ' The buddy is fetched inside the loop because the form from the previous pass is
            ' closed at its end.
            Dim buddy As DesktopBuddy = Forms.DesktopBuddy
            buddy.Show()
            AssertPartFiles(t, buddy.displayHead.BackgroundImage, buddy.displayBody.BackgroundImage, buddy.displayLegs.BackgroundImage)
            Assert.Equal(Color.White, buddy.TransparencyKey)
            Assert.True(buddy.Animate.Enabled)
            Dim tops As Integer() = {buddy.displayHead.Top, buddy.displayBody.Top, buddy.displayLegs.Top}
            Raise(buddy.Animate, "OnTick")
            ' In the idle phase, one tick lifts every part by 1 pixel and the next puts it back,
            ' so bobbing is a two-tick cycle.
            Assert.Equal(tops.Select(Function(top) top - 1), {buddy.displayHead.Top, buddy.displayBody.Top, buddy.displayLegs.Top})
            Raise(buddy.Animate, "OnTick")
            Assert.Equal(tops, {buddy.displayHead.Top, buddy.displayBody.Top, buddy.displayLegs.Top})
            buddy.Close()
        Next
    End Sub

    <Fact>
    Public Sub ClassicPackReadsEveryPartAndTheObjectFromResources()
        Dim menu As MainMenu = Forms.MainMenu
        menu.Show()
        Environment.CurrentDirectory = TempDir ' no picture files here
        For t As Integer = 1 To 3
            SetParts(t, t, t)
            menu.loadBuddy.PerformClick()
            Dim buddy As DesktopBuddy = Forms.DesktopBuddy
            buddy.Show()
            For Each part In {(menu.displayHead.Image, buddy.displayHead.BackgroundImage, "Head"),
                              (menu.displayBody.Image, buddy.displayBody.BackgroundImage, "Body"),
                              (menu.displayLegs.Image, buddy.displayLegs.BackgroundImage, "Legs")}
                ' The resource name is the part name plus the type, for example "Legs" & 2 gives
                ' "Legs2". One pixel of it must match both the menu's picture and the buddy's.
                Dim expected As Color = Pixel(Global.DesktopBuddyCreator.My.Resources.ResourceManager.GetObject(part.Item3 & t))
                Assert.Equal(expected, Pixel(part.Item1))
                Assert.Equal(expected, Pixel(part.Item2))
            Next
            buddy.Close()
        Next
        Forms.ObjectBubble.Show()
        ' The object picture also comes from resources here, while the current directory still has
        ' no picture files.
        Assert.Equal(Pixel(Global.DesktopBuddyCreator.My.Resources._Object), Pixel(Forms.ObjectBubble.displayObject.BackgroundImage))
    End Sub

    <Fact>
    Public Sub ClickingTheLegsTogglesWalkingOnlyInTheWalkAndIdlePhases()
        Settings.xAmount = 7
        Settings.yAmount = -4
        ShowAt(300, 300)
        Dim legs As Integer = buddy.displayLegs.Left
        Raise(buddy.displayLegs, "OnClick")
        Assert.True(buddy.MoveTime.Enabled)
        Raise(buddy.MoveTime, "OnTick")
        ' One MoveTime tick adds the step sizes: (300 + 7, 300 - 4) = (307, 296).
        Assert.Equal(New Point(307, 296), buddy.DesktopLocation)
        Raise(buddy.Animate, "OnTick")
        ' While walking, Animate alternates a step phase that shifts the legs 3 pixels right with
        ' a phase that puts them back. A click stops walking only in the second phase.
        Assert.Equal(legs + 3, buddy.displayLegs.Left)
        Raise(buddy.displayLegs, "OnClick") ' step phase: ignored
        Assert.True(buddy.MoveTime.Enabled)
        Raise(buddy.Animate, "OnTick")
        Assert.Equal(legs, buddy.displayLegs.Left)
        Raise(buddy.displayLegs, "OnClick")
        Assert.False(buddy.MoveTime.Enabled)
        ' After walking stops, this tick enters the bob phase, where a legs click does not start
        ' walking again.
        Raise(buddy.Animate, "OnTick")
        Raise(buddy.displayLegs, "OnClick") ' bob phase: ignored
        Assert.False(buddy.MoveTime.Enabled)
    End Sub

    <Fact>
    Public Sub ClickingTheHeadShowsOneOfTheFivePhrasesBesideTheBuddy()
        Dim phrases As String() = {"one", "two", "three", "four", "five"}
        Settings.phrase1 = phrases(0)
        Settings.phrase2 = phrases(1)
        Settings.phrase3 = phrases(2)
        Settings.phrase4 = phrases(3)
        Settings.phrase5 = phrases(4)
        ShowAt(300, 300)
        Dim seenPhrases As New HashSet(Of String)
        For i As Integer = 1 To 60
            Raise(buddy.displayHead, "OnClick")
            Dim bubble As SpeechBubble = Forms.SpeechBubble
            Assert.True(bubble.Visible)
            ' For a buddy at (300, 300) the bubble opens at (225, 200), which is 75 pixels left of
            ' it and 100 above.
            Assert.Equal(New Point(225, 200), bubble.DesktopLocation)
            Assert.Contains(bubble.phraseText.Text, phrases)
            seenPhrases.Add(bubble.phraseText.Text)
            bubble.Close()
            Threading.Thread.Sleep(5)
        Next
        ' Sixty clicks only need to show more than one distinct phrase, so the choice must vary
        ' between clicks.
        Assert.True(seenPhrases.Count > 1)
    End Sub

    <Fact>
    Public Sub TheBubbleHidesWhenClickedAndClosesAfterTwoSeconds()
        ShowAt(300, 300)
        Raise(buddy.displayHead, "OnClick")
        Dim bubble As SpeechBubble = Forms.SpeechBubble
        ' The point (150, 40) is expected to fall inside an oval of the bubble's shape container.
        ' The container's mouse click then raises that oval's Click, which hides the bubble and
        ' starts the two-second ending timer.
        Raise(bubble.ShapeContainer2, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 150, 40, 0))
        Assert.False(bubble.Visible)
        Assert.True(bubble.endingTime.Enabled)
        Assert.Equal(2000, bubble.endingTime.Interval)
        ' Raising the ending tick disposes the bubble rather than just hiding it.
        Raise(bubble.endingTime, "OnTick")
        Assert.True(bubble.IsDisposed)
    End Sub

    <Fact>
    Public Sub ClickingTheBodyOpensTheToolBox()
        ShowAt(300, 300)
        Raise(buddy.displayBody, "OnClick")
        Assert.True(Forms.DebuggerMenu.Visible)
    End Sub

    ''' <summary>Places the buddy at each first point, runs the gravity timer once, and expects the second.</summary>
    Private Sub AssertGravityTickMoves(ByVal ParamArray moves As (Point, Point)())
        ' ShowAt places the buddy again for every pair, so each move starts from its own point
        ' rather than from the previous result.
        For Each move In moves
            ShowAt(move.Item1.X, move.Item1.Y)
            Raise(buddy.Gravity, "OnTick")
            Assert.Equal(move.Item2, buddy.DesktopLocation)
        Next
    End Sub

    <Fact>
    Public Sub GravityBringsTheBuddyDownToTheFloorOnlyWhenSet()
        Settings.gravityFloor = 400
        ' Without gravitySet a tick leaves the buddy still; with it, one tick drops y straight to
        ' gravityFloor, from 100 to 400.
        AssertGravityTickMoves((New Point(100, 100), New Point(100, 100)))
        Settings.gravitySet = True
        AssertGravityTickMoves((New Point(100, 100), New Point(100, 400)))
    End Sub

    <Fact>
    Public Sub WarpTakesTheBuddyAcrossEachEdge()
        Settings.warpSet = True
        Settings.warpEnd = 500
        Settings.gravityFloor = 400
        ' gravitySet is off here, so only warp acts. An x past warpEnd (510 > 500) wraps to 0, and
        ' an x below 0 wraps to 500. A y below the floor (410 > 400) wraps to 0, and a y above 0
        ' lands at 450, which is 50 past gravityFloor.
        AssertGravityTickMoves((New Point(510, 100), New Point(0, 100)), (New Point(-10, 100), New Point(500, 100)),
                               (New Point(100, 410), New Point(100, 0)), (New Point(100, -10), New Point(100, 450)))
    End Sub

    <Fact>
    Public Sub BoundariesPullTheBuddyBackInsideByItsSteps()
        Settings.boundarySet = True
        Settings.boundaryLimit = 500
        Settings.gravityFloor = 400
        Settings.xAmount = -4
        Settings.yAmount = 0
        ' x is pushed back 12 pixels, three steps of xAmount's size 4: 510 becomes 498 and -10
        ' becomes 2. y is set back to the floor (403 to 400) or to 0 (-3 to 0).
        AssertGravityTickMoves((New Point(510, 100), New Point(498, 100)), (New Point(-10, 100), New Point(2, 100)),
                               (New Point(100, 403), New Point(100, 400)), (New Point(100, -3), New Point(100, 0)))
    End Sub

    <Fact>
    Public Sub SmartAITakesOneOfItsActionsOnlyWhenOn()
        ShowAt(300, 300)
        ' With smartAI off, an AI tick starts no move, no stop timer and no speech bubble.
        Raise(buddy.timerAI, "OnTick")
        Assert.False(buddy.MoveTime.Enabled OrElse buddy.stopAction.Enabled OrElse Forms.SpeechBubble.Visible)
        Settings.smartAI = True
        For i As Integer = 1 To 30
            ' xAmount is reset to 1 and the AI timer is re-armed on every pass. A move turns the
            ' timer off, and a still-1 xAmount marks a pass where only the object changed.
            Settings.xAmount = 1
            buddy.timerAI.Enabled = True
            Raise(buddy.timerAI, "OnTick")
            Dim action As Integer
            If Forms.SpeechBubble.Visible Then
                action = 1
                Forms.SpeechBubble.Close()
            ElseIf buddy.stopAction.Enabled Then
                Assert.False(buddy.timerAI.Enabled)
                Assert.InRange(buddy.stopAction.Interval, 500, 1999)
                ' A move sets xAmount to +5 or -5 and walks, or sets it to 0 and stands still; in
                ' each case yAmount is 0 and stopAction ends it after 500 to 1999 ms.
                Assert.Contains((Settings.xAmount, Settings.yAmount, buddy.MoveTime.Enabled), {(5, 0, True), (-5, 0, True), (0, 0, False)})
                Raise(buddy.stopAction, "OnTick")
            Else
                Assert.True(buddy.timerAI.Enabled)
                Assert.Equal(1, Settings.xAmount) ' object shown or closed
            End If
            Threading.Thread.Sleep(7)
        Next
    End Sub

    <Fact>
    Public Sub StopPutsEveryPartBackAndRearmsTheAI()
        ShowAt(300, 300)
        Raise(buddy.displayLegs, "OnClick")
        Raise(buddy.Animate, "OnTick")
        buddy.displayHead.Top = 7
        buddy.displayBody.Left = 3
        buddy.stopAction.Enabled = True
        Raise(buddy.stopAction, "OnTick")
        ' Stopping puts every part back at fixed offsets, whatever they were: head (32, 2), body
        ' (0, 65) and legs (33, 160).
        Assert.Equal({32, 2, 0, 65, 33, 160}, {buddy.displayHead.Left, buddy.displayHead.Top, buddy.displayBody.Left, buddy.displayBody.Top, buddy.displayLegs.Left, buddy.displayLegs.Top})
        Assert.False(buddy.MoveTime.Enabled OrElse buddy.stopAction.Enabled)
        Assert.True(buddy.timerAI.Enabled)
        ' The AI is re-armed with an interval from 1 to 9999 ms.
        Assert.InRange(buddy.timerAI.Interval, 1, 9999)
        Raise(buddy.Animate, "OnTick") ' idle again: bob
        ' Idle again, the next tick bobs the head from 2 up to 1.
        Assert.Equal(1, buddy.displayHead.Top)
    End Sub

    <Fact>
    Public Sub TheObjectFollowsTheBuddyAndADoubleClickTogglesItsTopLayer()
        Settings.rLocation = False
        ShowAt(300, 300)
        Dim thing As ObjectBubble = Forms.ObjectBubble
        thing.Show()
        Assert.Equal(FilePixel("Object.png"), Pixel(thing.displayObject.BackgroundImage))
        ' The object opens at the buddy's location, and each updateTimer tick moves it to wherever
        ' the buddy is now.
        Assert.Equal(New Point(300, 300), thing.DesktopLocation)
        buddy.SetDesktopLocation(320, 280)
        Raise(thing.updateTimer, "OnTick")
        Assert.Equal(New Point(320, 280), thing.DesktopLocation)
        Raise(thing.displayObject, "OnClick")
        ' A single click first, then a double click, turns TopMost and setObject on together; a
        ' second double click turns both off.
        Raise(thing.displayObject, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
        Assert.True(thing.TopMost AndAlso Settings.setObject)
        Raise(thing.displayObject, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
        Assert.False(thing.TopMost OrElse Settings.setObject)
    End Sub
End Class
