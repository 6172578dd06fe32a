' The rules and error paths that the jobs rest on.
Public Class RuleTests

    <Fact>
    Public Sub EmptyFieldAddsNothing()
        FreshDb("INSERT INTO Bakhsh (name, comment) VALUES ('IT', 'floor 1')")
        Dim form As New computer.Bakhsh()
        form.Show()
        ' Only the name is filled; the empty comment must bring the incomplete-input message and
        ' leave the table at its one seed row.
        form.NameTextBox.Text = "Sales"
        Assert.Equal({"اطلاعات کامل نيست"}, Click(form, "btnInsert"))
        Assert.Equal({"1|IT|floor 1"}, Rows(form.DataGridView1))
        Assert.Equal({"1|IT|floor 1"}, Query("SELECT * FROM Bakhsh"))

        ' An empty list leaves its combo empty: no type, no system, no part.
        Dim systems As New computer.System_com()
        systems.Show()
        systems.ModelTextBox.Text = "m1"
        systems.CommentTextBox.Text = "c1"
        Assert.Equal({"اطلاعات کامل نيست"}, Click(systems, "btnInsert"))
        Dim work As New computer.Work()
        work.Show()
        work.CommentTextBox.Text = "fan"
        work.hazineTextBox.Text = "5"
        Assert.Equal({"اطلاعات کامل نيست"}, Click(work, "btnInsert"))
        Dim parts As New computer.Segment_system()
        parts.Show()
        ' Here both combos, system and part, are empty and no text is entered.
        Assert.Equal({"اطلاعات کامل نيست"}, Click(parts, "btnInsert"))
        ' One query counts the three tables at once, and none of the three adds stored a row.
        Assert.Equal({"0|0|0"}, Query("SELECT (SELECT COUNT(*) FROM System), (SELECT COUNT(*) FROM Work), (SELECT COUNT(*) FROM System_Segment)"))
    End Sub

    <Fact>
    Public Sub DeleteWithNoRowSelectedDeletesNothing()
        FreshDb("INSERT INTO Type (name) VALUES ('PC')")
        Dim form As New computer.TypeSystem()
        form.Show()
        ' With no row selected, delete shows only the selection message and PC stays.
        form.DataGridView1.ClearSelection()
        Assert.Equal({"شما بايد يک رديف را انتخاب کنيد"}, Click(form, "btnDelete"))
        Assert.Equal({"1|PC"}, Query("SELECT * FROM Type"))
    End Sub

    <Fact>
    Public Sub AddAfterDeleteInTypeSystemAndSystemCom()
        FreshDb("INSERT INTO Type (name) VALUES ('PC')", "INSERT INTO Type (name) VALUES ('Server')", "INSERT INTO Bakhsh (name, comment) VALUES ('IT', 'floor 1')",
                "INSERT INTO System (idType, idBakhsh, model, comment) VALUES (2, 1, 'm1', 'c1')")
        Dim types As New computer.TypeSystem()
        types.Show()
        ' This deletes PC (id 1); the next type then gets id 3, not a freed id, as the Type query
        ' at the end shows.
        SelectRow(types.DataGridView1, 0)
        Click(types, "btnDelete")
        types.NameTextBox.Text = "Laptop"
        Assert.Equal({"اطلاعات با موفقیت ثبت شد"}, Click(types, "btnInsert"))

        Dim systems As New computer.System_com()
        systems.Show()
        SelectRow(systems.DataGridView1, 0)
        Click(systems, "btnDelete")
        ' Index 0 is Server (id 2), the first type left, and IT; the new system gets id 2 after
        ' system 1 is gone, giving 2|2|1.
        systems.cmbType.SelectedIndex = 0
        systems.cmbBakhsh.SelectedIndex = 0
        systems.ModelTextBox.Text = "m2"
        systems.CommentTextBox.Text = "c2"
        Assert.Equal({"اطلاعات با موفقیت ثبت شد"}, Click(systems, "btnInsert"))

        Assert.Equal({"2|Server", "3|Laptop"}, Query("SELECT * FROM Type"))
        Assert.Equal({"2|2|1|m2|c2"}, Query("SELECT * FROM System"))
    End Sub
End Class
