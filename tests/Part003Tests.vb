''' <summary>
''' Checks that 章末問題５_１'s Button1 turns 3 and 4 into their sum 7 in 和 and their product 12 in 積.
''' </summary>
Public Class Part003Tests
    <Fact>
    Sub 計算_gives_the_sum_and_the_product()
        Using form As New 章末問題５_１.Form1
            form.Show()
            Fill(form, "a", "3")
            Fill(form, "b", "4")
            Click(form, "Button1")
            Assert.Equal("7", Find(form, "和").Text)
            Assert.Equal("12", Find(form, "積").Text)
        End Using
    End Sub
End Class
