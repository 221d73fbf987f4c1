''' <summary>
''' Tests the grade table of 章末問題１１_１ through its buttons: Button1 computes the subject totals and
''' averages, Button3 saves the table to a file and Button2 loads it back. Saved and Cells both list
''' the 21 cells of columns 1 to 7 in rows 0 to 2, column by column, so an array from the grid
''' compares directly with a file's lines.
''' </summary>
Public Class Part002Tests
    ' Columns 1 to 7 of rows 0 to 2, column by column, as 保存 writes them after 計算.
    Private ReadOnly Saved As String() = {"30", "10", "40", "50", "80", "60", "70", "100", "80", "20", "40", "30",
                                          "40", "90", "70", "210", "320", "280", "42", "64", "56"}

    ''' <summary>
    ''' Each test gets its own file under a fresh GUID, so tests never read each other's files.
    ''' </summary>
    Private Function NewPath() As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
    End Function

    Private Function Cells(form As Form) As String()
        ' Column is the outer loop, so cell (1,0) comes first, then (1,1), (1,2) and (2,0), in the
        ' same order as Saved.
        Return (From column In Enumerable.Range(1, 7) From row In Enumerable.Range(0, 3) Select Cell(form, column, row)).ToArray()
    End Function

    <Fact>
    Sub 計算_puts_each_subjects_total_and_average_in_columns_6_and_7()
        Using form As New 章末問題１１_１.Form1
            form.Show()
            Click(form, "Button1")
            ' Skipping 15 drops columns 1 to 5 (5 × 3 cells), which leaves the six totals and
            ' averages.
            Assert.Equal(Saved.Skip(15), Cells(form).Skip(15))
        End Using
    End Sub

    <Fact>
    Sub 保存_writes_columns_1_to_7_column_by_column_to_the_picked_file()
        Dim path = NewPath()
        Using form As New 章末問題１１_１.Form1
            form.Show()
            Click(form, "Button1")
            ClickAndPick(form, "Button3", path)
        End Using
        ' The file is read only after the form is disposed, once the save has finished.
        Assert.Equal(Saved, IO.File.ReadAllLines(path))
        IO.File.Delete(path)
    End Sub

    <Fact>
    Sub 読み込み_fills_columns_1_to_7_column_by_column_from_the_picked_file()
        Dim path = NewPath()
        ' Each of the 21 lines is a distinct number, so a value loaded into the wrong cell fails
        ' the test.
        Dim lines = Enumerable.Range(1, 21).Select(Function(n) CStr(n)).ToArray()
        IO.File.WriteAllLines(path, lines)
        Using form As New 章末問題１１_１.Form1
            form.Show()
            ClickAndPick(form, "Button2", path)
            Assert.Equal(lines, Cells(form))
        End Using
        IO.File.Delete(path)
    End Sub

    <Fact>
    Sub A_saved_file_loads_back_into_the_same_cells()
        Dim path = NewPath()
        Using form As New 章末問題１１_１.Form1
            form.Show()
            ' Changing one mark makes the saved table differ from the starting marks, so a match
            ' after reloading has to come from the file.
            CType(Find(form, "成績表"), DataGridView)(2, 1).Value = "55"
            Click(form, "Button1")
            ClickAndPick(form, "Button3", path)
            Dim before = Cells(form)
            form.Close()
            Using reloaded As New 章末問題１１_１.Form1
                reloaded.Show()
                ClickAndPick(reloaded, "Button2", path)
                Assert.Equal(before, Cells(reloaded))
            End Using
        End Using
        IO.File.Delete(path)
    End Sub
End Class
