''' <summary>
''' Solves x^2+bx+c=0 for real roots: the click handler reads b and c, has the solver fill both
''' roots through ByRef arguments, and shows them or "解なし" depending on the returned code.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '二次方程式 x^2+bx+c=0を解くプログラムです。

        Dim b, c, 解1, 解2 As Double

        ' Val gives 0 for text that does not start with a number, so an empty box solves with that
        ' coefficient as 0.
        b = Val(Me.b.Text)
        c = Val(Me.c.Text)

        '関数を呼び出して計算
        '計算できる場合は、０が返り、解1と解2に解が返る。
        '計算できない場合は、１が返る。
        If 二次方程式の計算(b, c, 解1, 解2) = 0 Then
            解1のテキストボックス.Text = 解1
            解2のテキストボックス.Text = 解2
        Else
            解1のテキストボックス.Text = "解なし"
            解2のテキストボックス.Text = ""
        End If

    End Sub

    Public Function 二次方程式の計算(b As Double, c As Double, ByRef 解1 As Double, ByRef 解2 As Double) As Integer
        ''計算できる場合は０を返し、計算できない場合１を返す。  

        If b * b - 4 * c < 0 Then
            Return 1
        End If

        解1 = (-b + Math.Sqrt(b * b - 4 * c)) / 2
        解2 = (-b - Math.Sqrt(b * b - 4 * c)) / 2
        ' Example: b=-3, c=2 gives discriminant 1, so 解1=2 and 解2=1; a zero discriminant gives two
        ' equal roots.
        Return 0

    End Function

End Class
