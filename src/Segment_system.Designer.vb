<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Segment_system
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim IdSystemLabel As System.Windows.Forms.Label
        Dim IdSegmentLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Segment_system))
        Me.cmbSystem = New System.Windows.Forms.ComboBox()
        Me.cmbSegment = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.DsSystem1 = New computer.dsSystem()
        Me.BakhshBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New computer.DataSet1()
        Me.SegmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SegmentTableAdapter = New computer.DataSet1TableAdapters.SegmentTableAdapter()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnInsert = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapterss = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbConnection2 = New System.Data.OleDb.OleDbConnection()
        Me.DsSS1 = New computer.dsSS()
        Me.SegmentBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.IdSysSegmentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdSystemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameSegmentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        IdSystemLabel = New System.Windows.Forms.Label()
        IdSegmentLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DsSystem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BakhshBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegmentBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IdSystemLabel
        '
        IdSystemLabel.AutoSize = True
        IdSystemLabel.Location = New System.Drawing.Point(246, 31)
        IdSystemLabel.Name = "IdSystemLabel"
        IdSystemLabel.Size = New System.Drawing.Size(53, 13)
        IdSystemLabel.TabIndex = 3
        IdSystemLabel.Text = "کد سیستم"
        '
        'IdSegmentLabel
        '
        IdSegmentLabel.AutoSize = True
        IdSegmentLabel.Location = New System.Drawing.Point(402, 181)
        IdSegmentLabel.Name = "IdSegmentLabel"
        IdSegmentLabel.Size = New System.Drawing.Size(47, 13)
        IdSegmentLabel.TabIndex = 5
        IdSegmentLabel.Text = "نام قطعه"
        '
        'cmbSystem
        '
        Me.cmbSystem.DataSource = Me.BakhshBindingSource
        Me.cmbSystem.DisplayMember = "idSystem"
        Me.cmbSystem.FormattingEnabled = True
        Me.cmbSystem.Location = New System.Drawing.Point(16, 28)
        Me.cmbSystem.Name = "cmbSystem"
        Me.cmbSystem.Size = New System.Drawing.Size(224, 21)
        Me.cmbSystem.TabIndex = 12
        Me.cmbSystem.ValueMember = "idSystem"
        '
        'cmbSegment
        '
        Me.cmbSegment.DataSource = Me.SegmentBindingSource
        Me.cmbSegment.DisplayMember = "nameSegment"
        Me.cmbSegment.FormattingEnabled = True
        Me.cmbSegment.Location = New System.Drawing.Point(172, 178)
        Me.cmbSegment.Name = "cmbSegment"
        Me.cmbSegment.Size = New System.Drawing.Size(224, 21)
        Me.cmbSegment.TabIndex = 13
        Me.cmbSegment.ValueMember = "idSegment"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmbSystem)
        Me.GroupBox1.Controls.Add(IdSystemLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(150, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(312, 158)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "مشخصات سیستم"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(251, 108)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "مدل"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BakhshBindingSource, "Expr1", True))
        Me.Label2.Location = New System.Drawing.Point(178, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(251, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "نام بخش"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(251, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "نوع سیستم"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BakhshBindingSource, "name", True))
        Me.Label5.Location = New System.Drawing.Point(178, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 13)
        Me.Label5.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BakhshBindingSource, "model", True))
        Me.Label6.Location = New System.Drawing.Point(178, 108)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(0, 13)
        Me.Label6.TabIndex = 18
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(251, 132)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "توضیحات"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BakhshBindingSource, "comment", True))
        Me.Label8.Location = New System.Drawing.Point(178, 132)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 13)
        Me.Label8.TabIndex = 20
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Bakhsh", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("idSystem", "idSystem"), New System.Data.Common.DataColumnMapping("name", "name"), New System.Data.Common.DataColumnMapping("Expr1", "Expr1"), New System.Data.Common.DataColumnMapping("model", "model"), New System.Data.Common.DataColumnMapping("comment", "comment")})})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = resources.GetString("OleDbSelectCommand1.CommandText")
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db1.mdb;Persist Secu" & _
            "rity Info=True"
        '
        'DsSystem1
        '
        Me.DsSystem1.DataSetName = "dsSystem"
        Me.DsSystem1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BakhshBindingSource
        '
        Me.BakhshBindingSource.DataMember = "Bakhsh"
        Me.BakhshBindingSource.DataSource = Me.DsSystem1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SegmentBindingSource
        '
        Me.SegmentBindingSource.DataMember = "Segment"
        Me.SegmentBindingSource.DataSource = Me.DataSet1
        '
        'SegmentTableAdapter
        '
        Me.SegmentTableAdapter.ClearBeforeFill = True
        '
        'btnCancel
        '
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(2, 175)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(77, 25)
        Me.btnCancel.TabIndex = 42
        Me.btnCancel.Text = "خروج"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnInsert
        '
        Me.btnInsert.Image = CType(resources.GetObject("btnInsert.Image"), System.Drawing.Image)
        Me.btnInsert.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnInsert.Location = New System.Drawing.Point(83, 175)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(77, 25)
        Me.btnInsert.TabIndex = 41
        Me.btnInsert.Text = "ثبت"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdSysSegmentDataGridViewTextBoxColumn, Me.IdSystemDataGridViewTextBoxColumn, Me.NameSegmentDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.SegmentBindingSource1
        Me.DataGridView1.Location = New System.Drawing.Point(85, 214)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(377, 174)
        Me.DataGridView1.TabIndex = 43
        '
        'btnDelete
        '
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.Location = New System.Drawing.Point(2, 363)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(77, 25)
        Me.btnDelete.TabIndex = 44
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = resources.GetString("OleDbSelectCommand2.CommandText")
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection2
        '
        'OleDbDataAdapterss
        '
        Me.OleDbDataAdapterss.SelectCommand = Me.OleDbSelectCommand2
        Me.OleDbDataAdapterss.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Segment", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("idSys_Segment", "idSys_Segment"), New System.Data.Common.DataColumnMapping("idSystem", "idSystem"), New System.Data.Common.DataColumnMapping("nameSegment", "nameSegment")})})
        '
        'OleDbConnection2
        '
        Me.OleDbConnection2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db1.mdb;Persist Secu" & _
            "rity Info=True"
        '
        'DsSS1
        '
        Me.DsSS1.DataSetName = "dsSS"
        Me.DsSS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SegmentBindingSource1
        '
        Me.SegmentBindingSource1.DataMember = "Segment"
        Me.SegmentBindingSource1.DataSource = Me.DsSS1
        '
        'IdSysSegmentDataGridViewTextBoxColumn
        '
        Me.IdSysSegmentDataGridViewTextBoxColumn.DataPropertyName = "idSys_Segment"
        Me.IdSysSegmentDataGridViewTextBoxColumn.HeaderText = "کد قطعه _سیستم"
        Me.IdSysSegmentDataGridViewTextBoxColumn.Name = "IdSysSegmentDataGridViewTextBoxColumn"
        '
        'IdSystemDataGridViewTextBoxColumn
        '
        Me.IdSystemDataGridViewTextBoxColumn.DataPropertyName = "idSystem"
        Me.IdSystemDataGridViewTextBoxColumn.HeaderText = "کد سیستم"
        Me.IdSystemDataGridViewTextBoxColumn.Name = "IdSystemDataGridViewTextBoxColumn"
        '
        'NameSegmentDataGridViewTextBoxColumn
        '
        Me.NameSegmentDataGridViewTextBoxColumn.DataPropertyName = "nameSegment"
        Me.NameSegmentDataGridViewTextBoxColumn.HeaderText = "نام قطعه"
        Me.NameSegmentDataGridViewTextBoxColumn.Name = "NameSegmentDataGridViewTextBoxColumn"
        '
        'Segment_system
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(477, 400)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnInsert)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmbSegment)
        Me.Controls.Add(IdSegmentLabel)
        Me.Name = "Segment_system"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "قطعات مربوط به سیستم"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DsSystem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BakhshBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegmentBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbSystem As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSegment As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BakhshBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsSystem1 As computer.dsSystem
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents DataSet1 As computer.DataSet1
    Friend WithEvents SegmentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SegmentTableAdapter As computer.DataSet1TableAdapters.SegmentTableAdapter
    Private WithEvents btnCancel As System.Windows.Forms.Button
    Private WithEvents btnInsert As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Private WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents SegmentBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DsSS1 As computer.dsSS
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection2 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDataAdapterss As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents IdSysSegmentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdSystemDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameSegmentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
