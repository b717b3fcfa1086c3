Module Module1

    Sub Main()
        Dim x As Integer
        For i = 1 To 5
            Console.WriteLine()
            Console.Write("[Round " & i & "] Enter value : ")
            ' Implicit conversion; non-numeric input throws.
            x = Console.ReadLine()
            ' Zero or negative input prints no asterisks.
            For j = 1 To x
                Console.Write("*")
            Next
        Next
        Console.ReadLine()
    End Sub

End Module
