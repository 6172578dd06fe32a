''' <summary>
''' Acts as a menu hub whose Click handlers each open one other form as a modal dialog through its
''' Visual Basic default instance. Each handler blocks until that dialog closes, and the dialog
''' blocks input to this form while it is open. The handlers share no state with each other.
''' </summary>
Public Class Form1

    Private Sub ثبتقطعاتToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ثبتقطعاتToolStripMenuItem.Click
        ' A form closed after ShowDialog is hidden rather than disposed, so the default instance
        ' is reused and values left in its controls can reappear on the next click.
        segment.ShowDialog()
    End Sub

    Private Sub نوعسیستمToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles نوعسیستمToolStripMenuItem.Click
        TypeSystem.ShowDialog()
    End Sub

    Private Sub بخشهایشرکتToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles بخشهایشرکتToolStripMenuItem.Click
        Bakhsh.ShowDialog()
    End Sub

    Private Sub مشخصاتسیستمToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles مشخصاتسیستمToolStripMenuItem.Click
        System_com.ShowDialog()
    End Sub

    Private Sub قطعاتسیستمToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles قطعاتسیستمToolStripMenuItem.Click
        Segment_system.ShowDialog()
    End Sub

    Private Sub کارهایانجامشدهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles کارهایانجامشدهToolStripMenuItem.Click
        Work.ShowDialog()

    End Sub

    Private Sub گزارشToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles گزارشToolStripMenuItem.Click
        reportBakhsh.ShowDialog()
    End Sub
End Class
