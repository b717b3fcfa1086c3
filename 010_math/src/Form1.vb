''' <summary>
''' Computes ten System.Math results from fixed arguments when the form loads, and shows each one in
''' its own text box.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim absValue = System.Math.Abs(-1)
        Dim cos = System.Math.Cos(0)
        Dim sin = System.Math.Sin(1)
        Dim pow = System.Math.Pow(2, 5)
        Dim log = System.Math.Log(10)
        ' Round defaults to banker's rounding, so 3.5 goes to the even 4, while 2.5 would give 2.
        Dim round = System.Math.Round(3.5)
        Dim sqrt = System.Math.Sqrt(2)
        Dim floor = System.Math.Floor(1.7)
        Dim ceiling = System.Math.Ceiling(1.2)
        ' The quotient 15/7 ≈ 2.14 rounds to 2, so the result is 15 − 14 = 1.
        Dim remainder = System.Math.IEEERemainder(15, 7)

        ' Numbers are assigned to Text with no explicit formatting, so they are implicitly
        ' converted to strings.
        txtAbs.Text = absValue
        txtCos.Text = cos
        txtSin.Text = sin
        txtPow.Text = pow
        txtLog.Text = log
        txtRound.Text = round
        txtSqrt.Text = sqrt
        txtFloor.Text = floor
        txtCeiling.Text = ceiling
        txtRemainder.Text = remainder


    End Sub
End Class
