' Helpers of the tests: a fresh db1 in a temporary DataDirectory, reading it back, and clicks
' that get past the message boxes and dialogs they open (Mono shows both as modal forms).
Friend Module Harness

    Private folder As String

    ' Makes db1 from src/db1.sql, then runs the given statements on it.
    Public Sub FreshDb(ByVal ParamArray statements As String())
        folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Dim script As String = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db1.sql"))
        Query(script & String.Join(";", statements))
    End Sub

    ' The rows of a query on db1, each as its values joined by "|".
    Public Function Query(ByVal sql As String) As List(Of String)
        Dim rows As New List(Of String)
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(folder, "db1.mdb"))
            connection.Open()
            Using reader = New Mono.Data.Sqlite.SqliteCommand(sql, connection).ExecuteReader()
                While reader.Read()
                    Dim values(reader.FieldCount - 1) As Object
                    reader.GetValues(values)
                    rows.Add(String.Join("|", values))
                End While
            End Using
        End Using
        Return rows
    End Function

    ' The grid's rows, each as its cells' values joined by "|".
    Public Function Rows(ByVal grid As DataGridView) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(row) String.Join("|", row.Cells.Cast(Of DataGridViewCell)().Select(Function(cell) cell.Value))).ToList()
    End Function

    ' Selects the row as a click on its header does under Mono: the current row stays where it was.
    Public Sub SelectRow(ByVal grid As DataGridView, ByVal index As Integer)
        grid.ClearSelection()
        grid.Rows(index).Selected = True
    End Sub

    ' Clicks the grid's cell as a user does: it becomes current, then its content is clicked.
    Public Sub ClickCell(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As Integer, ByVal dialogs As List(Of Form))
        grid.CurrentCell = grid.Rows(row).Cells(column)
        Dim onClick = GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Answering(Sub() onClick.Invoke(grid, {New DataGridViewCellEventArgs(column, row)}), dialogs)
    End Sub

    ' Clicks the named button and returns the texts of the message boxes that it showed.
    Public Function Click(ByVal form As Form, ByVal name As String) As List(Of String)
        Dim button As Button = CType(form.Controls.Find(name, True)(0), Button)
        Return Answering(Sub() button.PerformClick(), New List(Of Form))
    End Function

    ' Runs the action; each message box that it shows is read and closed, and each other modal
    ' form, once loaded, is added to dialogs and closed.
    Public Function Answering(ByVal action As Action, ByVal dialogs As List(Of Form)) As List(Of String)
        Dim texts As New List(Of String)
        Using timer As New Timer()
            timer.Interval = 20
            AddHandler timer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If open.GetType().Name = "MessageBoxForm" Then
                            texts.Add(CStr(open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(open)))
                            open.Close()
                        ElseIf open.Modal AndAlso open.Visible Then
                            dialogs.Add(open)
                            open.Close()
                        End If
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function
End Module
