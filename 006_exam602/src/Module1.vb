Module Module1

    Sub Main()
        Dim x As Integer
        For i = 1 To 5
            Console.WriteLine()
            Console.Write("[Round " & i & "] Enter value : ")
            ' Val reads the leading number; non-numeric text or an empty line counts as 0.
            x = Val(Console.ReadLine())
            ' Zero or negative input prints no asterisks.
            For j = 1 To x
                Console.Write("*")
            Next
        Next
        Console.ReadLine()
    End Sub

End Module
