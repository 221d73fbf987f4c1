''' <summary>
''' On button click, parses two text boxes with Val, showing their sum and product.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        和.Text = Val(a.Text) + Val(b.Text)

        積.Text = Val(a.Text) * Val(b.Text)
    End Sub
End Class
