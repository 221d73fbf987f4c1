''' <summary>
''' Checks that 章末問題６_３ names the triangle for sides a, b and c: impossible when a side is negative
''' or one side equals the sum of the other two, as in 1, 2, 3.
''' </summary>
Public Class Part010Tests
    <Theory>
    <InlineData("1", "2", "3", "三角形は作れない")>
    <InlineData("-3", "3", "3", "三角形は作れない")>
    <InlineData("2", "2", "2", "正三角形")>
    <InlineData("2", "3", "2", "二等辺三角形")>
    <InlineData("3", "4", "5", "単なる三角形")>
    Sub 計算_names_the_triangle(a As String, b As String, c As String, 答え As String)
        Using form As New 章末問題６_３.Form1
            form.Show()
            Fill(form, "テキストボックスａ", a)
            Fill(form, "テキストボックスｂ", b)
            Fill(form, "テキストボックスｃ", c)
            Click(form, "Button1")
            Assert.Equal(答え, Find(form, "答え").Text)
        End Using
    End Sub
End Class
