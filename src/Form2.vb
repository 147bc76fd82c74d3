Public Class Form2

    'Ecran de démarrage et de redémarrage : l'assistant au premier démarrage, sinon la fenêtre principale.
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        If My.Settings.ZENRETIX_SM_1er_demarrage = True Then
            Bienvenue.Show()
        Else
            fenetre1.Show()
        End If
        Me.Close()
    End Sub

End Class
