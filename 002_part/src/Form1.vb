''' <summary>
''' Keeps a score grid whose rows are subjects: column 0 holds the subject name, columns 1 to 5 hold
''' five students' marks, and columns 6 and 7 hold each subject's total and average. Load sizes the
''' grid and fills in sample marks, Button1 computes the totals and averages, and Button2 and
''' Button3 load and save columns 1 to 7 in one shared order.
''' </summary>
Public Class Form1
    Const 生徒数 As Integer = 5
    Const 科目数 As Integer = 3

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i, j, goukei As Integer
        Dim seiseki(生徒数, 科目数) As Integer
        '成績表から成績を読み込む
        For i = 1 To 生徒数
            For j = 1 To 科目数
                ' Grid cells are indexed column then row, so student i is column i and subject j
                ' is row j-1; Val turns a blank or non-numeric cell into 0.
                seiseki(i, j) = Val(成績表(i, j - 1).Value)
            Next
        Next
        '合計・平均
        For j = 1 To 科目数
            goukei = 0
            For i = 1 To 生徒数
                goukei = goukei + seiseki(i, j)
            Next
            '合計点を表示
            成績表(生徒数 + 1, j - 1).Value = goukei
            成績表(生徒数 + 2, j - 1).Value = goukei / 生徒数
        Next
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        '成績表の表示
        成績表.RowCount = 科目数　'行数の設定
        成績表.Columns(0).Width = 100 '列幅の設定
        ' The widths add up to 100 + 5×80 + 2×120 = 740, which fits within the fixed grid width of
        ' 744.
        For i = 1 To 生徒数
            成績表.Columns(i).Width = 80
        Next
        成績表.Columns(生徒数 + 1).Width = 120
        成績表.Columns(生徒数 + 2).Width = 120
        '成績表全体の幅と高さを設定
        成績表.Width = 744
        成績表.Height = 成績表.ColumnHeadersHeight + 成績表.Rows(0).Height * 科目数 + 2
        '成績表の初期値
        成績表(0, 0).Value = "国語"
        成績表(1, 0).Value = "30"
        成績表(2, 0).Value = "50"
        成績表(3, 0).Value = "70"
        成績表(4, 0).Value = "20"
        成績表(5, 0).Value = "40"

        成績表(0, 1).Value = "算数"
        成績表(1, 1).Value = "10"
        成績表(2, 1).Value = "80"
        成績表(3, 1).Value = "100"
        成績表(4, 1).Value = "40"
        成績表(5, 1).Value = "90"

        成績表(0, 2).Value = "理科"
        成績表(1, 2).Value = "40"
        成績表(2, 2).Value = "60"
        成績表(3, 2).Value = "80"
        成績表(4, 2).Value = "30"
        成績表(5, 2).Value = "70"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim openfile As New OpenFileDialog
        Dim i, j As Integer
        If openfile.ShowDialog() = DialogResult.OK Then
            Dim stdr As New System.IO.StreamReader(openfile.FileName)
            ' Reads 21 lines, one per cell, finishing all three subject rows of a column before
            ' moving to the next; past the end of the file, ReadLine returns Nothing for the
            ' remaining cells.
            For i = 1 To 生徒数 + 2
                For j = 1 To 科目数
                    成績表(i, j - 1).Value = stdr.ReadLine
                Next
            Next
            stdr.Close()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim savefile As New SaveFileDialog
        Dim i, j As Integer
        If savefile.ShowDialog() = DialogResult.OK Then
            Dim stdw As New System.IO.StreamWriter(savefile.FileName)
            ' Writes in the same column-by-column order that Button2 reads, so a saved file loads
            ' back into the same cells.
            For i = 1 To 生徒数 + 2
                For j = 1 To 科目数
                    stdw.WriteLine(成績表(i, j - 1).Value)
                Next
            Next
            stdw.Close()
        End If
    End Sub
End Class
