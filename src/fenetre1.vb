Public Class fenetre1

    Private Sub OptionsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        Options.ShowDialog(Me)
    End Sub

End Class
