' Prints each key given with its text: dotnet run --project example -- LANGUAGE KEY...
Module Program

    Sub Main(args As String())
        Dim table = GetType(My.Resources.english).Assembly.GetType("My.Resources." & args(0), True)
        For Each key In args.Skip(1)
            Console.WriteLine(key & ": " & table.GetProperty(key, BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing))
        Next
    End Sub

End Module
