''' <summary>
''' Keeps an invoice's lines in table Factor2. On load, select2 reads them into DBDataSet2.Factor2.
''' Each Button1 click stores the typed line with its total, reloads the list and clears the boxes.
''' Button2 opens Print as a modal dialog.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        select2()
    End Sub

    ''' <summary>
    ''' The table is cleared before the fill so that a reload replaces the listed lines rather than
    ''' adding to them.
    ''' </summary>
    Public Sub select2()
        Dim con As New OleDbConnection(My.Settings.DBConnectionString)
        Dim da As New OleDbDataAdapter("select * from Factor2", con)
        DBDataSet2.Factor2.Clear()
        da.Fill(DBDataSet2.Factor2)
    End Sub

    ''' <summary>
    ''' Removes every line of Factor2 at once, emptying the invoice.
    ''' </summary>
    Public Sub delete2()
        Dim con As New OleDbConnection(My.Settings.DBConnectionString)
        Dim cmd As New OleDbCommand("delete from Factor2", con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
    End Sub

    Public Sub textboxes()
        NameK.Text = ""
        Tedad.Text = ""
        Vahed.Text = ""
        Fi.Text = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty name stops here, before anything is stored, so the other boxes keep their text.
        If NameK.Text = "" Then
            MsgBox("نام کالا را وارد کنید")
            Exit Sub
        End If
        Dim con As New OleDbConnection(My.Settings.DBConnectionString)
        ' The values bind to the ? marks in the order they are added, so the AddWithValue calls
        ' must follow the column list.
        Dim cmd As New OleDbCommand("insert into Factor2 (NameK, Tedad, Vahed, Fi, Sum2) values (?, ?, ?, ?, ?)", con)
        cmd.Parameters.AddWithValue("NameK", NameK.Text)
        cmd.Parameters.AddWithValue("Tedad", Tedad.Text)
        cmd.Parameters.AddWithValue("Vahed", Vahed.Text)
        cmd.Parameters.AddWithValue("Fi", Fi.Text)
        ' Val reads each box's leading number, or 0 if there is none, so 3 and 1500 store "4500"
        ' and an empty count stores "0".
        cmd.Parameters.AddWithValue("Sum2", CStr(Val(Tedad.Text) * Val(Fi.Text)))
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        ' If the insert throws, the reload and clearing never run and the boxes keep their text.
        select2()
        textboxes()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Print.ShowDialog()
    End Sub
End Class
