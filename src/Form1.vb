' Handles this form's menu and toolbar clicks: the About menu item and the Help toolbar button
' each call AboutBox1.Show(), so both open the same window.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        AboutBox1.Show()

    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        AboutBox1.Show()
    End Sub

    Private Sub DailyLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DailyLog.Click

    End Sub
End Class
