''' <summary>
''' Works a program's Form1 as a user does: its boxes and buttons are reached by control name.
''' The forms run on the X display that xvfb-run gives, one test at a time.
''' </summary>
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module FormDriver
    Function Find(form As Form, name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    Sub Fill(form As Form, name As String, text As String)
        Find(form, name).Text = text
    End Sub

    Sub Click(form As Form, name As String)
        CType(Find(form, name), Button).PerformClick()
    End Sub

    Function Cell(form As Form, column As Integer, row As Integer) As String
        Return CStr(CType(Find(form, "成績表"), DataGridView)(column, row).Value)
    End Function

    ''' <summary>
    ''' What 計算 of 012 and 015 gives for the marks that Form1_Load puts in the grid: subject totals
    ''' and averages in columns 6 and 7, student totals and averages in rows 3 and 4.
    ''' </summary>
    Sub AssertTotalsAndAverages(form As Form)
        Assert.Equal({"210", "42.0", "320", "64.0", "280", "56.0"},
                     {Cell(form, 6, 0), Cell(form, 7, 0), Cell(form, 6, 1), Cell(form, 7, 1), Cell(form, 6, 2), Cell(form, 7, 2)})
        Assert.Equal({"80", "190", "250", "90", "200"}, Enumerable.Range(1, 5).Select(Function(i) Cell(form, i, 3)))
        Assert.Equal({"26.7", "63.3", "83.3", "30.0", "66.7"}, Enumerable.Range(1, 5).Select(Function(i) Cell(form, i, 4)))
    End Sub

    ''' <summary>
    ''' Clicks a button that opens Mono's open or save dialog and picks path in it. The dialog is a
    ''' form of its own that runs until it closes, so a timer answers it: path goes into its file
    ''' name box, and its Open or Save button is clicked.
    ''' </summary>
    Sub ClickAndPick(form As Form, name As String, path As String)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(open) open IsNot form)
                If dialog Is Nothing Then Return
                timer.Stop()
                Dim controls = dialog.Controls.Cast(Of Control)()
                controls.OfType(Of ComboBox)().First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                controls.OfType(Of Button)().First(Function(button) button.Text = "Open" OrElse button.Text = "Save").PerformClick()
            End Sub
        timer.Start()
        Click(form, name)
        timer.Dispose()
    End Sub
End Module
