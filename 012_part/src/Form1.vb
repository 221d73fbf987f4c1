' Keeps a score grid whose rows are subjects and whose columns are students. On a button click it
' copies the typed scores into the 1-based array 成績 and writes subject and student totals and
' averages back into the grid. Form1_Load sizes the grid and fills in the starting scores and
' labels. The two summing functions read only 成績, so Button1_Click fills it before calling them.
Imports System.Math
Public Class Form1
    Const 生徒数 As Integer = 5
    Const 科目数 As Integer = 3

    ''' <summary>
    ''' Indexed 1 to 生徒数 and 1 to 科目数; index 0 of each dimension is unused.
    ''' </summary>
    Dim 成績(生徒数, 科目数) As Integer

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer
        Dim j As Integer
        Dim goukei As Integer
        For i = 1 To 生徒数
            For j = 1 To 科目数
                成績(i, j) = Val(成績表.Item(i, j - 1).Value)
            Next
        Next
        For i = 1 To 科目数
            goukei = 科目の合計点(i)
            成績表.Item(6, i - 1).Value = goukei
            成績表.Item(7, i - 1).Value = Format(goukei / 生徒数, "0.0")
        Next
        For i = 1 To 生徒数
            goukei = 生徒の合計点(i)
            成績表.Item(i, 科目数).Value = goukei
            成績表.Item(i, 科目数 + 1).Value = Format(goukei / 科目数, "0.0")
        Next
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        成績表.RowCount = 生徒数
        成績表.Columns(0).Width = 100
        For i = 1 To 生徒数
            成績表.Columns(i).Width = 80
        Next
        成績表.Columns(生徒数 + 1).Width = 120
        成績表.Columns(生徒数 + 2).Width = 120
        成績表.Width = 744
        成績表.Height = 成績表.ColumnHeadersHeight + 成績表.Rows(0).Height * 生徒数 + 2
        成績表.Item(0, 0).Value = "国語"
        成績表.Item(1, 0).Value = "30"
        成績表.Item(2, 0).Value = "50"
        成績表.Item(3, 0).Value = "70"
        成績表.Item(4, 0).Value = "20"
        成績表.Item(5, 0).Value = "40"
        成績表.Item(0, 1).Value = "算数"
        成績表.Item(1, 1).Value = "10"
        成績表.Item(2, 1).Value = "80"
        成績表.Item(3, 1).Value = "100"
        成績表.Item(4, 1).Value = "40"
        成績表.Item(5, 1).Value = "90"
        成績表.Item(0, 2).Value = "理科"
        成績表.Item(1, 2).Value = "40"
        成績表.Item(2, 2).Value = "60"
        成績表.Item(3, 2).Value = "80"
        成績表.Item(4, 2).Value = "30"
        成績表.Item(5, 2).Value = "70"
        成績表.Item(0, 3).Value = "合計点"
        成績表.Item(0, 4).Value = "平均点"
    End Sub

    ''' <summary>
    ''' Sums column 科目番号 of 成績 over all students.
    ''' </summary>
    Function 科目の合計点(ByVal 科目番号 As Integer) As Double
        Dim i As Integer
        Dim sum As Integer = 0
        For i = 1 To 生徒数
            sum = sum + 成績(i, 科目番号)
        Next
        Return sum
    End Function

    ''' <summary>
    ''' Sums row 生徒番号 of 成績 over all subjects.
    ''' </summary>
    Function 生徒の合計点(ByVal 生徒番号 As Integer) As Double
        Dim i As Integer
        Dim sum As Integer = 0
        For i = 1 To 科目数
            sum = sum + 成績(生徒番号, i)
        Next
        Return sum
    End Function
End Class
