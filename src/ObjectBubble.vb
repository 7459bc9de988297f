' Keeps an object picture pinned to DesktopBuddy's top-left corner on each timer tick; rLocation
' picks loose files or embedded resources, and setObject holds the on-top state.
Imports System.Windows.Forms

Public Class ObjectBubble

    Private Sub ObjectBubble_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SetDesktopLocation(DesktopBuddy.Left, DesktopBuddy.Top)
        ' When rLocation is False, the image path is resolved against the working directory.
        If Not My.Settings.rLocation Then
            displayObject.BackgroundImage = Image.FromFile("Object.png")
        Else
            displayObject.BackgroundImage = My.Resources._Object
        End If
        Me.TopMost = My.Settings.setObject
        ' Pixels matching the back colour become see-through, so only the picture shows.
        Me.TransparencyKey = Me.BackColor
    End Sub

    Private Sub update_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updateTimer.Tick
        ' Each side parses as (a = b) = False, so a mismatch in either coordinate (e.g. Top 100 vs
        ' 120) triggers a move.
        If Me.Top = DesktopBuddy.Top = False Or Me.Left = DesktopBuddy.Left = False Then
            Me.SetDesktopLocation(DesktopBuddy.Left, DesktopBuddy.Top)
        End If
    End Sub

    Private Sub displayObject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles displayObject.Click
        If Not My.Settings.rLocation Then
            My.Computer.Audio.Play("ObjectSound.wav", AudioPlayMode.Background)
        Else
            My.Computer.Audio.Play(My.Resources.ObjectSound, AudioPlayMode.Background)
        End If
    End Sub

    Private Sub displayObject_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles displayObject.MouseDoubleClick
        ' The new state is written to setObject, which the Load handler reads.
        If Not Me.TopMost Then
            My.Settings.setObject = True
            Me.TopMost = True
        Else
            My.Settings.setObject = False
            Me.TopMost = False
        End If
    End Sub
End Class
