''' <summary>
''' Drives Form1 by filling its boxes and clicking Button1, then checks both the grid and what a
''' freshly loaded Form1 reads back from Factor2. The constructor gives each test a new empty
''' database.
''' </summary>
Public Class Form1Tests

    Public Sub New()
        NewDatabase()
    End Sub

    <Fact>
    Public Sub AddedLinesAreListedWithTheirTotalsAndKept()
        Dim form As Factor.Form1 = Factor.My.Forms.Form1
        form.Show()
        AddLine(form, "قلم", "3", "عدد", "1500")
        AddLine(form, "دفتر", "2", "جلد", "20000")
        ' Each total is count times price: 3 × 1500 gives 4500 and 2 × 20000 gives 40000.
        Assert.Equal(New String() {"4500", "40000"}, Cells(form.DataGridView1, "Sum2"))
        Assert.Equal(New String() {"", "", "", ""}, New String() {form.NameK.Text, form.Tedad.Text, form.Vahed.Text, form.Fi.Text})
        form.Close()

        Assert.Equal(New String() {"قلم", "دفتر"}, Stored("NameK"))
        Assert.Equal(New String() {"عدد", "جلد"}, Stored("Vahed"))
        Assert.Equal(New String() {"4500", "40000"}, Stored("Sum2"))
    End Sub

    <Fact>
    Public Sub ALineWithoutANameIsNotStored()
        Dim form As New Factor.Form1
        form.Show()
        ' The missing-name message is modal, so it is closed once it is up; the count stays "3"
        ' because the handler exits before clearing.
        Dim message As Form = CloseWhenShown(Sub() AddLine(form, "", "3", "عدد", "1500"))
        Assert.NotNull(message)
        Assert.Empty(form.DataGridView1.Rows)
        Assert.Equal("3", form.Tedad.Text)
        form.Close()
        Assert.Empty(Stored("NameK"))
    End Sub

    <Fact>
    Public Sub ANameLongerThanItsColumnIsRefusedAndTheListStillLoads()
        Dim form As New Factor.Form1
        form.Show()
        AddLine(form, "قلم", "3", "عدد", "1500")
        ' The over-long name makes the insert throw out of the click, so only the first line is
        ' stored.
        Assert.ThrowsAny(Of Exception)(Sub() AddLine(form, New String("x"c, 51), "1", "عدد", "1500"))
        form.Close()
        Assert.Equal(New String() {"قلم"}, Stored("NameK"))
    End Sub
End Class
