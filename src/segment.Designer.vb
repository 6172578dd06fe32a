<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class segment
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
        Dim NameSegmentLabel As System.Windows.Forms.Label
        Dim PriceLabel As System.Windows.Forms.Label
        Dim NumberLabel As System.Windows.Forms.Label
        Dim CompanyLabel As System.Windows.Forms.Label
        Dim CommentLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(segment))
        Me.NameSegmentTextBox = New System.Windows.Forms.TextBox
        Me.PriceTextBox = New System.Windows.Forms.TextBox
        Me.NumberTextBox = New System.Windows.Forms.TextBox
        Me.CompanyTextBox = New System.Windows.Forms.TextBox
        Me.CommentTextBox = New System.Windows.Forms.TextBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnInsert = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataSet1 = New computer.DataSet1
        Me.SegmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SegmentTableAdapter = New computer.DataSet1TableAdapters.SegmentTableAdapter
        Me.btnDelete = New System.Windows.Forms.Button
        Me.idSegment = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameSegmentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CompanyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        NameSegmentLabel = New System.Windows.Forms.Label
        PriceLabel = New System.Windows.Forms.Label
        NumberLabel = New System.Windows.Forms.Label
        CompanyLabel = New System.Windows.Forms.Label
        CommentLabel = New System.Windows.Forms.Label
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NameSegmentLabel
        '
        NameSegmentLabel.AutoSize = True
        NameSegmentLabel.Location = New System.Drawing.Point(419, 20)
        NameSegmentLabel.Name = "NameSegmentLabel"
        NameSegmentLabel.Size = New System.Drawing.Size(47, 13)
        NameSegmentLabel.TabIndex = 3
        NameSegmentLabel.Text = "نام قطعه"
        '
        'NameSegmentTextBox
        '
        Me.NameSegmentTextBox.Location = New System.Drawing.Point(189, 17)
        Me.NameSegmentTextBox.Name = "NameSegmentTextBox"
        Me.NameSegmentTextBox.Size = New System.Drawing.Size(224, 20)
        Me.NameSegmentTextBox.TabIndex = 4
        '
        'PriceLabel
        '
        PriceLabel.AutoSize = True
        PriceLabel.Location = New System.Drawing.Point(419, 46)
        PriceLabel.Name = "PriceLabel"
        PriceLabel.Size = New System.Drawing.Size(30, 13)
        PriceLabel.TabIndex = 5
        PriceLabel.Text = "قیمت"
        '
        'PriceTextBox
        '
        Me.PriceTextBox.Location = New System.Drawing.Point(189, 43)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(224, 20)
        Me.PriceTextBox.TabIndex = 6
        '
        'NumberLabel
        '
        NumberLabel.AutoSize = True
        NumberLabel.Location = New System.Drawing.Point(419, 72)
        NumberLabel.Name = "NumberLabel"
        NumberLabel.Size = New System.Drawing.Size(30, 13)
        NumberLabel.TabIndex = 7
        NumberLabel.Text = "تعداد"
        '
        'NumberTextBox
        '
        Me.NumberTextBox.Location = New System.Drawing.Point(189, 69)
        Me.NumberTextBox.Name = "NumberTextBox"
        Me.NumberTextBox.Size = New System.Drawing.Size(224, 20)
        Me.NumberTextBox.TabIndex = 8
        '
        'CompanyLabel
        '
        CompanyLabel.AutoSize = True
        CompanyLabel.Location = New System.Drawing.Point(419, 98)
        CompanyLabel.Name = "CompanyLabel"
        CompanyLabel.Size = New System.Drawing.Size(71, 13)
        CompanyLabel.TabIndex = 9
        CompanyLabel.Text = "شرکت تولیدی"
        '
        'CompanyTextBox
        '
        Me.CompanyTextBox.Location = New System.Drawing.Point(189, 95)
        Me.CompanyTextBox.Name = "CompanyTextBox"
        Me.CompanyTextBox.Size = New System.Drawing.Size(224, 20)
        Me.CompanyTextBox.TabIndex = 10
        '
        'CommentLabel
        '
        CommentLabel.AutoSize = True
        CommentLabel.Location = New System.Drawing.Point(419, 124)
        CommentLabel.Name = "CommentLabel"
        CommentLabel.Size = New System.Drawing.Size(49, 13)
        CommentLabel.TabIndex = 11
        CommentLabel.Text = "توضیحات"
        '
        'CommentTextBox
        '
        Me.CommentTextBox.Location = New System.Drawing.Point(27, 121)
        Me.CommentTextBox.Multiline = True
        Me.CommentTextBox.Name = "CommentTextBox"
        Me.CommentTextBox.Size = New System.Drawing.Size(386, 76)
        Me.CommentTextBox.TabIndex = 12
        '
        'btnCancel
        '
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(27, 203)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(77, 25)
        Me.btnCancel.TabIndex = 40
        Me.btnCancel.Text = "خروج"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnInsert
        '
        Me.btnInsert.Image = CType(resources.GetObject("btnInsert.Image"), System.Drawing.Image)
        Me.btnInsert.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnInsert.Location = New System.Drawing.Point(108, 203)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(77, 25)
        Me.btnInsert.TabIndex = 39
        Me.btnInsert.Text = "ثبت"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.idSegment, Me.NameSegmentDataGridViewTextBoxColumn, Me.PriceDataGridViewTextBoxColumn, Me.NumberDataGridViewTextBoxColumn, Me.CompanyDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.SegmentBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(20, 242)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(443, 198)
        Me.DataGridView1.TabIndex = 41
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
        'btnDelete
        '
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.Location = New System.Drawing.Point(20, 446)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(77, 25)
        Me.btnDelete.TabIndex = 43
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'idSegment
        '
        Me.idSegment.DataPropertyName = "idSegment"
        Me.idSegment.HeaderText = "کد قطعه"
        Me.idSegment.Name = "idSegment"
        '
        'NameSegmentDataGridViewTextBoxColumn
        '
        Me.NameSegmentDataGridViewTextBoxColumn.DataPropertyName = "nameSegment"
        Me.NameSegmentDataGridViewTextBoxColumn.HeaderText = "نام قطعه"
        Me.NameSegmentDataGridViewTextBoxColumn.Name = "NameSegmentDataGridViewTextBoxColumn"
        '
        'PriceDataGridViewTextBoxColumn
        '
        Me.PriceDataGridViewTextBoxColumn.DataPropertyName = "price"
        Me.PriceDataGridViewTextBoxColumn.HeaderText = "قیمت"
        Me.PriceDataGridViewTextBoxColumn.Name = "PriceDataGridViewTextBoxColumn"
        '
        'NumberDataGridViewTextBoxColumn
        '
        Me.NumberDataGridViewTextBoxColumn.DataPropertyName = "number"
        Me.NumberDataGridViewTextBoxColumn.HeaderText = "تعداد"
        Me.NumberDataGridViewTextBoxColumn.Name = "NumberDataGridViewTextBoxColumn"
        '
        'CompanyDataGridViewTextBoxColumn
        '
        Me.CompanyDataGridViewTextBoxColumn.DataPropertyName = "company"
        Me.CompanyDataGridViewTextBoxColumn.HeaderText = "شرکت تولیدی"
        Me.CompanyDataGridViewTextBoxColumn.Name = "CompanyDataGridViewTextBoxColumn"
        '
        'segment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 477)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnInsert)
        Me.Controls.Add(NameSegmentLabel)
        Me.Controls.Add(Me.NameSegmentTextBox)
        Me.Controls.Add(PriceLabel)
        Me.Controls.Add(Me.PriceTextBox)
        Me.Controls.Add(NumberLabel)
        Me.Controls.Add(Me.NumberTextBox)
        Me.Controls.Add(CompanyLabel)
        Me.Controls.Add(Me.CompanyTextBox)
        Me.Controls.Add(CommentLabel)
        Me.Controls.Add(Me.CommentTextBox)
        Me.Name = "segment"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "قطعات"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NameSegmentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CommentTextBox As System.Windows.Forms.TextBox
    Private WithEvents btnCancel As System.Windows.Forms.Button
    Private WithEvents btnInsert As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet1 As computer.DataSet1
    Friend WithEvents SegmentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SegmentTableAdapter As computer.DataSet1TableAdapters.SegmentTableAdapter
    Private WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents idSegment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameSegmentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompanyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
