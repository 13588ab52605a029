' Browser stand-in, built as IExplore.exe: it prints the address it was asked to open and appends it
' as a line to IExplore.log in its working directory.

Module IExplore

    Sub Main(args As String())
        Dim address = String.Join(" ", args)
        Console.WriteLine(address)
        File.AppendAllText("IExplore.log", address & Environment.NewLine)
    End Sub

End Module
