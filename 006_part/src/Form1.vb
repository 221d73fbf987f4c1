''' <summary>
''' Solves x^2 + bx + c = 0 when the button is clicked, showing both roots to three decimal places.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' The leading coefficient is fixed at 1, so the roots are (-b ± √(b²-4c))/2; for example, b=-3
    ''' and c=2 give 2.000 and 1.000.
    ''' </summary>
    Private Sub 計算ボタン_Click(sender As Object, e As EventArgs) Handles 計算ボタン.Click
        'b,Cの値を取得
        Dim b As Double = Val(bの値.Text)
        ' Val yields 0 for non-numeric text, and if b²-4c is negative, Math.Sqrt returns NaN
        ' instead of raising an error.
        Dim c As Double = Val(cの値.Text)

        解１.Text = Format((-b + Math.Sqrt(Math.Pow(b, 2) - 4 * c)) / 2, "0.000")
        解２.Text = Format((-b - Math.Sqrt(Math.Pow(b, 2) - 4 * c)) / 2, "0.000")

End Sub
End Class
