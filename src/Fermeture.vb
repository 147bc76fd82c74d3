Public Class Fermeture

    'Ecran de fermeture : il se ferme seul après un court instant.
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Me.Close()
    End Sub

End Class
