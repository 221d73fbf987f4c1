Public Class Form1

    '複利計算ボタンのClickイベントハンドラ
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer
        Dim d As Double      '金額
        Dim n As Integer     '年数

        'テキストボックスから金額、年数を取り出し
        d = Val(預金額.Text)
        n = Val(年後.Text)

        '２）　ｎ年後の預金額を求める
        For i = 1 To n
            d = d * (1 + Val(利子.Text) / 100)  '複利計算
        Next
        '複利計算の結果をテキストボックスに書き込む
        年後の預金額.Text = Format(d, "\\#,#.00")

        '３）　目標達成に要する年数を求める
        i = 0
        ' Restart from the deposit, because d now holds the n-year balance.
        d = Val(預金額.Text)
        ' Stops once the balance is strictly above the target; a target below the deposit
        ' gives 0 years, and a balance that does not grow never passes the target: なし.
        Do Until Val(目標金額.Text) < d
            If d * (1 + Val(利子.Text) / 100) <= d Then
                目標達成年.Text = "なし"
                Exit Sub
            End If
            d = d * (1 + Val(利子.Text) / 100)  '複利計算
            i = i + 1
        Loop
        '複利計算の結果をテキストボックスに書き込む
        目標達成年.Text = i
    End Sub
End Class
