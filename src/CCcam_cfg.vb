Public Class CCcam_cfg

    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click
        Me.Hide()

        Dim path As String
        path = "test.txt"
        Dim path2 As String
        path2 = "test.txt.tmp"
        ' Relative names resolve against the current working directory; a missing file throws.
        Kill(path)
        Kill(path2)
    End Sub
End Class
