''' <summary>
''' Checks 章末問題９_２'s root finder for b and c: real roots show as plain numbers, otherwise 解なし.
''' </summary>
Public Class Part009Tests
    Private Function 計算(b As String, c As String) As 章末問題９_２.Form1
        Dim form As New 章末問題９_２.Form1
        form.Show()
        Fill(form, "b", b)
        Fill(form, "c", c)
        Click(form, "Button1")
        Return form
    End Function

    <Fact>
    Sub 計算_gives_the_two_roots()
        Using form = 計算("-3", "2")
            Assert.Equal("2", Find(form, "解1のテキストボックス").Text)
            Assert.Equal("1", Find(form, "解2のテキストボックス").Text)
        End Using
    End Sub

    <Fact>
    Sub A_negative_discriminant_gives_解なし()
        ' With b = 1 and c = 1 the discriminant is 1 − 4 = −3, so there are no real roots.
        Using form = 計算("1", "1")
            Assert.Equal("解なし", Find(form, "解1のテキストボックス").Text)
        End Using
    End Sub
End Class
