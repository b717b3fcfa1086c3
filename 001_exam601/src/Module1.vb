''' <summary>
''' Prints factorials 0! through 20! from a running Long product, then waits for Enter.
''' </summary>
Module Module1

    Sub Main()
        Dim i As Integer
        Dim Kaijo As Long

        i = 0
        Kaijo = 1     ' 初期化は1です。

        Do While (i <= 20)
            Dim j As Integer

            ' Multiplying by zero would zero every later product, so 0! uses 1; 20! is the largest
            ' that fits in Long.
            If (i = 0) Then
                j = 1
            Else
                j = i
            End If

            Kaijo = Kaijo * j
            Console.WriteLine(i & "! = " & Kaijo)
            i = i + 1
        Loop
        Console.ReadLine()
    End Sub

End Module
