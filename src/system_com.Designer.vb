<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class System_com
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
        Dim IdTypeLabel As System.Windows.Forms.Label
        Dim IdBakhshLabel As System.Windows.Forms.Label
        Dim ModelLabel As System.Windows.Forms.Label
        Dim CommentLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(System_com))
        Me.ModelTextBox = New System.Windows.Forms.TextBox()
        Me.CommentTextBox = New System.Windows.Forms.TextBox()
        Me.cmbType = New System.Windows.Forms.ComboBox()
        Me.TypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New computer.DataSet1()
        Me.cmbBakhsh = New System.Windows.Forms.ComboBox()
        Me.BakhshBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TypeTableAdapter = New computer.DataSet1TableAdapters.TypeTableAdapter()
        Me.BakhshTableAdapter = New computer.DataSet1TableAdapters.BakhshTableAdapter()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnInsert = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.DsSystem1 = New computer.dsSystem()
        Me.BakhshBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.IdSystemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Expr1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        IdTypeLabel = New System.Windows.Forms.Label()
        IdBakhshLabel = New System.Windows.Forms.Label()
        ModelLabel = New System.Windows.Forms.Label()
        CommentLabel = New System.Windows.Forms.Label()
        CType(Me.TypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BakhshBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSystem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BakhshBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IdTypeLabel
        '
        IdTypeLabel.AutoSize = True
        IdTypeLabel.Location = New System.Drawing.Point(390, 20)
        IdTypeLabel.Name = "IdTypeLabel"
        IdTypeLabel.Size = New System.Drawing.Size(58, 13)
        IdTypeLabel.TabIndex = 3
        IdTypeLabel.Text = "نوع سیستم"
        '
        'IdBakhshLabel
        '
        IdBakhshLabel.AutoSize = True
        IdBakhshLabel.Location = New System.Drawing.Point(390, 46)
        IdBakhshLabel.Name = "IdBakhshLabel"
        IdBakhshLabel.Size = New System.Drawing.Size(27, 13)
        IdBakhshLabel.TabIndex = 5
        IdBakhshLabel.Text = "بخش"
        '
        'ModelLabel
        '
        ModelLabel.AutoSize = True
        ModelLabel.Location = New System.Drawing.Point(390, 72)
        ModelLabel.Name = "ModelLabel"
        ModelLabel.Size = New System.Drawing.Size(58, 13)
        ModelLabel.TabIndex = 7
        ModelLabel.Text = "مدل سیستم"
        '
        'CommentLabel
        '
        CommentLabel.AutoSize = True
        CommentLabel.Location = New System.Drawing.Point(390, 98)
        CommentLabel.Name = "CommentLabel"
        CommentLabel.Size = New System.Drawing.Size(49, 13)
        CommentLabel.TabIndex = 9
        CommentLabel.Text = "توضیحات"
        '
        'ModelTextBox
        '
        Me.ModelTextBox.Location = New System.Drawing.Point(160, 69)
        Me.ModelTextBox.Name = "ModelTextBox"
        Me.ModelTextBox.Size = New System.Drawing.Size(224, 20)
        Me.ModelTextBox.TabIndex = 8
        '
        'CommentTextBox
        '
        Me.CommentTextBox.Location = New System.Drawing.Point(27, 95)
        Me.CommentTextBox.Multiline = True
        Me.CommentTextBox.Name = "CommentTextBox"
        Me.CommentTextBox.Size = New System.Drawing.Size(357, 74)
        Me.CommentTextBox.TabIndex = 10
        '
        'cmbType
        '
        Me.cmbType.DataSource = Me.TypeBindingSource
        Me.cmbType.DisplayMember = "name"
        Me.cmbType.FormattingEnabled = True
        Me.cmbType.Location = New System.Drawing.Point(160, 17)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Size = New System.Drawing.Size(224, 21)
        Me.cmbType.TabIndex = 11
        Me.cmbType.ValueMember = "idType"
        '
        'TypeBindingSource
        '
        Me.TypeBindingSource.DataMember = "Type"
        Me.TypeBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbBakhsh
        '
        Me.cmbBakhsh.DataSource = Me.BakhshBindingSource
        Me.cmbBakhsh.DisplayMember = "name"
        Me.cmbBakhsh.FormattingEnabled = True
        Me.cmbBakhsh.Location = New System.Drawing.Point(160, 43)
        Me.cmbBakhsh.Name = "cmbBakhsh"
        Me.cmbBakhsh.Size = New System.Drawing.Size(224, 21)
        Me.cmbBakhsh.TabIndex = 12
        Me.cmbBakhsh.ValueMember = "idBakhsh"
        '
        'BakhshBindingSource
        '
        Me.BakhshBindingSource.DataMember = "Bakhsh"
        Me.BakhshBindingSource.DataSource = Me.DataSet1
        '
        'TypeTableAdapter
        '
        Me.TypeTableAdapter.ClearBeforeFill = True
        '
        'BakhshTableAdapter
        '
        Me.BakhshTableAdapter.ClearBeforeFill = True
        '
        'btnCancel
        '
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(27, 175)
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
        Me.btnInsert.Location = New System.Drawing.Point(108, 175)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(77, 25)
        Me.btnInsert.TabIndex = 41
        Me.btnInsert.Text = "ثبت"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdSystemDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.Expr1DataGridViewTextBoxColumn, Me.ModelDataGridViewTextBoxColumn, Me.CommentDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.BakhshBindingSource1
        Me.DataGridView1.Location = New System.Drawing.Point(27, 213)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(418, 193)
        Me.DataGridView1.TabIndex = 43
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = resources.GetString("OleDbSelectCommand1.CommandText")
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db1.mdb;Persist Sec" & _
            "urity Info=True"
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Bakhsh", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("idSystem", "idSystem"), New System.Data.Common.DataColumnMapping("name", "name"), New System.Data.Common.DataColumnMapping("Expr1", "Expr1"), New System.Data.Common.DataColumnMapping("model", "model"), New System.Data.Common.DataColumnMapping("comment", "comment")})})
        '
        'btnDelete
        '
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.Location = New System.Drawing.Point(27, 412)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(77, 25)
        Me.btnDelete.TabIndex = 44
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'DsSystem1
        '
        Me.DsSystem1.DataSetName = "dsSystem"
        Me.DsSystem1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BakhshBindingSource1
        '
        Me.BakhshBindingSource1.DataMember = "Bakhsh"
        Me.BakhshBindingSource1.DataSource = Me.DsSystem1
        '
        'IdSystemDataGridViewTextBoxColumn
        '
        Me.IdSystemDataGridViewTextBoxColumn.DataPropertyName = "idSystem"
        Me.IdSystemDataGridViewTextBoxColumn.HeaderText = "کد سیستم"
        Me.IdSystemDataGridViewTextBoxColumn.Name = "IdSystemDataGridViewTextBoxColumn"
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "نوع سیستم"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'Expr1DataGridViewTextBoxColumn
        '
        Me.Expr1DataGridViewTextBoxColumn.DataPropertyName = "Expr1"
        Me.Expr1DataGridViewTextBoxColumn.HeaderText = "نام بخش"
        Me.Expr1DataGridViewTextBoxColumn.Name = "Expr1DataGridViewTextBoxColumn"
        '
        'ModelDataGridViewTextBoxColumn
        '
        Me.ModelDataGridViewTextBoxColumn.DataPropertyName = "model"
        Me.ModelDataGridViewTextBoxColumn.HeaderText = "مدل سیستم"
        Me.ModelDataGridViewTextBoxColumn.Name = "ModelDataGridViewTextBoxColumn"
        '
        'CommentDataGridViewTextBoxColumn
        '
        Me.CommentDataGridViewTextBoxColumn.DataPropertyName = "comment"
        Me.CommentDataGridViewTextBoxColumn.HeaderText = "نوضیحات"
        Me.CommentDataGridViewTextBoxColumn.Name = "CommentDataGridViewTextBoxColumn"
        '
        'System_com
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 444)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnInsert)
        Me.Controls.Add(Me.cmbBakhsh)
        Me.Controls.Add(Me.cmbType)
        Me.Controls.Add(IdTypeLabel)
        Me.Controls.Add(IdBakhshLabel)
        Me.Controls.Add(ModelLabel)
        Me.Controls.Add(Me.ModelTextBox)
        Me.Controls.Add(CommentLabel)
        Me.Controls.Add(Me.CommentTextBox)
        Me.Name = "System_com"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "مشخصات سیستم"
        CType(Me.TypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BakhshBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSystem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BakhshBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ModelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CommentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBakhsh As System.Windows.Forms.ComboBox
    Friend WithEvents DataSet1 As computer.DataSet1
    Friend WithEvents TypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TypeTableAdapter As computer.DataSet1TableAdapters.TypeTableAdapter
    Friend WithEvents BakhshBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BakhshTableAdapter As computer.DataSet1TableAdapters.BakhshTableAdapter
    Private WithEvents btnCancel As System.Windows.Forms.Button
    Private WithEvents btnInsert As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Private WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents IdSystemDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Expr1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ModelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BakhshBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DsSystem1 As computer.dsSystem
End Class
