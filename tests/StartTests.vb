' The program's start as My.MyApplication does it: OnCreateMainForm makes the main window.
Friend Class Start
    Inherits computer.My.MyApplication

    ''' <summary>
    ''' OnCreateMainForm sets MainForm, so the main window comes back without Run starting a message
    ''' loop.
    ''' </summary>
    Public Function MainWindow() As Form
        OnCreateMainForm()
        Return MainForm
    End Function
End Class

Public Class StartTests

    <Fact>
    Public Sub MainWindowMenuOpensEachDialogModally()
        FreshDb()
        Dim main As computer.Form1 = CType(New Start().MainWindow(), computer.Form1)
        main.Show()
        Assert.Equal("صفحه اصلی", main.Text)
        Assert.Equal({"سیستم", " قطعات", "بخش های شرکت", "کارهای انجام شده", "گزارش"}, main.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(item) item.Text))
        Assert.Equal({"نوع سیستم", "مشخصات سیستم", "قطعات سیستم"}, main.ثبتToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem)().Select(Function(item) item.Text))

        Dim dialogs As New List(Of Form)
        ' Each item opens one modal dialog, which Answering closes and appends, so dialogs keeps
        ' the order of this list.
        For Each item As ToolStripMenuItem In {main.نوعسیستمToolStripMenuItem, main.مشخصاتسیستمToolStripMenuItem, main.قطعاتسیستمToolStripMenuItem, main.ثبتقطعاتToolStripMenuItem, main.بخشهایشرکتToolStripMenuItem, main.کارهایانجامشدهToolStripMenuItem, main.گزارشToolStripMenuItem}
            Answering(Sub() item.PerformClick(), dialogs)
        Next
        Dim forms = computer.My.MyProject.Forms
        ' Each dialog must be the My.Forms default instance, not a new form.
        Assert.Equal(New Form() {forms.TypeSystem, forms.System_com, forms.Segment_system, forms.segment, forms.Bakhsh, forms.Work, forms.reportBakhsh}, dialogs)
        main.Close()
    End Sub
End Class
