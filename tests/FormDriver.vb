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
End Module
