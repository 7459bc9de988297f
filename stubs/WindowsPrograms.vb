' Stand-in for the Windows programs that Desktop Buddy Creator starts: mspaint.exe, sndrec32.exe,
' Wordpad.exe and explorer.exe. The build copies it under each of those names beside the program,
' in its working directory. It edits and shows nothing: it prints which program was asked to open
' which file, and whether that file exists.
Module WindowsPrograms
    Sub Main(ByVal args As String())
        Dim program As String = IO.Path.GetFileName(Reflection.Assembly.GetEntryAssembly().Location)
        If args.Length = 0 Then
            Console.WriteLine(program & " was started with no file.")
        Else
            Console.WriteLine(program & " was asked to open " & args(0) & If(IO.File.Exists(args(0)), " (found).", " (not found)."))
        End If
    End Sub
End Module
