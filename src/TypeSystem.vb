Imports System.Data.OleDb
Public Class TypeSystem
    ''' <summary>
    ''' Both button handlers share this connection. Each closes it before opening, so a connection
    ''' left open by an earlier failed click does not block the next Open.
    ''' </summary>
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db1.mdb;Persist Security Info=True")
    ''' <summary>
    ''' One command is reused, and its text and parameters are replaced on every click, which is why
    ''' Parameters.Clear runs first.
    ''' </summary>
    Dim com As New OleDbCommand
    Private Sub TypeSystem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TypeTableAdapter.Fill(Me.DataSet1.Type)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        ' An empty name stops the insert before any database work.
        If NameTextBox.Text = "" Then
            MessageBox.Show("اطلاعات کامل نيست")
            Exit Sub
        End If
        Dim n As Integer
        con.Close()
        con.Open()
        com.Connection = con
        com.CommandText = "INSERT INTO Type (name)" & vbNewLine & _
            " VALUES(?)"
        com.Parameters.Clear()
        ' OleDb binds parameters by position, so this value fills the single "?" placeholder.
        com.Parameters.AddWithValue("?", NameTextBox.Text)
        n = com.ExecuteNonQuery()
        If n > 0 Then
            MessageBox.Show("اطلاعات با موفقیت ثبت شد")
        End If
        NameTextBox.Text = ""
        ' Refilling the table makes the new row appear in the grid.
        Me.TypeTableAdapter.Fill(Me.DataSet1.Type)
        con.Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If Me.DataGridView1.SelectedRows.Count = 0 Then
            MessageBox.Show("شما بايد يک رديف را انتخاب کنيد")
            Exit Sub
        End If
        Dim n As Integer
        con.Close()
        con.Open()
        com.Connection = con
        com.CommandText = "DELETE FROM Type" & vbNewLine & "WHERE (idType = ?)"
        com.Parameters.Clear()
        ' The first cell of the first selected row is taken as idType. With several rows selected,
        ' only that one is deleted.
        com.Parameters.AddWithValue("?", Me.DataGridView1.SelectedRows(0).Cells(0).Value)
        n = com.ExecuteNonQuery
        ' ExecuteNonQuery returns the count of affected rows, so if no row matched, no message is
        ' shown.
        If n > 0 Then
            MessageBox.Show("اطلاعات با موفقیت حذف شد")
        End If
        Me.TypeTableAdapter.Fill(Me.DataSet1.Type)
        con.Close()
    End Sub
End Class
