''' <summary>
''' Splits the seconds typed into 合計 into hours, minutes and seconds each time its text changes.
''' </summary>
Public Class Form1
    Private Sub 合計_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 合計.TextChanged
        ' Val gives 0 for non-numeric text; for example, 3725 shows 1, 2 and 5.
        Dim 秒数 As Integer
        秒数 = Val(合計.Text)

        時間.Text = 秒数 \ 3600
        秒数 = 秒数 Mod 3600

        分.Text = 秒数 \ 60
        秒数 = 秒数 Mod 60

        秒.Text = 秒数
    End Sub

End Class
