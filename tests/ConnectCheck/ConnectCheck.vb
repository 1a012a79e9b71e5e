''' <summary>
''' Compares the id and field pairs of MainWindow's hand-written Connect (first argument) with
''' those of the Connect that the markup compiler generates (second argument), and fails on any
''' difference: the window would throw when it loads.
''' </summary>
Module ConnectCheck
    Function Pairs(path As String) As List(Of String)
        Dim result As New List(Of String)
        For Each found As Match In Regex.Matches(File.ReadAllText(path), "connectionId = (\d+)\)\s*Then\s*Me\.(\w+) = CType\(target")
            result.Add("id " & found.Groups(1).Value & " sets " & found.Groups(2).Value)
        Next
        Return result
    End Function

    Function Main(args As String()) As Integer
        Dim written = Pairs(args(0))
        Dim generated = Pairs(args(1))
        Dim failed = 0
        If generated.Count = 0 Then
            Console.WriteLine("no Connect pairs in " & args(1))
            failed += 1
        End If
        For Each pair In generated.Except(written)
            Console.WriteLine("only in " & args(1) & ": " & pair)
            failed += 1
        Next
        For Each pair In written.Except(generated)
            Console.WriteLine("only in " & args(0) & ": " & pair)
            failed += 1
        Next
        Console.WriteLine("connect: " & generated.Intersect(written).Count() & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function
End Module
