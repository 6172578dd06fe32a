<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class reportBakhsh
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
        Me.components = New System.ComponentModel.Container
        Dim IdBakhshLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(reportBakhsh))
        Me.cmbBakhsh = New System.Windows.Forms.ComboBox
        Me.BakhshBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New computer.DataSet1
        Me.BakhshTableAdapter = New computer.DataSet1TableAdapters.BakhshTableAdapter
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.IdSystemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ModelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CommentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.segment = New System.Windows.Forms.DataGridViewButtonColumn
        Me.job = New System.Windows.Forms.DataGridViewButtonColumn
        Me.SystemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSystem_11 = New computer.dsSystem_1
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbDataAdaptersystem = New System.Data.OleDb.OleDbDataAdapter
        IdBakhshLabel = New System.Windows.Forms.Label
        CType(Me.BakhshBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSystem_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IdBakhshLabel
        '
        IdBakhshLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        IdBakhshLabel.AutoSize = True
        IdBakhshLabel.Location = New System.Drawing.Point(629, 18)
        IdBakhshLabel.Name = "IdBakhshLabel"
        IdBakhshLabel.Size = New System.Drawing.Size(27, 13)
        IdBakhshLabel.TabIndex = 13
        IdBakhshLabel.Text = "بخش"
        '
        'cmbBakhsh
        '
        Me.cmbBakhsh.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.cmbBakhsh.DataSource = Me.BakhshBindingSource
        Me.cmbBakhsh.DisplayMember = "name"
        Me.cmbBakhsh.FormattingEnabled = True
        Me.cmbBakhsh.Location = New System.Drawing.Point(399, 15)
        Me.cmbBakhsh.Name = "cmbBakhsh"
        Me.cmbBakhsh.Size = New System.Drawing.Size(224, 21)
        Me.cmbBakhsh.TabIndex = 14
        Me.cmbBakhsh.ValueMember = "idBakhsh"
        '
        'BakhshBindingSource
        '
        Me.BakhshBindingSource.DataMember = "Bakhsh"
        Me.BakhshBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BakhshTableAdapter
        '
        Me.BakhshTableAdapter.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdSystemDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.ModelDataGridViewTextBoxColumn, Me.CommentDataGridViewTextBoxColumn, Me.segment, Me.job})
        Me.DataGridView1.DataSource = Me.SystemBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(8, 42)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(650, 366)
        Me.DataGridView1.TabIndex = 15
        '
        'IdSystemDataGridViewTextBoxColumn
        '
        Me.IdSystemDataGridViewTextBoxColumn.DataPropertyName = "idSystem"
        Me.IdSystemDataGridViewTextBoxColumn.HeaderText = "کد سیستم"
        Me.IdSystemDataGridViewTextBoxColumn.Name = "IdSystemDataGridViewTextBoxColumn"
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "نوع سیستم"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        '
        'ModelDataGridViewTextBoxColumn
        '
        Me.ModelDataGridViewTextBoxColumn.DataPropertyName = "model"
        Me.ModelDataGridViewTextBoxColumn.HeaderText = "مدل"
        Me.ModelDataGridViewTextBoxColumn.Name = "ModelDataGridViewTextBoxColumn"
        '
        'CommentDataGridViewTextBoxColumn
        '
        Me.CommentDataGridViewTextBoxColumn.DataPropertyName = "comment"
        Me.CommentDataGridViewTextBoxColumn.HeaderText = "توضیحات"
        Me.CommentDataGridViewTextBoxColumn.Name = "CommentDataGridViewTextBoxColumn"
        '
        'segment
        '
        Me.segment.HeaderText = "قطعات"
        Me.segment.Name = "segment"
        Me.segment.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.segment.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.segment.Text = "قطعات"
        Me.segment.UseColumnTextForButtonValue = True
        '
        'job
        '
        Me.job.HeaderText = "کارهای انجام شده"
        Me.job.Name = "job"
        Me.job.Text = "کارهای انجام شده"
        Me.job.UseColumnTextForButtonValue = True
        '
        'SystemBindingSource
        '
        Me.SystemBindingSource.DataMember = "System"
        Me.SystemBindingSource.DataSource = Me.DsSystem_11
        '
        'DsSystem_11
        '
        Me.DsSystem_11.DataSetName = "dsSystem_1"
        Me.DsSystem_11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = resources.GetString("OleDbSelectCommand1.CommandText")
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        Me.OleDbSelectCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("idBakhsh", System.Data.OleDb.OleDbType.[Integer], 0, "idBakhsh")})
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db1.mdb;Persist Secu" & _
            "rity Info=True"
        '
        'OleDbDataAdaptersystem
        '
        Me.OleDbDataAdaptersystem.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdaptersystem.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "System", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("type", "type"), New System.Data.Common.DataColumnMapping("model", "model"), New System.Data.Common.DataColumnMapping("comment", "comment"), New System.Data.Common.DataColumnMapping("idBakhsh", "idBakhsh"), New System.Data.Common.DataColumnMapping("idSystem", "idSystem")})})
        '
        'reportBakhsh
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(670, 420)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.cmbBakhsh)
        Me.Controls.Add(IdBakhshLabel)
        Me.Name = "reportBakhsh"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "گزارش "
        CType(Me.BakhshBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSystem_11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbBakhsh As System.Windows.Forms.ComboBox
    Friend WithEvents DataSet1 As computer.DataSet1
    Friend WithEvents BakhshBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BakhshTableAdapter As computer.DataSet1TableAdapters.BakhshTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDataAdaptersystem As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents SystemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsSystem_11 As computer.dsSystem_1
    Friend WithEvents IdSystemDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ModelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents segment As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents job As System.Windows.Forms.DataGridViewButtonColumn
End Class
