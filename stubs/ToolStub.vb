' Stand-in for the five structural tools that FreeTools starts (Steel2.exe, Nejiri2.exe, Koshi2.exe,
' Jiban2.exe, kaidan.exe): separate programs that this project does not hold. Started, it says
' which tool was started (its own file name) and ends.
Module ToolStub

    Sub Main()
        Console.WriteLine(IO.Path.GetFileName(Reflection.Assembly.GetEntryAssembly().Location) & " started")
    End Sub

End Module
