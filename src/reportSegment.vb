Public Class reportSegment
    Public idsegment As String

    Private Sub reportSegment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DsRS1.Clear()
        ' Set idsegment before showing the form; it fills the query's only parameter.
        OleDbDataAdapter1.SelectCommand.Parameters(0).Value = idsegment
        OleDbDataAdapter1.Fill(DsRS1)
    End Sub
End Class
