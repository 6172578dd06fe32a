' One test a job of ../shared/JOBS.md (2 to 8), through the dialogs' own Load, clicks and
' choices, reading the result back from the grid and from db1.
Public Class JobTests

    ''' <summary>
    ''' Click returns the texts of the message boxes a button showed, so each add or delete below is
    ''' checked against one of these exact strings, and any extra box fails the assertion.
    ''' </summary>
    Private Const Added As String = "اطلاعات با موفقیت ثبت شد"
    Private Const Deleted As String = "اطلاعات با موفقیت حذف شد"

    ''' <summary>
    ''' Seed rows shared by several tests, with ids in insert order: type 1 is PC, department 2 is
    ''' HR, and system 2 (idType 2, idBakhsh 2) shows in the grids as Laptop and HR.
    ''' </summary>
    Private Shared ReadOnly Systems As String() = {
        "INSERT INTO Type (name) VALUES ('PC')", "INSERT INTO Type (name) VALUES ('Laptop')",
        "INSERT INTO Bakhsh (name, comment) VALUES ('IT', 'floor 1')", "INSERT INTO Bakhsh (name, comment) VALUES ('HR', 'floor 2')",
        "INSERT INTO System (idType, idBakhsh, model, comment) VALUES (1, 1, 'm1', 'c1')",
        "INSERT INTO System (idType, idBakhsh, model, comment) VALUES (2, 2, 'm2', 'c2')",
        "INSERT INTO Segment (nameSegment, price, number, company, comment) VALUES ('RAM', '10', 2, 'A', 'x')",
        "INSERT INTO Segment (nameSegment, price, number, company, comment) VALUES ('CPU', '90', 1, 'B', 'y')"}

    <Fact>
    Public Sub TypeSystemListsAddsAndDeletesTypes()
        FreshDb("INSERT INTO Type (name) VALUES ('PC')", "INSERT INTO Type (name) VALUES ('Laptop')")
        Dim form As New computer.TypeSystem()
        form.Show()
        Assert.Equal({"1|PC", "2|Laptop"}, Rows(form.DataGridView1))

        form.NameTextBox.Text = "Server"
        Assert.Equal({Added}, Click(form, "btnInsert"))
        Assert.Equal({"1|PC", "2|Laptop", "3|Server"}, Rows(form.DataGridView1))

        ' Row 1 is Laptop, id 2. SelectRow leaves the current row where it was, so the delete has
        ' to act on the selected row for id 2 to go from both the grid and the table.
        SelectRow(form.DataGridView1, 1)
        Assert.Equal({Deleted}, Click(form, "btnDelete"))
        Assert.Equal({"1|PC", "3|Server"}, Rows(form.DataGridView1))
        Assert.Equal({"1|PC", "3|Server"}, Query("SELECT idType, name FROM Type"))

        ' The texts this click shows are not checked, only that the form is hidden afterwards.
        Click(form, "btnCancel")
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub BakhshListsAddsAndDeletesDepartments()
        FreshDb("INSERT INTO Bakhsh (name, comment) VALUES ('IT', 'floor 1')", "INSERT INTO Bakhsh (name, comment) VALUES ('HR', 'floor 2')")
        Dim form As New computer.Bakhsh()
        form.Show()
        Assert.Equal({"1|IT|floor 1", "2|HR|floor 2"}, Rows(form.DataGridView1))

        form.NameTextBox.Text = "Sales"
        form.CommentTextBox.Text = "floor 3"
        Assert.Equal({Added}, Click(form, "btnInsert"))
        Assert.Equal({"1|IT|floor 1", "2|HR|floor 2", "3|Sales|floor 3"}, Rows(form.DataGridView1))

        ' Index 1 is HR, id 2, and the Sales row keeps its id 3 after HR is gone.
        SelectRow(form.DataGridView1, 1)
        Assert.Equal({Deleted}, Click(form, "btnDelete"))
        Assert.Equal({"1|IT|floor 1", "3|Sales|floor 3"}, Rows(form.DataGridView1))
        Assert.Equal({"1|IT|floor 1", "3|Sales|floor 3"}, Query("SELECT * FROM Bakhsh"))
    End Sub

    <Fact>
    Public Sub SegmentListsAddsAndDeletesParts()
        FreshDb(Systems)
        Dim form As New computer.segment()
        form.Show()
        ' The grid shows id, name, price, number and company but no comment; the later query on id
        ' 3 reads the comment back as z.
        Assert.Equal({"1|RAM|10|2|A", "2|CPU|90|1|B"}, Rows(form.DataGridView1))

        form.NameSegmentTextBox.Text = "Disk"
        form.PriceTextBox.Text = "40"
        form.NumberTextBox.Text = "three"
        form.CompanyTextBox.Text = "C"
        form.CommentTextBox.Text = "z"
        ' db1 refuses a number that is not whole; the add after it still opens the connection.
        Assert.Throws(Of Mono.Data.Sqlite.SqliteException)(Sub() Click(form, "btnInsert"))
        form.NumberTextBox.Text = "3"
        ' Had the refused add left the stub connection open, its Open would throw here instead of
        ' this returning Added; the refused row also took no id, so Disk gets 3.
        Assert.Equal({Added}, Click(form, "btnInsert"))
        Assert.Equal({"1|RAM|10|2|A", "2|CPU|90|1|B", "3|Disk|40|3|C"}, Rows(form.DataGridView1))
        Assert.Equal({"3|Disk|40|3|C|z"}, Query("SELECT * FROM Segment WHERE idSegment = 3"))

        SelectRow(form.DataGridView1, 1)
        Assert.Equal({Deleted}, Click(form, "btnDelete"))
        Assert.Equal({"1|RAM|10|2|A", "3|Disk|40|3|C"}, Rows(form.DataGridView1))
        Assert.Equal({"1", "3"}, Query("SELECT idSegment FROM Segment"))
    End Sub

    <Fact>
    Public Sub SystemComListsAddsAndDeletesSystems()
        FreshDb(Systems)
        Dim form As New computer.System_com()
        form.Show()
        ' Type and department appear by name, not id: system 1 has idType 1 and idBakhsh 1, hence
        ' PC and IT.
        Assert.Equal({"1|PC|IT|m1|c1", "2|Laptop|HR|m2|c2"}, Rows(form.DataGridView1))

        ' First with the items that the combos show after Load, then with those picked.
        form.ModelTextBox.Text = "m3"
        form.CommentTextBox.Text = "c3"
        Assert.Equal({Added}, Click(form, "btnInsert"))
        ' Index 1 of cmbType is Laptop (id 2) and index 0 of cmbBakhsh is IT (id 1), which the
        ' query below reads back as 4|2|1 while the grid shows Laptop|IT.
        form.cmbType.SelectedIndex = 1
        form.cmbBakhsh.SelectedIndex = 0
        form.ModelTextBox.Text = "m4"
        form.CommentTextBox.Text = "c4"
        Assert.Equal({Added}, Click(form, "btnInsert"))
        Assert.Equal({"1|PC|IT|m1|c1", "2|Laptop|HR|m2|c2", "3|PC|IT|m3|c3", "4|Laptop|IT|m4|c4"}, Rows(form.DataGridView1))
        Assert.Equal({"3|1|1|m3|c3", "4|2|1|m4|c4"}, Query("SELECT * FROM System WHERE idSystem > 2"))

        SelectRow(form.DataGridView1, 1)
        Assert.Equal({Deleted}, Click(form, "btnDelete"))
        Assert.Equal({"1|PC|IT|m1|c1", "3|PC|IT|m3|c3", "4|Laptop|IT|m4|c4"}, Rows(form.DataGridView1))
        Assert.Equal({"1", "3", "4"}, Query("SELECT idSystem FROM System"))
    End Sub

    <Fact>
    Public Sub SegmentSystemLinksPartsToSystems()
        ' The seed plus one link of system 1 to segment 1 (RAM).
        FreshDb(Systems.Concat({"INSERT INTO System_Segment (idSystem, idSegment) VALUES (1, 1)"}).ToArray())
        Dim form As New computer.Segment_system()
        form.Show()
        ' A grid row is the link id, the system id and the part's name in place of idSegment.
        Assert.Equal({"1|1|RAM"}, Rows(form.DataGridView1))

        ' With both combos still at their Load items, this links system 1 to segment 1 again, and
        ' the same pair is stored twice, as links 1 and 2.
        Assert.Equal({Added}, Click(form, "btnInsert"))
        form.cmbSystem.SelectedIndex = 1
        ' Choosing system 2 fills the four labels with its type, department, model and comment.
        Assert.Equal({"Laptop", "HR", "m2", "c2"}, {form.Label5.Text, form.Label2.Text, form.Label6.Text, form.Label8.Text})
        form.cmbSegment.SelectedIndex = 1
        Assert.Equal({Added}, Click(form, "btnInsert"))
        Assert.Equal({"1|1|RAM", "2|1|RAM", "3|2|CPU"}, Rows(form.DataGridView1))
        Assert.Equal({"1|1|1", "2|1|1", "3|2|2"}, Query("SELECT * FROM System_Segment"))

        ' Row 2 is the link just made, system 2 to CPU, and the two duplicate links stay.
        SelectRow(form.DataGridView1, 2)
        Assert.Equal({Deleted}, Click(form, "btnDelete"))
        Assert.Equal({"1|1|RAM", "2|1|RAM"}, Rows(form.DataGridView1))
        Assert.Equal({"1|1|1", "2|1|1"}, Query("SELECT * FROM System_Segment"))
    End Sub

    <Fact>
    Public Sub WorkListsAddsAndDeletesWorkDone()
        FreshDb(Systems.Concat({"INSERT INTO Work (idSystem, Comment, hazine) VALUES (1, 'fan', '5')"}).ToArray())
        Dim form As New computer.Work()
        form.Show()
        ' The grid orders the columns id, idSystem, hazine, Comment, while the table stores
        ' Comment before hazine, as the query at the end shows.
        Assert.Equal({"1|1|5|fan"}, Rows(form.DataGridView1))

        form.CommentTextBox.Text = "cable"
        form.hazineTextBox.Text = "2"
        ' cmbSystem still holds its Load item, system 1, so this stores work 2 for system 1 with
        ' cable and 2.
        Assert.Equal({Added}, Click(form, "btnInsert"))
        form.cmbSystem.SelectedIndex = 1
        Assert.Equal({"Laptop", "HR", "m2", "c2"}, {form.Label5.Text, form.Label2.Text, form.Label6.Text, form.Label8.Text})
        form.CommentTextBox.Text = "screen"
        form.hazineTextBox.Text = "30"
        Assert.Equal({Added}, Click(form, "btnInsert"))
        Assert.Equal({"1|1|5|fan", "2|1|2|cable", "3|2|30|screen"}, Rows(form.DataGridView1))

        SelectRow(form.DataGridView1, 1)
        Assert.Equal({Deleted}, Click(form, "btnDelete"))
        Assert.Equal({"1|1|5|fan", "3|2|30|screen"}, Rows(form.DataGridView1))
        Assert.Equal({"1|1|fan|5", "3|2|screen|30"}, Query("SELECT * FROM Work"))
    End Sub

    <Fact>
    Public Sub ReportListsTheChosenDepartmentsSystemsWithTheirPartsAndWork()
        ' Systems 1 and 3 are in IT and system 2 is in HR; system 1 has RAM and work fan 5, system
        ' 3 has CPU and work disk 40, so each report row can be told apart.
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
        Assert.Equal({"IT", "HR"}, form.cmbBakhsh.Items.Cast(Of Object)().Select(Function(item) form.cmbBakhsh.GetItemText(item)))
        ' After Load the grid holds IT's systems 1 and 3; columns 4 and 5 carry the same fixed
        ' texts in every row and are the buttons clicked below.
        Assert.Equal({"1|PC|m1|c1|قطعات|کارهای انجام شده", "3|PC|m3|c3|قطعات|کارهای انجام شده"}, Rows(form.DataGridView1))
        form.cmbBakhsh.SelectedIndex = 1
        Assert.Equal({"2|PC|m2|c2|قطعات|کارهای انجام شده"}, Rows(form.DataGridView1))
        ' Back to IT, so grid rows 0 and 1 are systems 1 and 3 again.
        form.cmbBakhsh.SelectedIndex = 0

        ' Each system's buttons show only its own parts and work, the second time too.
        Dim dialogs As New List(Of Form)
        For Each row As Integer In {0, 1}
            ' Answering appends each modal form it closes, so Last is the parts dialog this click
            ' opened; row 0 must show only RAM (segment 1) and row 1 only CPU (segment 2).
            ClickCell(form.DataGridView1, row, 4, dialogs)
            Dim parts As computer.reportSegment = CType(dialogs.Last(), computer.reportSegment)
            Assert.Equal({If(row = 0, "1|RAM|10|2|A|x", "2|CPU|90|1|B|y")}, Rows(parts.DataGridView1))
            ' The work dialog shows id, hazine and comment: fan 5 for system 1, disk 40 for system
            ' 3.
            ClickCell(form.DataGridView1, row, 5, dialogs)
            Dim work As computer.reportWork = CType(dialogs.Last(), computer.reportWork)
            Assert.Equal({If(row = 0, "1|5|fan", "2|40|disk")}, Rows(work.DataGridView1))
        Next
    End Sub
End Class
