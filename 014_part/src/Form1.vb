''' <summary>
''' Reads a radius, then shows the circumference, area, sphere surface or sphere volume for the
''' checked option, rounded to three decimals.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Val takes only the leading number of the text, so empty or non-numeric input gives a
        ' radius of 0.
        Dim 半径 As Double
        Dim 答え As Double

        半径 = Val(テキストボックス半径.Text)

        ' The first checked option wins; with none checked the answer stays 0 and shows as 0.000.
        ' A radius of 1 with circumference gives 6.283.
        If 円周.Checked = True Then
            答え = 2 * Math.PI * 半径

        ElseIf 面積.Checked = True Then
            答え = Math.PI * 半径 ^ 2

        ElseIf 表面積.Checked = True Then
            答え = 4 * Math.PI * 半径 ^ 2

        ElseIf 体積.Checked = True Then
            答え = 4 / 3 * Math.PI * 半径 ^ 3
        End If
        テキストボックス答え.Text = Format(答え, "0.000")
    End Sub
End Class
