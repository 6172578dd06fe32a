<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ثبتقطعاتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ثبتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.نوعسیستمToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.مشخصاتسیستمToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.قطعاتسیستمToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.بخشهایشرکتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.کارهایانجامشدهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.گزارشToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ثبتToolStripMenuItem, Me.ثبتقطعاتToolStripMenuItem, Me.بخشهایشرکتToolStripMenuItem, Me.کارهایانجامشدهToolStripMenuItem, Me.گزارشToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(520, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ثبتقطعاتToolStripMenuItem
        '
        Me.ثبتقطعاتToolStripMenuItem.Name = "ثبتقطعاتToolStripMenuItem"
        Me.ثبتقطعاتToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.ثبتقطعاتToolStripMenuItem.Text = " قطعات"
        '
        'ثبتToolStripMenuItem
        '
        Me.ثبتToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.نوعسیستمToolStripMenuItem, Me.مشخصاتسیستمToolStripMenuItem, Me.قطعاتسیستمToolStripMenuItem})
        Me.ثبتToolStripMenuItem.Name = "ثبتToolStripMenuItem"
        Me.ثبتToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.ثبتToolStripMenuItem.Text = "سیستم"
        '
        'نوعسیستمToolStripMenuItem
        '
        Me.نوعسیستمToolStripMenuItem.Name = "نوعسیستمToolStripMenuItem"
        Me.نوعسیستمToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.نوعسیستمToolStripMenuItem.Text = "نوع سیستم"
        '
        'مشخصاتسیستمToolStripMenuItem
        '
        Me.مشخصاتسیستمToolStripMenuItem.Name = "مشخصاتسیستمToolStripMenuItem"
        Me.مشخصاتسیستمToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.مشخصاتسیستمToolStripMenuItem.Text = "مشخصات سیستم"
        '
        'قطعاتسیستمToolStripMenuItem
        '
        Me.قطعاتسیستمToolStripMenuItem.Name = "قطعاتسیستمToolStripMenuItem"
        Me.قطعاتسیستمToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.قطعاتسیستمToolStripMenuItem.Text = "قطعات سیستم"
        '
        'بخشهایشرکتToolStripMenuItem
        '
        Me.بخشهایشرکتToolStripMenuItem.Name = "بخشهایشرکتToolStripMenuItem"
        Me.بخشهایشرکتToolStripMenuItem.Size = New System.Drawing.Size(101, 20)
        Me.بخشهایشرکتToolStripMenuItem.Text = "بخش های شرکت"
        '
        'کارهایانجامشدهToolStripMenuItem
        '
        Me.کارهایانجامشدهToolStripMenuItem.Name = "کارهایانجامشدهToolStripMenuItem"
        Me.کارهایانجامشدهToolStripMenuItem.Size = New System.Drawing.Size(103, 20)
        Me.کارهایانجامشدهToolStripMenuItem.Text = "کارهای انجام شده"
        '
        'گزارشToolStripMenuItem
        '
        Me.گزارشToolStripMenuItem.Name = "گزارشToolStripMenuItem"
        Me.گزارشToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.گزارشToolStripMenuItem.Text = "گزارش"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 311)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "صفحه اصلی"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ثبتقطعاتToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ثبتToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents نوعسیستمToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents مشخصاتسیستمToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents قطعاتسیستمToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents بخشهایشرکتToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents کارهایانجامشدهToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents گزارشToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
