''' <summary>
''' Classifies three typed side lengths as no triangle, equilateral, isosceles or scalene when the
''' button is clicked.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Val reads non-numeric or blank text as 0.
        Dim ａ As Double = Val(テキストボックスａ.Text)
        Dim ｂ As Double = Val(テキストボックスｂ.Text)
        Dim ｃ As Double = Val(テキストボックスｃ.Text)
        ' The later sum test also rejects zero or degenerate sides: 1, 2, 3 fails because 1+2<=3.
        If (ａ < 0) Or (ｂ < 0) Or (ｃ < 0) Then
            答え.Text = "三角形は作れない"
        ElseIf (ａ + ｂ <= ｃ) Or (ａ + ｃ <= ｂ) Or (ｂ + ｃ <= ａ) Then
            答え.Text = "三角形は作れない"
        ElseIf (ａ = ｂ) And (ｂ = ｃ) Then
            答え.Text = "正三角形"
        ElseIf (ａ = ｂ) Or (ａ = ｃ) Or (ｂ = ｃ) Then
            答え.Text = "二等辺三角形"
        Else
            答え.Text = "単なる三角形"
        End If
    End Sub

End Class
