' A form that links a system to a segment by inserting rows into, and deleting rows from, the
' System_Segment table of a Jet database. Load fills the three datasets behind the combos and
' grid. Insert and delete share one connection and command, and each ends by clearing and
' refilling DsSS1 so the grid shows the table's current rows.
Imports System.Data.OleDb

Public Class Segment_system

    Dim con As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db1.mdb;Persist Security Info=True")
    Dim com As New OleDb.OleDbCommand


    Private Sub Segment_system_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SegmentTableAdapter.Fill(Me.DataSet1.Segment)
        Me.OleDbDataAdapter1.Fill(Me.DsSystem1)
        Me.OleDbDataAdapterss.Fill(Me.DsSS1)
        ' Under Mono a combo that gets its rows after binding shows the first one unselected.
        cmbSystem.SelectedIndex = BakhshBindingSource.Position
        cmbSegment.SelectedIndex = SegmentBindingSource.Position
    End Sub

    Private Sub cmbSystem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSystem.SelectedIndexChanged

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        If cmbSystem.SelectedValue Is Nothing Or cmbSegment.SelectedValue Is Nothing Then
            MessageBox.Show("اطلاعات کامل نيست")
            Exit Sub
        End If
        ' Closing first means Open never fails on a connection an earlier call left open.
        con.Close()
        con.Open()
        com.Connection = con

        com.CommandText = "INSERT INTO System_Segment (idSystem, idSegment)" & vbCrLf & _
                         " VALUES(?, ?)"
        ' OleDb binds ? markers by position, so the system id must be added before the segment id.
        ' Clearing drops the parameters the previous insert or delete left on the shared command.
        com.Parameters.Clear()
        com.Parameters.AddWithValue("?", Me.cmbSystem.SelectedValue.ToString())
        com.Parameters.AddWithValue("?", Me.cmbSegment.SelectedValue.ToString())
        Dim FlagExecute As Integer
        FlagExecute = com.ExecuteNonQuery
        ' When no row is affected, no message appears.
        If FlagExecute > 0 Then
            MessageBox.Show("اطلاعات با موفقیت ثبت شد")
        End If
        con.Close()
        ' Clearing before Fill keeps the refilled rows from adding to the old ones.
        Me.DsSS1.Clear()
        Me.OleDbDataAdapterss.Fill(Me.DsSS1)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If DataGridView1.SelectedRows.Count = 0 Then
            MessageBox.Show("شما بايد يک رديف را انتخاب کنيد")
            Exit Sub
        End If
        con.Close()
        con.Open()
        com.Connection = con

        com.CommandText = "DELETE FROM System_Segment" & vbCrLf & "WHERE (idSys_Segment = ?)"
        com.Parameters.Clear()
        ' Column 0 of the grid must hold idSys_Segment, because the first cell of the first
        ' selected row is used as the key to delete.
        com.Parameters.AddWithValue("?", DataGridView1.SelectedRows(0).Cells(0).Value)
        Dim FlagExecute As Integer
        FlagExecute = com.ExecuteNonQuery
        If FlagExecute > 0 Then
            MessageBox.Show("اطلاعات با موفقیت حذف شد")
        End If
        con.Close()
        Me.DsSS1.Clear()
        Me.OleDbDataAdapterss.Fill(Me.DsSS1)
    End Sub
End Class
