' The rules and error paths that the jobs rest on.
Public Class RuleTests

    <Fact>
    Public Sub EmptyFieldAddsNothing()
        FreshDb("INSERT INTO Bakhsh (name, comment) VALUES ('IT', 'floor 1')")
        Dim form As New computer.Bakhsh()
        form.Show()
        form.NameTextBox.Text = "Sales"
        Assert.Equal({"اطلاعات کامل نيست"}, Click(form, "btnInsert"))
        Assert.Equal({"1|IT|floor 1"}, Rows(form.DataGridView1))
        Assert.Equal({"1|IT|floor 1"}, Query("SELECT * FROM Bakhsh"))
    End Sub

    <Fact>
    Public Sub DeleteWithNoRowSelectedDeletesNothing()
        FreshDb("INSERT INTO Type (name) VALUES ('PC')")
        Dim form As New computer.TypeSystem()
        form.Show()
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
        SelectRow(types.DataGridView1, 0)
        Click(types, "btnDelete")
        types.NameTextBox.Text = "Laptop"
        Assert.Equal({"اطلاعات با موفقیت ثبت شد"}, Click(types, "btnInsert"))

        Dim systems As New computer.System_com()
        systems.Show()
        SelectRow(systems.DataGridView1, 0)
        Click(systems, "btnDelete")
        systems.cmbType.SelectedIndex = 0
        systems.cmbBakhsh.SelectedIndex = 0
        systems.ModelTextBox.Text = "m2"
        systems.CommentTextBox.Text = "c2"
        Assert.Equal({"اطلاعات با موفقیت ثبت شد"}, Click(systems, "btnInsert"))

        Assert.Equal({"2|Server", "3|Laptop"}, Query("SELECT * FROM Type"))
        Assert.Equal({"2|2|1|m2|c2"}, Query("SELECT * FROM System"))
    End Sub

    <Fact>
    Public Sub ReportFollowsTheChosenDepartmentAndSystem()
        FreshDb("INSERT INTO Type (name) VALUES ('PC')",
                "INSERT INTO Bakhsh (name, comment) VALUES ('IT', '')", "INSERT INTO Bakhsh (name, comment) VALUES ('HR', '')",
                "INSERT INTO System (idType, idBakhsh, model, comment) VALUES (1, 1, 'm1', 'c1')",
                "INSERT INTO System (idType, idBakhsh, model, comment) VALUES (1, 2, 'm2', 'c2')",
                "INSERT INTO System (idType, idBakhsh, model, comment) VALUES (1, 1, 'm3', 'c3')",
                "INSERT INTO Segment (nameSegment, price, number, company, comment) VALUES ('RAM', '10', 2, 'A', 'x')",
                "INSERT INTO Segment (nameSegment, price, number, company, comment) VALUES ('CPU', '90', 1, 'B', 'y')",
                "INSERT INTO System_Segment (idSystem, idSegment) VALUES (1, 1)", "INSERT INTO System_Segment (idSystem, idSegment) VALUES (3, 2)",
                "INSERT INTO Work (idSystem, Comment, hazine) VALUES (1, 'fan', '5')", "INSERT INTO Work (idSystem, Comment, hazine) VALUES (3, 'disk', '40')")
        Dim form As New computer.reportBakhsh()
        form.Show()
        Assert.Equal({"1|PC|m1|c1|قطعات|کارهای انجام شده", "3|PC|m3|c3|قطعات|کارهای انجام شده"}, Rows(form.DataGridView1))
        form.cmbBakhsh.SelectedIndex = 1
        Assert.Equal({"2|PC|m2|c2|قطعات|کارهای انجام شده"}, Rows(form.DataGridView1))
        form.cmbBakhsh.SelectedIndex = 0

        Dim dialogs As New List(Of Form)
        For Each row As Integer In {0, 1}
            JobTests.ClickCell(form, dialogs, row, 4)
            Dim parts As computer.reportSegment = CType(dialogs.Last(), computer.reportSegment)
            Assert.Equal({If(row = 0, "1|RAM|10|2|A|x", "2|CPU|90|1|B|y")}, Rows(parts.DataGridView1))
            JobTests.ClickCell(form, dialogs, row, 5)
            Dim work As computer.reportWork = CType(dialogs.Last(), computer.reportWork)
            Assert.Equal({If(row = 0, "1|5|fan", "2|40|disk")}, Rows(work.DataGridView1))
        Next
    End Sub
End Class
