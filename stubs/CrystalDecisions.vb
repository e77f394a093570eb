'Stand-in for the Crystal Reports engine and viewer, which can't be had here: a report is the data
'that is set as its source, and the viewer shows the rows of that data in a read-only grid.
Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportClass
        Friend DataSource As DataSet

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            DataSource = dataSet
        End Sub
    End Class
End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Friend ReadOnly Grid As New DataGridView
        Public Property ActiveViewIndex() As Integer
        Public Property DisplayGroupTree() As Boolean
        Public Property SelectionFormula() As String
        Public Property ViewTimeSelectionFormula() As String
        Public Property ReportSource() As Object

        Public Sub New()
            Grid.Dock = DockStyle.Fill
            Grid.ReadOnly = True
            Grid.AllowUserToAddRows = False
            Controls.Add(Grid)
        End Sub

        Public Sub RefreshReport()
            Grid.DataSource = CType(ReportSource, CrystalReports.Engine.ReportClass).DataSource.Tables(0)
        End Sub

        Public Sub Zoom(ByVal percent As Integer)
            Grid.Font = New Drawing.Font(Font.FontFamily, Font.Size * percent / 100)
        End Sub
    End Class
End Namespace
