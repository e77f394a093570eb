<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Windows

    'Starts each test on an empty invoice database: the program makes it anew from DB.sql.
    Sub NewDatabase()
        IO.File.Delete(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DB.mdb"))
    End Sub

    'Runs show, which opens a modal window, closes that window once it is up, and returns it.
    Function CloseWhenShown(ByVal show As Action) As Form
        Dim before As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Dim shown As Form = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   shown = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso Not before.Contains(f))
                                   If shown Is Nothing Then Return
                                   timer.Stop()
                                   shown.Close()
                               End Sub
        timer.Start()
        show()
        timer.Dispose()
        Return shown
    End Function

    Sub AddLine(ByVal form As Factor.Form1, ByVal name As String, ByVal count As String, ByVal unit As String, ByVal price As String)
        form.NameK.Text = name
        form.Tedad.Text = count
        form.Vahed.Text = unit
        form.Fi.Text = price
        form.Button1.PerformClick()
    End Sub

    'The lines stored in Factor2, as a new Form1 lists them when it loads.
    Function Stored(ByVal column As String) As String()
        Dim form As New Factor.Form1
        form.Show()
        Stored = Cells(form.DataGridView1, column)
        form.Close()
    End Function

    Function Cells(ByVal grid As DataGridView, ByVal column As String) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(column).Value)).ToArray()
    End Function
End Module
