''' <summary>
''' Tests 章末問題７_３: a 10000 deposit at an interest rate, its balance after 3 years, and the year it
''' first reaches a target.
''' </summary>
Public Class Part007Tests
    ''' <summary>
    ''' The form is returned still open, so each caller's Using disposes it; the rate defaults to 5.
    ''' </summary>
    Private Function 計算(目標金額 As String, Optional 利子 As String = "5") As 章末問題７_３.Form1
        Dim form As New 章末問題７_３.Form1
        form.Show()
        Fill(form, "利子", 利子)
        Fill(form, "預金額", "10000")
        Fill(form, "年後", "3")
        Fill(form, "目標金額", 目標金額)
        Click(form, "Button1")
        Return form
    End Function

    <Fact>
    Sub 計算_gives_the_balance_after_n_years_and_the_years_to_pass_the_target()
        Using form = 計算("20000")
            ' 10000 × 1.05³ = 11576.25, shown with a currency sign and a thousands separator.
            Assert.Equal("\11,576.25", Find(form, "年後の預金額").Text)
            ' 10000 × 1.05¹⁴ ≈ 19799 is still below 20000, while 10000 × 1.05¹⁵ ≈ 20789 passes it,
            ' hence 15.
            Assert.Equal("15", Find(form, "目標達成年").Text)
        End Using
    End Sub

    <Fact>
    Sub A_target_below_the_deposit_takes_0_years()
        Using form = 計算("5000")
            Assert.Equal("0", Find(form, "目標達成年").Text)
        End Using
    End Sub

    <Fact>
    Sub A_blank_rate_never_passes_the_target()
        Using form = 計算("20000", "")
            Assert.Equal("なし", Find(form, "目標達成年").Text)
        End Using
    End Sub
End Class
