''' <summary>
''' The main window's Options menu item opens the Options dialog modally and disposes it once
''' closed.
''' </summary>
Public Class fenetre1

    Private Sub OptionsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        Using dialog As New Options()
            dialog.ShowDialog(Me)
        End Using
    End Sub

End Class
