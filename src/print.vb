''' <summary>
''' Loads a new Crystal1 report into the viewer at 85 percent zoom, and on closing calls three Form1
''' methods in order.
''' </summary>
Public Class Print


    Private Sub Print_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim report As New Crystal1
        CrystalReportViewer1.ReportSource = report
        CrystalReportViewer1.RefreshReport()
        CrystalReportViewer1.Zoom(85)
    End Sub

    Private Sub Print_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        CrystalReportViewer1.RefreshReport()
        ' My.Forms.Form1 is the project's default Form1 instance, so these calls act on that
        ' shared form.
        My.Forms.Form1.textboxes()
        My.Forms.Form1.delete2()
        My.Forms.Form1.select2()
    End Sub
End Class
