' Stand-in for the host programs that frmCLC starts, PowerPoint Viewer and Adobe Reader, which
' can't be had here. Put at each program's path, it names the program from its own file name,
' with its working folder and its arguments, and exits 0.
Module Viewer
    Sub Main(ByVal args As String())
        Console.WriteLine(IO.Path.GetFileName(Reflection.Assembly.GetEntryAssembly().Location) &
                          " stand-in, folder " & Environment.CurrentDirectory & ", arguments: " & String.Join(" ", args))
    End Sub
End Module
