'The invoice report: it reads the invoice's lines from table Factor2 itself, as a report bound to the database does.
Public Class Crystal1
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        Dim con As New OleDbConnection(My.Settings.DBConnectionString)
        Dim da As New OleDbDataAdapter("select NameK, Tedad, Vahed, Fi, Sum2 from Factor2", con)
        Dim ds As New DBDataSet1
        da.Fill(ds.Factor2)
        SetDataSource(ds)
    End Sub
End Class
