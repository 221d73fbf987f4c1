Public Class Part004Tests
    ' 描画 writes on the form itself, so the test reads the screen: x at 12 and y at 136,
    ' one row each 20 pixels from 45 down to 285.
    Private Function YColumnAfter描画(a As String) As Bitmap
        Using form As New 章末問題１０_２.Form1
            form.Show()
            Application.DoEvents()
            Fill(form, "a", a)
            Click(form, "Button1")
            Dim column As New Bitmap(100, 260)
            Using g = Graphics.FromImage(column)
                g.CopyFromScreen(form.PointToScreen(New Point(136, 40)), Point.Empty, column.Size)
            End Using
            Return column
        End Using
    End Function

    Private Function DarkPixels(picture As Bitmap) As Integer
        Dim count = 0
        For x = 0 To picture.Width - 1
            For y = 0 To picture.Height - 1
                If picture.GetPixel(x, y).GetBrightness() < 0.5 Then count += 1
            Next
        Next
        Return count
    End Function

    <Fact>
    Sub 描画_draws_the_y_column_which_changes_with_a()
        Dim withA0 = YColumnAfter描画("0")
        Dim withA1 = YColumnAfter描画("1")
        Assert.True(DarkPixels(withA0) > 0)
        Assert.NotEqual(DarkPixels(withA0), DarkPixels(withA1))
    End Sub
End Class
