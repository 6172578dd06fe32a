' Form that shows the Bakhsh table from an Access database and lets the user add or delete rows.
' On load the grid's typed dataset is filled through the table adapter. Insert and delete share
' one connection and one command object, reset before each use. After each change the dataset is
' refilled so the grid reflects the database.
Imports System.Data.OleDb
Public Class Bakhsh
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db1.mdb;Persist Security Info=True")
    Dim com As New OleDbCommand

    Private Sub Bakhsh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BakhshTableAdapter.Fill(Me.DataSet1.Bakhsh)

    End Sub



    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        If NameTextBox.Text = "" Or CommentTextBox.Text = "" Then
            MessageBox.Show("اطلاعات کامل نيست")
        Else


            Dim i As Integer

            ' Closing first means Open does not throw if an earlier click left the connection
            ' open.
            con.Close()
            con.Open()
            com.Connection = con
            com.CommandText = "INSERT INTO Bakhsh   (name, comment)" & _
                vbCrLf & " VALUES(?, ?)"
            ' OLE DB binds ? placeholders by position, so the Add order must match the column
            ' order in the SQL.
            com.Parameters.Clear()
            com.Parameters.AddWithValue("@name", NameTextBox.Text)
            com.Parameters.AddWithValue("@comment", CommentTextBox.Text)
            i = com.ExecuteNonQuery()

            If i > 0 Then
                MessageBox.Show("اطلاعات با موفقیت ثبت شد")
            End If
            NameTextBox.Text = ""
            CommentTextBox.Text = ""
            con.Close()

        End If
        ' This refill also runs when the input was incomplete.
        Me.BakhshTableAdapter.Fill(Me.DataSet1.Bakhsh)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnDelete.Click

        If DataGridView1.SelectedRows.Count = 0 Then
            MessageBox.Show("شما بايد يک رديف را انتخاب کنيد")
        Else
            Dim i As Integer
            con.Close()
            con.Open()
            com.Connection = con
            com.CommandText = "DELETE FROM Bakhsh" & vbCrLf & "WHERE (idBakhsh = ?)"
            com.Parameters.Clear()
            ' Only the first selected row is deleted, keyed by its first cell, even when several
            ' rows are selected.
            com.Parameters.AddWithValue("@idBakhsh", DataGridView1.SelectedRows(0).Cells(0).Value)
            i = com.ExecuteNonQuery()

            If i > 0 Then
                MessageBox.Show("اطلاعات با موفقیت حذف شد")
            End If
            con.Close()

            Me.BakhshTableAdapter.Fill(Me.DataSet1.Bakhsh)
        End If

    End Sub

End Class
