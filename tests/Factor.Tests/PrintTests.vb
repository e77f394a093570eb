''' <summary>
''' Checks that Print's report lists the stored lines with their totals. Once that window closes,
''' the form's boxes and grid should be empty and Factor2 should have no lines.
''' </summary>
Public Class PrintTests

    <Fact>
    Public Sub PrintShowsTheLinesAndClosingStartsANewInvoice()
        NewDatabase()
        Dim form As Factor.Form1 = Factor.My.Forms.Form1
        form.Show()
        AddLine(form, "قلم", "3", "عدد", "1500")
        AddLine(form, "دفتر", "2", "جلد", "20000")
        ' A name that is typed but never added must not reach the report, and it is expected to be
        ' cleared afterwards.
        form.NameK.Text = "مداد"
        Dim shown As Factor.Print = CType(CloseWhenShown(Sub() form.Button2.PerformClick()), Factor.Print)
        Dim report As DataGridView = shown.CrystalReportViewer1.Grid
        Assert.Equal(New String() {"قلم", "دفتر"}, Cells(report, "NameK"))
        Assert.Equal(New String() {"4500", "40000"}, Cells(report, "Sum2"))
        Assert.Equal("", form.NameK.Text)
        Assert.Empty(form.DataGridView1.Rows)
        form.Close()
        Assert.Empty(Stored("NameK"))
    End Sub
End Class
