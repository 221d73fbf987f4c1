''' <summary>
''' Totals admission fees from adult and child counts on button click.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Val treats blank or non-numeric text as zero; 2 adults, 3 children gives 3500.
    ''' </summary>
    Private Sub 計算ボタン_Click(sender As Object, e As EventArgs) Handles 計算ボタン.Click
        '入場料を1000円、子供入場料を500円とし、それぞれ1000か500を掛けて合計にセット
        合計.Text = 1000 * Val(大人.Text) + 500 * Val(子供.Text)
    End Sub

End Class
