''' <summary>
''' Checks that 計算ボタン, with b at -3 and c at 2, shows roots 2 and 1 to three decimals, the larger in
''' 解１.
''' </summary>
Public Class Part006Tests
    <Fact>
    Sub 計算_gives_the_two_roots()
        Using form As New 章末問題５_５.Form1
            form.Show()
            Fill(form, "bの値", "-3")
            Fill(form, "cの値", "2")
            Click(form, "計算ボタン")
            Assert.Equal("2.000", Find(form, "解１").Text)
            Assert.Equal("1.000", Find(form, "解２").Text)
        End Using
    End Sub
End Class
