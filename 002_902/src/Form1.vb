' Lists twenty fixed scores in the text box on load, and on a button click shows their average and
' their highest and lowest values. Both handlers read the shared Score array, indexed as i - 1
' from a loop counter that runs from 1.
Namespace _9_02
Public Class Form1

    Dim Score() = {65, 70, 82, 58, 80, 66, 75, 66, 71, 70, 59, 60, 74, 60, 51, 63, 88, 79, 77, 72}
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim txt As String = ""
        For i As Single = 1 To 20
            txt = txt & Format(i, "0#.") & "." & vbTab & vbTab & Score(i - 1) & vbNewLine
        Next
        TextBox1.Text = txt
    End Sub

    Private Sub BtnProcess_Click(sender As Object, e As EventArgs) Handles BtnProcess.Click
        Dim Avg As Double
        Dim Max As Single, Min As Single, Sum As Double
        Dim i As Single
        For i = 1 To 20
            Sum += Score(i - 1)
        Next
        Avg = Sum / 20
        Max = Score(0)
        Min = Score(0)
        ' Starts at the second score because Max and Min were already set from the first.
        For i = 2 To 20
            If Score(i - 1) > Max Then
                Max = Score(i - 1)
            End If
            If Score(i - 1) < Min Then
                Min = Score(i - 1)
            End If
        Next
        LabelAvg.Text = Avg
        LabelMaxMin.Text = Max & " / " & Min
    End Sub
End Class
End Namespace
