''' <summary>
''' Checks that typing 3725 into 合計, with no click, fills in 1 hour, 2 minutes and 5 seconds (3600 +
''' 120 + 5).
''' </summary>
Public Class Part011Tests
    <Fact>
    Sub Typing_seconds_fills_hours_minutes_and_seconds()
        Using form As New 章末問題５_４.Form1
            form.Show()
            Fill(form, "合計", "3725")
            Assert.Equal("1", Find(form, "時間").Text)
            Assert.Equal("2", Find(form, "分").Text)
            Assert.Equal("5", Find(form, "秒").Text)
        End Using
    End Sub
End Class
