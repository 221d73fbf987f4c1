''' <summary>
''' Checks 章末問題５_３'s total: 2 adults at 1000 each and 1 child at 500 give 2500.
''' </summary>
Public Class Part013Tests
    <Fact>
    Sub 計算_charges_1000_an_adult_and_500_a_child()
        Using form As New 章末問題５_３.Form1
            form.Show()
            Fill(form, "大人", "2")
            Fill(form, "子供", "1")
            Click(form, "計算ボタン")
            Assert.Equal("2500", Find(form, "合計").Text)
        End Using
    End Sub
End Class
