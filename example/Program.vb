' Plays the COM caller: creates the class by its COM name, calls IniDLL once, then LoadText for
' each number on the command line, late-bound, and prints "N: [text]".
Module Program

    Sub Main(args As String())
        Dim dll As Object = CreateObject("SPC_DLL2_GB.SPC_Sprach_DLL")
        dll.IniDLL()
        For Each arg In args
            Console.WriteLine("{0}: [{1}]", arg, dll.LoadText(CLng(arg)))
        Next
    End Sub

End Module
