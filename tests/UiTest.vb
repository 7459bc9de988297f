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
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        IO.Directory.CreateDirectory(TempDir)
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", TempDir)
    End Sub

    Public Sub New()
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

    ''' <summary>Writes a program that records the file it is asked to open; Recorded reads that back.</summary>
    Protected Shared Function Recorder(ByVal name As String) As String
        Dim path As String = IO.Path.Combine(TempDir, IO.Path.GetRandomFileName(), name)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
        IO.File.WriteAllText(path, "#!/bin/sh" & vbLf & "echo ""$*"" > ""$0.args""" & vbLf)
        Process.Start("chmod", "+x " & path).WaitForExit()
        Return path
    End Function

    ''' <summary>What the recorder was started with, or Nothing when it was not started within 10 s.</summary>
    Protected Shared Function Recorded(ByVal recorderPath As String) As String
        Dim until As Date = Now.AddSeconds(10)
        While Now < until
            If IO.File.Exists(recorderPath & ".args") Then
                Threading.Thread.Sleep(100)
                Return IO.File.ReadAllText(recorderPath & ".args").Trim()
            End If
            Threading.Thread.Sleep(50)
        End While
        Return Nothing
    End Function

    ''' <summary>Lets the forms' timers and messages run for the given time.</summary>
    Protected Shared Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Protected Shared Function Pixel(ByVal image As Image) As Color
        Return CType(image, Bitmap).GetPixel(1, 1)
    End Function

    Protected Shared Function FilePixel(ByVal file As String) As Color
        Using b As New Bitmap(file)
            Return b.GetPixel(1, 1)
        End Using
    End Function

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
