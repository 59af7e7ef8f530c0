' Clears the check on MDIParent1's 两音TToolStripMenuItem whenever this form raises FormClosing, so
' the menu stops showing it checked.
Partial Public Class _2ToneForm
    Inherits System.Windows.Forms.Form

    Private Sub _2ToneForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MDIParent1.两音TToolStripMenuItem.Checked = False
    End Sub


End Class
