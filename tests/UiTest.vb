''' <summary>
''' Base of the tests: they run in the output folder, where the program's pictures and sounds lie,
''' with the settings kept under a fresh folder. Each test starts from the default settings, gets
''' the forms as the program makes them (My.Forms), has the dialogs it expects answered, and ends
''' with every form closed.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    Protected Shared ReadOnly TempDir As String = IO.Path.Combine(IO.Path.GetTempPath(), "buddy-tests-" & IO.Path.GetRandomFileName())
    Private ReadOnly answers As New Queue(Of String())
    Private ReadOnly seen As New List(Of Form)
    Private unexpected As Integer
    ''' <summary>The captions of the dialogs that came up, in order.</summary>
    Protected ReadOnly Dialogs As New List(Of String)
    Private WithEvents dialogTimer As New Timer With {.Interval = 50, .Enabled = True}

    Shared Sub New()
        IO.Directory.CreateDirectory(TempDir)
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", TempDir)
    End Sub

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Settings.Reset()
    End Sub

    Friend Shared ReadOnly Property Forms As Global.DesktopBuddyCreator.My.MyProject.MyForms
        Get
            Return Global.DesktopBuddyCreator.My.MyProject.Forms
        End Get
    End Property

    Friend Shared ReadOnly Property Settings As Global.DesktopBuddyCreator.My.MySettings
        Get
            Return Global.DesktopBuddyCreator.My.Settings
        End Get
    End Property

    ''' <summary>Stores the three part types.</summary>
    Protected Shared Sub SetParts(ByVal head As Integer, ByVal body As Integer, ByVal legs As Integer)
        Settings.headType = head
        Settings.bodyType = body
        Settings.legType = legs
    End Sub

    ''' <summary>Answers the next dialog with its button, typing the text into its box first when given.</summary>
    Protected Sub Answer(ByVal button As String, Optional ByVal text As String = Nothing)
        answers.Enqueue({button, text})
    End Sub

    Private Sub dialogTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles dialogTimer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal AndAlso f.Visible AndAlso Not seen.Contains(f) Then
                seen.Add(f)
                Dialogs.Add(f.Text)
                If answers.Count = 0 Then
                    unexpected += 1 ' the test fails in Dispose instead of waiting
                    f.Close()
                    Continue For
                End If
                Dim a As String() = answers.Dequeue()
                If a(1) IsNot Nothing Then f.Controls.OfType(Of TextBox)().First().Text = a(1)
                f.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = a(0)).PerformClick()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Starts the program as its Sub Main does and takes one step a tick while it runs; returns
    ''' when the program has ended, or closes every form and fails after 20 s.
    ''' </summary>
    Protected Sub RunProgram(ByVal ParamArray steps As Action())
        Dim pending As New Queue(Of Action)(steps)
        Dim failure As Exception = Nothing
        Dim until As Date = Now.AddSeconds(20)
        Using stepper As New Timer With {.Interval = 200, .Enabled = True}
            AddHandler stepper.Tick,
                Sub()
                    Try
                        If pending.Count > 0 Then pending.Dequeue()()
                        If Now > until Then Throw New TimeoutException("the program did not end")
                    Catch ex As Exception
                        failure = ex
                        stepper.Stop()
                        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                            f.Close()
                        Next
                    End Try
                End Sub
            Global.DesktopBuddyCreator.My.MyProject.Application.Run(New String() {})
        End Using
        If failure IsNot Nothing Then Throw New Exception("step failed", failure)
        Assert.Empty(pending)
    End Sub

    ''' <summary>Raises a control's or timer's event through its protected On... method.</summary>
    Protected Shared Sub Raise(ByVal target As Object, ByVal method As String, Optional ByVal e As EventArgs = Nothing)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>Writes a program that records the file it is asked to open; Recorded reads that back.</summary>
    Protected Shared Function Recorder(ByVal name As String) As String
        Dim path As String = IO.Path.Combine(TempDir, IO.Path.GetRandomFileName(), name)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
        IO.File.WriteAllText(path, "#!/bin/sh" & vbLf & "echo ""$*"" > ""$0.args""" & vbLf)
        Process.Start("chmod", "+x " & path).WaitForExit()
        Return path
    End Function

    ''' <summary>Puts a recorder with that name on PATH.</summary>
    Protected Shared Function RecorderOnPath(ByVal name As String) As String
        Dim path As String = Recorder(name)
        Environment.SetEnvironmentVariable("PATH", IO.Path.GetDirectoryName(path) & ":" & Environment.GetEnvironmentVariable("PATH"))
        Return path
    End Function

    ''' <summary>What the recorder was started with, or Nothing when it was not started within 10 s.</summary>
    Protected Shared Function Recorded(ByVal recorderPath As String) As String
        Dim until As Date = Now.AddSeconds(10)
        While Now < until
            If IO.File.Exists(recorderPath & ".args") Then
                Threading.Thread.Sleep(100)
                Dim args As String = IO.File.ReadAllText(recorderPath & ".args").Trim()
                IO.File.Delete(recorderPath & ".args")
                Return args
            End If
            Threading.Thread.Sleep(50)
        End While
        Return Nothing
    End Function

    Protected Shared Function Pixel(ByVal image As Image) As Color
        Return CType(image, Bitmap).GetPixel(1, 1)
    End Function

    Protected Shared Function FilePixel(ByVal file As String) As Color
        Using b As New Bitmap(file)
            Return b.GetPixel(1, 1)
        End Using
    End Function

    ''' <summary>Expects the head, body and legs pictures of part type t, as in the files.</summary>
    Protected Shared Sub AssertPartFiles(ByVal t As Integer, ByVal head As Image, ByVal body As Image, ByVal legs As Image)
        Assert.Equal(FilePixel("Head" & t & ".png"), Pixel(head))
        Assert.Equal(FilePixel("Body" & t & ".png"), Pixel(body))
        Assert.Equal(FilePixel("Legs" & t & ".png"), Pixel(legs))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        dialogTimer.Dispose()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        For Each p In Forms.GetType().GetProperties().Where(Function(x) GetType(Form).IsAssignableFrom(x.PropertyType))
            p.SetValue(Forms, Nothing)
        Next
        Assert.True(answers.Count = 0, "an expected dialog did not come up")
        Assert.True(unexpected = 0, "a dialog came up that the test did not expect")
    End Sub
End Class
