''' <summary>
''' Checks that starting the application opens Form1 already listing a line stored before the start.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheStartOpensForm1WithTheStoredLines()
        NewDatabase()
        Dim before As New Factor.Form1
        before.Show()
        AddLine(before, "قلم", "2", "عدد", "500")
        before.Close()
        Dim main As Form = Nothing
        ' Main returns only once its window closes, so this idle handler closes the last visible
        ' open form and keeps it for the asserts.
        Dim idle As EventHandler = Sub()
                                       Dim last As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault()
                                       If last Is Nothing OrElse Not last.Visible Then Return
                                       main = last
                                       main.Close()
                                   End Sub
        AddHandler Application.Idle, idle
        Try
            Factor.My.MyApplication.Main(New String() {})
        Finally
            ' Removing the handler stops it from closing forms in later tests.
            RemoveHandler Application.Idle, idle
        End Try
        Assert.IsType(Of Factor.Form1)(main)
        Assert.Equal("قلم", CType(main, Factor.Form1).DBDataSet2.Factor2(0).NameK)
    End Sub
End Class
