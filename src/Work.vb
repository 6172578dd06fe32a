' Adds and deletes rows of the Work table in an Access database and keeps the form's grid in step.
' Load fills DataSet1.Work for the grid and DsSystem1 for the combo. The insert and delete
' handlers run parameterized commands through one shared connection and command, then refill
' DataSet1.Work so the grid shows the change.
Imports System.Data.OleDb
Public Class Work
    ''' <summary>
    ''' Both handlers share this connection and close it before opening it, since Open on an already
    ''' open connection throws.
    ''' </summary>
    Dim con As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db1.mdb;Persist Security Info=True")
    Dim com As New OleDbCommand

    Private Sub Work_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.WorkTableAdapter.Fill(Me.DataSet1.Work)
        Me.OleDbDataAdapter1.Fill(DsSystem1)
        ' Under Mono a combo that gets its rows after binding shows the first one unselected.
        cmbSystem.SelectedIndex = BakhshBindingSource.Position

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        If CommentTextBox.Text = "" Or hazineTextBox.Text = "" Or cmbSystem.SelectedValue Is Nothing Then
            MessageBox.Show("اطلاعات کامل نيست")
            Exit Sub
        End If
        Dim edit As Integer
        con.Close()
        con.Open()
        com.Connection = con
        ' OleDb binds ? by position, not by name, so the parameters below must keep this column
        ' order.
        com.CommandText = "INSERT INTO [Work] (idSystem, Comment,hazine)" & vbCrLf & " VALUES(?,?,?)"
        com.Parameters.Clear()
        com.Parameters.AddWithValue("@idSystem", cmbSystem.SelectedValue.ToString)
        com.Parameters.AddWithValue("@Comment", CommentTextBox.Text)
        com.Parameters.AddWithValue("@hazine", hazineTextBox.Text)
        edit = com.ExecuteNonQuery
        ' When zero rows are affected no message is shown, but the boxes are still cleared.
        If edit > 0 Then
            MessageBox.Show("اطلاعات با موفقیت ثبت شد")
        End If
        CommentTextBox.Text = ""
        hazineTextBox.Text = ""
        con.Close()
        Me.WorkTableAdapter.Fill(Me.DataSet1.Work)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If DataGridView1.SelectedRows.Count = 0 Then
            MessageBox.Show("شما بايد يک رديف را انتخاب کنيد")
            Exit Sub
        Else
            con.Close()
            con.Open()
            com.Connection = con
            com.CommandText = "DELETE FROM [Work]" & vbCrLf & _
             "WHERE (idWork = ?)"
            com.Parameters.Clear()
            ' The first cell of the first selected row is taken as idWork, so with several rows
            ' selected only that one is deleted.
            com.Parameters.AddWithValue("@idWork", DataGridView1.SelectedRows(0).Cells(0).Value)
            Dim del As Integer = com.ExecuteNonQuery()
            If del > 0 Then
                MessageBox.Show("اطلاعات با موفقیت حذف شد")
            End If
            con.Close()
            Me.WorkTableAdapter.Fill(Me.DataSet1.Work)
        End If
    End Sub

 End Class
