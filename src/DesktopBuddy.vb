''' <summary>
''' Runs a desktop figure built from three picture parts (head, body and legs), whose images come
''' either from PNG files or from embedded resources. The timers and clicks share the anime state
''' field. Animate_Tick plays an idle bob or a leg shuffle depending on that field. Move_Tick shifts
''' the window by the settings' x and y amounts, and Gravity_Tick drops, wraps or clamps the
''' resulting position. timerAI picks a random action; the moving and pausing actions arm stopAction
''' and switch timerAI off, and stopAction then restores the parts' layout, stops movement and
''' restarts timerAI with a new random delay.
''' </summary>
Public Class DesktopBuddy
    ''' <summary>
    ''' Animation state shared by the timers and clicks: 0 and 100 alternate the idle bob, and 1 and
    ''' 200 alternate the walking leg shift; any other value makes Animate_Tick do nothing.
    ''' </summary>
    Dim anime As Integer = 0
    ''' <summary>
    ''' Seeded from settings here, but overwritten from settings on every Move_Tick, so a change to
    ''' xAmount or yAmount takes effect on the next tick.
    ''' </summary>
    Dim directionX As Integer = My.Settings.xAmount
    Dim directionY As Integer = My.Settings.yAmount
    ''' <summary>
    ''' Cached window position, refreshed at the start of each Gravity_Tick and after every move it
    ''' makes, so its loops always test the real location.
    ''' </summary>
    Dim meX As Integer = Me.DesktopLocation.X
    Dim meY As Integer = Me.DesktopLocation.Y
    Private Sub RunBuddy_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' When rLocation is False, the parts are loaded from PNG files resolved against the
        ' current working directory; otherwise they come from embedded resources. A type value
        ' outside 1 to 3 leaves that part's image unchanged.
        If My.Settings.rLocation = False Then

            Select Case My.Settings.headType
                Case 1
                    Me.displayHead.BackgroundImage = Image.FromFile("Head1.png")
                Case 2
                    Me.displayHead.BackgroundImage = Image.FromFile("Head2.png")
                Case 3
                    Me.displayHead.BackgroundImage = Image.FromFile("Head3.png")
            End Select

            Select Case My.Settings.bodyType
                Case 1
                    Me.displayBody.BackgroundImage = Image.FromFile("Body1.png")
                Case 2
                    Me.displayBody.BackgroundImage = Image.FromFile("Body2.png")
                Case 3
                    Me.displayBody.BackgroundImage = Image.FromFile("Body3.png")
            End Select

            Select Case My.Settings.legType
                Case 1
                    Me.displayLegs.BackgroundImage = Image.FromFile("Legs1.png")
                Case 2
                    Me.displayLegs.BackgroundImage = Image.FromFile("Legs2.png")
                Case 3
                    Me.displayLegs.BackgroundImage = Image.FromFile("Legs3.png")
            End Select
        Else
            Select Case My.Settings.headType
                Case 1
                    Me.displayHead.BackgroundImage = My.Resources.Head1
                Case 2
                    Me.displayHead.BackgroundImage = My.Resources.Head2
                Case 3
                    Me.displayHead.BackgroundImage = My.Resources.Head3
            End Select

            Select Case My.Settings.bodyType
                Case 1
                    Me.displayBody.BackgroundImage = My.Resources.Body1
                Case 2
                    Me.displayBody.BackgroundImage = My.Resources.Body2
                Case 3
                    Me.displayBody.BackgroundImage = My.Resources.Body3
            End Select

            Select Case My.Settings.legType
                Case 1
                    Me.displayLegs.BackgroundImage = My.Resources.Legs1
                Case 2
                    Me.displayLegs.BackgroundImage = My.Resources.Legs2
                Case 3
                    Me.displayLegs.BackgroundImage = My.Resources.Legs3
            End Select
        End If

        ' Pixels matching the form's background color are drawn see-through, so only the figure
        ' shows on the desktop.
        Me.TransparencyKey = Me.BackColor
    End Sub

    Private Sub Animate_Tick(sender As System.Object, e As System.EventArgs) Handles Animate.Tick

        ' Each tick flips between the two states of a pair. In 0/100, all three parts rise 1 pixel
        ' and then return; in 1/200, only the legs move 3 pixels right and then back. Two ticks
        ' make one cycle.
        If anime = 0 Then
            Me.displayHead.Top -= 1
            Me.displayBody.Top -= 1
            Me.displayLegs.Top -= 1
            anime = 100
        ElseIf anime = 100 Then
            Me.displayHead.Top += 1
            Me.displayBody.Top += 1
            Me.displayLegs.Top += 1
            anime = 0
        ElseIf anime = 1 Then
            Me.displayLegs.Left += 3
            anime = 200
        ElseIf anime = 200 Then
            Me.displayLegs.Left -= 3
            anime = 1
        End If
    End Sub

    Private Sub displayBody_Click(sender As System.Object, e As System.EventArgs) Handles displayBody.Click
        DebuggerMenu.Show()
    End Sub

    Private Sub displayLegs_Click(sender As System.Object, e As System.EventArgs) Handles displayLegs.Click
        ' Clicking the legs toggles walking only from the states 0 and 1; a click that lands while
        ' anime is 100 or 200 is ignored.
        If anime = 0 Then
            anime = 1
            Me.MoveTime.Enabled = True
        ElseIf anime = 1 Then
            anime = 0
            Me.MoveTime.Enabled = False
        End If
    End Sub

    Private Sub displayHead_Click(sender As System.Object, e As System.EventArgs) Handles displayHead.Click
        SpeechBubble.Show()
    End Sub

    Private Sub Move_Tick(sender As Object, e As System.EventArgs) Handles MoveTime.Tick
        ' Example: with xAmount 5 and yAmount 0, the window moves 5 pixels right per tick.
        directionX = My.Settings.xAmount
        directionY = My.Settings.yAmount
        Dim newX As Integer = Me.Left + directionX
        Dim newY As Integer = Me.Top + directionY
        Me.SetDesktopLocation(newX, newY)
    End Sub

    Private Sub Gravity_Tick(sender As System.Object, e As System.EventArgs) Handles Gravity.Tick
        meX = Me.DesktopLocation.X
        meY = Me.DesktopLocation.Y
        ' The loop runs entirely inside one tick, moving 1 pixel at a time, so the figure lands on
        ' gravityFloor at once instead of falling visibly.
        If My.Settings.gravitySet = True Then
            While meY < My.Settings.gravityFloor
                Me.SetDesktopLocation(meX, meY + 1)
                meX = Me.DesktopLocation.X
                meY = Me.DesktopLocation.Y
            End While
        End If

        ' Warping wraps the window. Past warpEnd it reappears at X 0, and left of 0 it reappears
        ' at warpEnd. Below gravityFloor it jumps to Y 0, and above 0 it goes to 50 pixels below
        ' the floor, which the floor check sends back to the top on a later tick.
        If My.Settings.warpSet = True Then
            If meX > My.Settings.warpEnd Then
                Me.SetDesktopLocation(0, meY)
                meX = Me.DesktopLocation.X
                meY = Me.DesktopLocation.Y
            ElseIf meX < 0 Then
                Me.SetDesktopLocation(My.Settings.warpEnd, meY)
                meX = Me.DesktopLocation.X
                meY = Me.DesktopLocation.Y
            End If

            If meY > My.Settings.gravityFloor Then
                Me.SetDesktopLocation(meX, 0)
                meX = Me.DesktopLocation.X
                meY = Me.DesktopLocation.Y
            End If

            If meY < 0 Then
                Me.SetDesktopLocation(meX, My.Settings.gravityFloor + 50)
                meX = Me.DesktopLocation.X
                meY = Me.DesktopLocation.Y
            End If
        End If

        If My.Settings.boundarySet = True Then
            ' Steps are at least 1 pixel, so the loops below still advance when an amount is 0.
            ' Example: xAmount -5 gives stepX 5, so a window at X 1003 with boundaryLimit 1000 is
            ' pushed back to 998.
            Dim stepX As Integer = Math.Max(1, Math.Abs(My.Settings.xAmount))
            Dim stepY As Integer = Math.Max(1, Math.Abs(My.Settings.yAmount))

            While meX > My.Settings.boundaryLimit
                Me.SetDesktopLocation(meX - stepX, meY)
                meX = Me.DesktopLocation.X
                meY = Me.DesktopLocation.Y
            End While

            While meX < 0
                Me.SetDesktopLocation(meX + stepX, meY)
                meX = Me.DesktopLocation.X
                meY = Me.DesktopLocation.Y
            End While

            While meY > My.Settings.gravityFloor
                Me.SetDesktopLocation(meX, meY - stepY)
                meX = Me.DesktopLocation.X
                meY = Me.DesktopLocation.Y
            End While

            While meY < 0
                Me.SetDesktopLocation(meX, meY + stepY)
                meX = Me.DesktopLocation.X
                meY = Me.DesktopLocation.Y
            End While
        End If
    End Sub

    Private Sub timerAI_Tick(sender As System.Object, e As System.EventArgs) Handles timerAI.Tick

        Dim tm As Random = New Random()
        ' Next excludes its upper bound, so rv is 500 to 1999 ms for stopAction and rTask below is
        ' 1 to 6.
        Dim rv As Integer = tm.Next(500, 2000)

        ' One generator for both picks: two made at once share their time seed.
        Dim rTask As Integer = tm.Next(1, 7)

        ' With smartAI off, the timer keeps ticking but picks nothing.
        If My.Settings.smartAI = True Then
            Select Case rTask
                Case 1
                    SpeechBubble.Show()
                Case 2
                    ' Writing the shared settings also changes the direction used by Move_Tick and
                    ' the boundary step size. Cases 2 to 4 hand control to stopAction and switch
                    ' timerAI off, so no new action is picked until stopAction re-enables it;
                    ' cases 1, 5 and 6 leave timerAI running.
                    My.Settings.xAmount = 5
                    My.Settings.yAmount = 0
                    MoveTime.Enabled = True
                    anime = 1
                    stopAction.Interval = rv
                    stopAction.Enabled = True
                    timerAI.Enabled = False
                Case 3
                    My.Settings.xAmount = -5
                    My.Settings.yAmount = 0
                    MoveTime.Enabled = True
                    anime = 1
                    stopAction.Interval = rv
                    stopAction.Enabled = True
                    timerAI.Enabled = False
                Case 4
                    My.Settings.xAmount = 0
                    My.Settings.yAmount = 0
                    MoveTime.Enabled = False
                    anime = 0
                    stopAction.Interval = rv
                    stopAction.Enabled = True
                    timerAI.Enabled = False
                Case 5
                    ObjectBubble.Show()
                Case 6
                    ObjectBubble.Close()
            End Select
        End If
    End Sub

    Private Sub stopAction_Tick(sender As System.Object, e As System.EventArgs) Handles stopAction.Tick
        ' Sets the idle bob state again; the fixed positions below undo any 1 or 3 pixel offset
        ' left when Animate_Tick was interrupted mid-cycle.
        If anime <> 0 Then
            anime = 0
        End If

        If displayHead.Left <> 32 Then
            displayHead.Left = 32
        End If

        If displayHead.Top <> 2 Then
            displayHead.Top = 2
        End If
        If displayBody.Left <> 0 Then
            displayBody.Left = 0
        End If

        If displayBody.Top <> 65 Then
            displayBody.Top = 65
        End If

        If displayLegs.Left <> 33 Then
            displayLegs.Left = 33
        End If

        If displayLegs.Top <> 160 Then
            displayLegs.Top = 160
        End If

        ' stopAction disables itself, so it fires once per AI action.
        MoveTime.Enabled = False
        stopAction.Enabled = False
        Dim rtm As Random = New Random()
        ' The lower bound of 1 keeps the interval positive, as a Windows Forms timer interval must
        ' be at least 1, so the next pick comes after 1 to 9999 ms.
        Dim rvb As Integer = rtm.Next(1, 10000)
        timerAI.Interval = rvb
        timerAI.Enabled = True
    End Sub
End Class
