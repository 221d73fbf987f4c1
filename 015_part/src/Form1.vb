''' <summary>
''' Sample scores for five students and three subjects are placed in a grid on load, with students
''' as columns 1 to 5 and subjects as rows 0 to 2, and column 0 holding labels. The button click
''' copies those cells into the score array. It then writes each subject's sum and average into grid
''' columns 6 and 7, and each student's sum, average and grade into rows 3 to 5, using the two sum
''' functions and the grading function. The array is indexed from 1 in both dimensions, so its row 0
''' and column 0 stay unused.
''' </summary>
Public Class Form1

    '==========================================
    ' コンスタント
    '==========================================

    ' 生徒数
    Private Const 生徒数 As Integer = 5

    ' 科目数
    Private Const 科目数 As Integer = 3


    ' 配列の宣言
    Dim 成績(生徒数, 科目数) As Integer

    '==========================================
    ' 計算　ボタンのクリックイベント
    '==========================================
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' 変数
        Dim i As Integer
        Dim j As Integer
        ' Holds a sum returned as Double, but the functions add whole numbers, so no fraction is
        ' lost in the assignment.
        Dim goukei As Integer

        '=================
        ' 成績取込処理
        '=================
        For i = 1 To 生徒数
            ' Grid row j-1 maps to subject j and grid column i to student i, and Val turns a blank
            ' or non-numeric cell into 0.
            For j = 1 To 科目数
                成績(i, j) = Val(成績表.Item(i, j - 1).Value)
            Next j
        Next i

        '=================
        ' 合計点処理
        '=================
        For i = 1 To 科目数

            ' 合計点
            goukei = 科目の合計点(i)

            ' 合計点表示
            成績表.Item(6, i - 1).Value = goukei

            ' 平均点表示
            成績表.Item(7, i - 1).Value = Format(goukei / 生徒数, "0.0")
        Next i

        '=================
        ' 平均点、評価
        '=================
        For i = 1 To 生徒数

            ' 合計点
            goukei = 生徒の合計点(i)

            ' 合計点表示
            成績表.Item(i, 3).Value = goukei

            ' 平均点
            成績表.Item(i, 4).Value = Format(goukei / 科目数, "0.0")

            ' 評価
            成績表.Item(i, 5).Value = 成績評価(goukei / 科目数)
        Next i
    End Sub

    '==========================================
    ' フォームロードイベント
    '==========================================
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 変数
        Dim i As Integer

        ' 行数を成績表に設定
        成績表.RowCount = 6

        '===============================
        ' 成績表の幅、列幅設定
        '===============================
        成績表.Columns(0).Width = 100
        ' Columns 1 to 5 are the student columns, while columns 6 and 7 receive the subject totals
        ' and averages written by the button click.
        For i = 1 To 生徒数
            成績表.Columns(i).Width = 80
        Next i

        成績表.Columns(6).Width = 120
        成績表.Columns(7).Width = 120

        ' 成績表幅設定
        成績表.Width = 744

        ' 成績表高さ設定
        成績表.Height = 成績表.ColumnHeadersHeight + (成績表.Rows(0).Height * 6) + 2

        '===============================
        ' 成績表に項目を表示
        '===============================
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
        成績表.Item(0, 5).Value = "評価"
    End Sub

    '==========================================
    ' 科目の合計点（関数）
    '==========================================
    Public Function 科目の合計点(ByVal 科目番号 As Integer) As Double
        ' 変数
        Dim i As Integer
        Dim total As Integer = 0

        For i = 1 To 生徒数
            ' 科目番号 must lie in 1 to 科目数, and with the sample data subject 1 sums to 30+50+70+20+40
            ' = 190.
            total += 成績(i, 科目番号)
        Next i

        ' 合計点を返す
        Return total

    End Function

    '==========================================
    ' 生徒の合計点（関数）
    '==========================================
    Public Function 生徒の合計点(ByVal 生徒番号 As Integer) As Double
        ' 変数
        Dim i As Integer
        Dim total As Integer = 0

        For i = 1 To 科目数
            ' 生徒番号 must lie in 1 to 生徒数, and with the sample data student 1 sums to 30+10+40 = 80.
            total += 成績(生徒番号, i)
        Next i

        ' 合計点を返す
        Return total
    End Function

    '==========================================
    ' 成績評価（関数）
    '==========================================
    Public Function 成績評価(ByVal 得点 As Integer) As String
        ' The average arrives converted to Integer with VB rounding, so student 1's 80/3 = 26.67
        ' becomes 27 and grades 不可, while student 3's 250/3 = 83.33 becomes 83 and grades 優.
        If 得点 >= 80 Then
            Return "優"
        ElseIf 得点 >= 60 Then
            Return "良"
        ElseIf 得点 >= 50 Then
            Return "可"
        Else
            Return "不可"
        End If
    End Function

End Class
