''' <summary>
''' Loads the Bakhsh table when the form opens, refills the system dataset for the value chosen in
''' the combo box, and opens a report dialog when a grid cell with one of two labels is clicked,
''' passing the clicked row's first-column value as idsystem.
''' </summary>
Public Class reportBakhsh

    Private Sub reportBakhsh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BakhshTableAdapter.Fill(Me.DataSet1.Bakhsh)
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Only exact text matches open a dialog; clicks on other cells do nothing.
        If DataGridView1.CurrentCell.Value.ToString = "قطعات" Then
            reportSegment.idsystem = DataGridView1.CurrentRow.Cells(0).Value.ToString
            reportSegment.ShowDialog()
        ElseIf DataGridView1.CurrentCell.Value.ToString = "کارهای انجام شده" Then
            reportWork.idsystem = DataGridView1.CurrentRow.Cells(0).Value.ToString

            reportWork.ShowDialog()
        End If

    End Sub

    Private Sub cmbBakhsh_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBakhsh.SelectedIndexChanged
        OleDbDataAdaptersystem.SelectCommand.Parameters(0).Value = cmbBakhsh.SelectedValue.ToString
        ' Clearing first stops rows from the previous selection staying mixed in with the newly
        ' filled ones.
        Me.DsSystem_11.Clear()
        OleDbDataAdaptersystem.Fill(Me.DsSystem_11)
    End Sub
End Class
