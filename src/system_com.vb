Imports System.Data.OleDb

Public Class System_com

    ''' <summary>
    ''' One connection serves the whole form; each button handler opens it, runs a single command
    ''' and closes it again.
    ''' </summary>
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db1.mdb;Persist Security Info=True")
    ''' <summary>
    ''' Insert and delete share this one command object, so each handler resets its text and clears
    ''' its parameters before adding its own.
    ''' </summary>
    Dim com As New OleDbCommand

    Private Sub System_com_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The lookup tables are filled before the system list so that both combo boxes already
        ' have their rows when the form appears.
        Me.BakhshTableAdapter.Fill(Me.DataSet1.Bakhsh)
        Me.TypeTableAdapter.Fill(Me.DataSet1.Type)
        Me.OleDbDataAdapter1.Fill(Me.DsSystem1)
        ' Under Mono a combo that gets its rows after binding shows the first one unselected.
        cmbType.SelectedIndex = TypeBindingSource.Position
        cmbBakhsh.SelectedIndex = BakhshBindingSource.Position

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Close()

    End Sub

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        ' A selected value of Nothing means the combo has no current row, so the insert is refused
        ' in that case as well as for empty text.
        If ModelTextBox.Text = "" Or CommentTextBox.Text = "" Or cmbType.SelectedValue Is Nothing Or cmbBakhsh.SelectedValue Is Nothing Then


            MessageBox.Show("اطلاعات کامل نيست")
        Else
            ' Closing first makes Open succeed even if an earlier failed click left the connection
            ' open, because Open throws on a connection that is already open.
            con.Close()
            con.Open()
            com.Connection = con
            com.CommandText = "INSERT INTO System  (idType, idBakhsh, model, comment)" & ControlChars.CrLf & _
                               " VALUES(?,?,?,?)"
            com.Parameters.Clear()
            ' OleDb binds the ? markers by position, so these four values must stay in the same
            ' order as idType, idBakhsh, model and comment.
            com.Parameters.AddWithValue("?", cmbType.SelectedValue.ToString)
            com.Parameters.AddWithValue("?", cmbBakhsh.SelectedValue.ToString)
            com.Parameters.AddWithValue("?", ModelTextBox.Text)
            com.Parameters.AddWithValue("?", CommentTextBox.Text)

            Dim affected As Integer = com.ExecuteNonQuery()

            If affected > 0 Then

                MessageBox.Show("اطلاعات با موفقیت ثبت شد")

            End If
            ModelTextBox.Text = ""
            CommentTextBox.Text = ""
            con.Close()
        End If
        ' The grid is reloaded even when validation fails, and clearing first keeps Fill from
        ' adding rows beside the old ones.
        Me.DsSystem1.Clear()
        Me.OleDbDataAdapter1.Fill(Me.DsSystem1)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        If DataGridView1.SelectedRows.Count = 0 Then

            MessageBox.Show("شما بايد يک رديف را انتخاب کنيد")

        Else
            con.Close()
            con.Open()
            com.Connection = con
            com.CommandText = "DELETE FROM System" & ControlChars.CrLf & "WHERE (idSystem = ?)"
            com.Parameters.Clear()
            ' Only the first selected row is deleted, and its first cell is taken as the idSystem
            ' key.
            com.Parameters.AddWithValue("?", DataGridView1.SelectedRows(0).Cells(0).Value)


            Dim affected As Integer = com.ExecuteNonQuery()

            If affected > 0 Then

                MessageBox.Show("اطلاعات با موفقیت حذف شد")

            End If
            con.Close()
            Me.DsSystem1.Clear()

            Me.OleDbDataAdapter1.Fill(Me.DsSystem1)
        End If

    End Sub
End Class
