''' <summary>
''' Checks every radio option of 章末問題６_４ with radius 1: circumference 2π, area π, sphere surface 4π
''' and volume 4π/3, each to three decimals.
''' </summary>
Public Class Part014Tests
    <Theory>
    <InlineData("円周", "6.283")>
    <InlineData("面積", "3.142")>
    <InlineData("表面積", "12.566")>
    <InlineData("体積", "4.189")>
    Sub 計算_works_the_checked_option_out_for_the_radius(演算 As String, 答え As String)
        Using form As New 章末問題６_４.Form1
            form.Show()
            CType(Find(form, 演算), RadioButton).Checked = True
            Fill(form, "テキストボックス半径", "1")
            Click(form, "Button1")
            Assert.Equal(答え, Find(form, "テキストボックス答え").Text)
        End Using
    End Sub
End Class
