''' <summary>
''' Checks 章末問題９_３'s Button1 against the shared totals and averages of the marks set in Form1_Load.
''' </summary>
Public Class Part012Tests
    <Fact>
    Sub 計算_gives_subject_and_student_totals_and_averages()
        Using form As New 章末問題９_３.Form1
            form.Show()
            Click(form, "Button1")
            AssertTotalsAndAverages(form)
        End Using
    End Sub
End Class
