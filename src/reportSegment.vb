Public Class reportSegment
    Public idsystem As String

    Private Sub reportSegment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DsRS1.Clear()
        ' Set idsystem before showing the form; it fills the query's only parameter.
        OleDbDataAdapter1.SelectCommand.Parameters(0).Value = idsystem
        OleDbDataAdapter1.Fill(DsRS1)
    End Sub
End Class
