''' <summary>
''' Tests 章末問題９_４, which adds a 評価 row (row 5) to the shared totals and averages, first with
''' Form1_Load's marks and then with marks at the grade boundaries.
''' </summary>
Public Class Part015Tests
    <Fact>
    Sub 計算_gives_totals_averages_and_a_評価_of_each_student()
        Using form As New 章末問題９_４.Form1
            form.Show()
            Click(form, "Button1")
            AssertTotalsAndAverages(form)
            Assert.Equal({"不可", "良", "優", "不可", "良"}, Enumerable.Range(1, 5).Select(Function(i) Cell(form, i, 5)))
        End Using
    End Sub

    <Fact>
    Sub 評価_starts_優_at_80_良_at_60_and_可_at_50()
        ' Each student gets the same mark in all three subjects, so the mark is the average.
        Dim marks = {80, 79, 60, 50, 49}
        Using form As New 章末問題９_４.Form1
            form.Show()
            Dim grid = CType(Find(form, "成績表"), DataGridView)
            For student = 1 To 5
                For subject = 0 To 2
                    ' The grid is indexed as (column, row), so students fill columns 1 to 5 and
                    ' subjects fill rows 0 to 2.
                    grid(student, subject).Value = CStr(marks(student - 1))
                Next
            Next
            Click(form, "Button1")
            ' 80 and 79 fall on either side of the start of 優, 60 is the lowest 良, and 50 and 49
            ' fall on either side of the start of 可.
            Assert.Equal({"優", "良", "良", "可", "不可"}, Enumerable.Range(1, 5).Select(Function(i) Cell(form, i, 5)))
        End Using
    End Sub
End Class
