''' <summary>
''' Run by the close test in a process of its own: closing a Form1 ends the process, so the exit
''' code is 0 only when the close ended the program.
''' </summary>
Module Cierre

    Sub Main()
        Dim f As Form1 = Principal()
        f.Close()
        Environment.Exit(3)
    End Sub

End Module
