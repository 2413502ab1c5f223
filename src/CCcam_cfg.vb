Public Class CCcam_cfg

    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click
        Me.Hide()

        ' Relative names resolve against the current working directory; a missing file throws.
        Kill("test.txt")
        Kill("test.txt.tmp")
    End Sub
End Class
