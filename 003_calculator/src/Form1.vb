''' <summary>
''' A four-function calculator form that builds each number as text in txtCalc, one digit button at
''' a time. An operator button parses the displayed text into num1, records the operator in opr and
''' empties the box for the second number. Equal parses the box into num2, applies the stored
''' operator and writes the result back as text. These three fields are shared state between the
''' handlers and persist across presses.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' num1 is the left operand, captured when an operator is pressed, and num2 is the right
    ''' operand, read when Equal is pressed.
    ''' </summary>
    Dim num1, num2 As Double
    ''' <summary>
    ''' opr stays Nothing until the first operator press, and neither Equal nor Clear resets it.
    ''' </summary>
    Dim opr As String
    Private Sub btn_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_0.Click
        ' Digits are kept as text and only parsed into numbers by Val in the operator and Equal
        ' handlers.
        txtCalc.Text &= "0"
    End Sub

    Private Sub btn_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_1.Click
        txtCalc.Text &= "1"
    End Sub

    Private Sub btn_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_2.Click
        txtCalc.Text &= "2"
    End Sub

    Private Sub btn_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_3.Click
        txtCalc.Text &= "3"
    End Sub

    Private Sub btn_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_4.Click
        txtCalc.Text &= "4"
    End Sub

    Private Sub btn_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_5.Click
        txtCalc.Text &= "5"
    End Sub

    Private Sub btn_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_6.Click
        txtCalc.Text &= "6"
    End Sub

    Private Sub btn_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_7.Click
        txtCalc.Text &= "7"
    End Sub

    Private Sub btn_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_8.Click
        txtCalc.Text &= "8"
    End Sub

    Private Sub btn_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_9.Click
        txtCalc.Text &= "9"
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        ' Val reads the leading numeric part of the text, and an empty box gives 0. A pending
        ' operator is replaced without being evaluated, so in 2 + 3 + num1 becomes 3.
        num1 = Val(txtCalc.Text)
        opr = "+"
        txtCalc.Clear()
    End Sub

    Private Sub btn_Subtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Subtract.Click
        num1 = Val(txtCalc.Text)
        opr = "-"
        txtCalc.Clear()
    End Sub

    Private Sub btn_Multiply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Multiply.Click
        num1 = Val(txtCalc.Text)
        opr = "*"
        txtCalc.Clear()
    End Sub

    Private Sub btn_Divide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Divide.Click
        num1 = Val(txtCalc.Text)
        opr = "/"
        txtCalc.Clear()
    End Sub

    Private Sub btn_Equal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Equal.Click
        ' Because opr and num1 persist, repeated presses repeat the step: 2 + 3 = shows 5, and
        ' pressing = again computes 2 + 5 = 7.
        num2 = Val(txtCalc.Text)
        If opr = "+" Then
            txtCalc.Text = num1 + num2
        End If
        If opr = "-" Then
            txtCalc.Text = num1 - num2
        End If
        If opr = "*" Then
            txtCalc.Text = num1 * num2
        End If
        If opr = "/" Then
            ' Double division does not raise an error: 5 / 0 shows Infinity and 0 / 0 shows NaN.
            txtCalc.Text = num1 / num2
        End If
    End Sub

    Private Sub btn_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clear.Click
        ' Only the display is reset, so Equal after Clear uses the old num1 and opr with num2 = 0.
        txtCalc.Text = ""
        txtCalc.Clear()
    End Sub

    Private Sub btn_Off_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Off.Click
        Me.Close()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
