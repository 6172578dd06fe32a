''' <summary>
''' On load, empties DsRW1 and refills it through OleDbDataAdapter1, with idsystem as the query's
''' first parameter.
''' </summary>
Public Class reportWork
    Public idsystem As String

    Private Sub reportWork_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clearing first keeps rows from an earlier fill out of the results.
        DsRW1.Clear()
        ' Set idsystem before the form first loads, because the parameter is read here.
        OleDbDataAdapter1.SelectCommand.Parameters(0).Value = idsystem
        OleDbDataAdapter1.Fill(DsRW1)
    End Sub
End Class
