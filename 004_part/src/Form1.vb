''' <summary>
''' Each Button1 click clears the form and draws x from 0 to 6 beside Val(a.Text)*x³ − x² + x − 1.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Dim brush As New System.Drawing.SolidBrush(Color.Black)
        Dim g As Graphics

        g = Me.CreateGraphics
        g.Clear(Me.BackColor)

        ' Thirteen rows, 20 pixels apart, since y = 45 + x*40.
        For x As Double = 0 To 6 Step 0.5

            g.DrawString(Format(x, "0.0"), _
                         Me.Font, _
                         brush, _
                         12, _
                         45 + x * 40)

            ' For example, a = 1 and x = 2 prints 5.000.
            g.DrawString(Format( _
                  Val(a.Text) * x * x * x _
                - x * x + x - 1, "0.000"), _
                Me.Font, _
                brush, _
                136, _
                45 + x * 40)
        Next
        g.Dispose()
        brush.Dispose()

    End Sub

End Class
