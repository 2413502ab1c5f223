''' <summary>
''' Main menu window: each menu item hides this form and shows the default instance of Einstellung
''' or Info, whose own close action shows it again.
''' </summary>
Public Class Form1

    Private Sub EinstellungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinstellungToolStripMenuItem.Click
        Me.Hide()
        Einstellung.Show()
    End Sub

    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        Me.Hide()
        Info.Show()
    End Sub
End Class
