Imports System.Data.OleDb
Public Class segment
    ''' <summary>
    ''' One connection is shared by the insert and delete handlers; each handler opens it for its
    ''' own statement and closes it afterwards.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db1.mdb;Persist Security Info=True")
    ''' <summary>
    ''' The command object is reused by both handlers, so its text and parameters are reset each
    ''' time before it runs.
    ''' </summary>
    Dim com As New OleDb.OleDbCommand
    Private Sub segment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SegmentTableAdapter.Fill(Me.DataSet1.Segment)

    End Sub

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        ' An insert needs all five boxes to be non-empty; a box holding only spaces still passes
        ' this check.
        If NameSegmentTextBox.Text = "" OrElse _
            NumberTextBox.Text = "" OrElse _
            PriceTextBox.Text = "" OrElse _
            CompanyTextBox.Text = "" OrElse _
            CommentTextBox.Text = "" _
            Then
            MessageBox.Show("اطلاعات کامل نيست")
            Exit Sub
        End If

        ' Closing an already closed connection does nothing, so this pair always starts the
        ' statement on a freshly opened connection.
        con.Close()
        con.Open()
        com.Connection = con
        com.CommandText = "INSERT INTO Segment (nameSegment, price, [number], company, comment)" & vbCrLf & _
            " VALUES(?,?,?,?,?)"
        ' OleDb binds "?" placeholders by position, not by name, so the values must be added in
        ' the column order name, price, number, company, comment.
        com.Parameters.Clear()
        com.Parameters.AddWithValue("?", NameSegmentTextBox.Text)
        com.Parameters.AddWithValue("?", PriceTextBox.Text)
        com.Parameters.AddWithValue("?", NumberTextBox.Text)
        com.Parameters.AddWithValue("?", CompanyTextBox.Text)
        com.Parameters.AddWithValue("?", CommentTextBox.Text)
        Dim x As Integer = com.ExecuteNonQuery

        If x > 0 Then MessageBox.Show("اطلاعات با موفقیت ثبت شد")

        NameSegmentTextBox.Text = ""
        PriceTextBox.Text = ""
        NumberTextBox.Text = ""
        CompanyTextBox.Text = ""
        CommentTextBox.Text = ""


        con.Close()

        ' The insert goes around the table adapter, so the grid only shows the new row after the
        ' dataset is refilled.
        Me.SegmentTableAdapter.Fill(Me.DataSet1.Segment)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click


        If DataGridView1.SelectedRows.Count = 0 Then
            MessageBox.Show("شما بايد يک رديف را انتخاب کنيد")
            Exit Sub
        End If

        con.Close()
        con.Open()
        com.Connection = con

        com.CommandText = ("DELETE FROM Segment" & vbCrLf & "WHERE (idSegment = ?)")
        com.Parameters.Clear()
        ' The first cell of the first selected row is taken as the idSegment key for the row to
        ' delete.
        com.Parameters.AddWithValue("?", DataGridView1.SelectedRows(0).Cells(0).Value)
        Dim u As Integer = com.ExecuteNonQuery
        con.Close()

        If u > 0 Then MessageBox.Show("اطلاعات با موفقیت حذف شد")
        Me.SegmentTableAdapter.Fill(Me.DataSet1.Segment)



    End Sub
End Class
