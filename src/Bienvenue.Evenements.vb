Imports System.Net
Imports System.Net.Mail
Imports System.IO
Imports Microsoft.WindowsAPICodePack.Taskbar


Partial Public Class Bienvenue
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared with the Suivant click handler. Button_ignorer_Click sets it to "2" when the user
    ''' confirms skipping the update of an existing registration, and Suivant sets "3" on tab 2. The
    ''' closing report reads it to pick its registration-type line. It starts as Nothing, which
    ''' there falls to the full-registration branch.
    ''' </summary>
    Dim actualisation_inscription_ZENRETIX_Total_Care As String

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Moves the wizard back exactly one tab per click. The progress bar is reset to the value the
    ''' forward chain in Suivant_Button_Click uses for the target tab: 0 for tab 0, 10, 45 and 80
    ''' for the others. On tab 0 no branch matches and nothing happens.
    ''' </summary>
    Private Sub precedent_button_Click(sender As System.Object, e As System.EventArgs) Handles precedent_button.Click
        If Me.TabControl1.SelectedIndex = 1 Then
            If TaskbarManager.IsPlatformSupported Then
                ' As on the forward path, the form's bar only moves when taskbar progress is
                ' supported, so both bars stay in step.
                Me.ProgressBar1.Value = 0
                TaskbarManager.Instance.SetProgressValue(Me.ProgressBar1.Value, 100, Me.Handle)
            End If
            TabControl1.SelectedIndex = 0
            ' Going back to tab 0 re-enables Suivant, because the forward step to tab 1 disables
            ' it while the key is not activated.
            Suivant_Button.Enabled = True
            Me.precedent_button.Visible = False
        ElseIf Me.TabControl1.SelectedIndex = 2 Then
            Me.TabControl1.SelectedIndex = 1
            If TaskbarManager.IsPlatformSupported Then
                Me.ProgressBar1.Value = 10
                TaskbarManager.Instance.SetProgressValue(Me.ProgressBar1.Value, 100, Me.Handle)
            End If
            ' Ignorer belongs only to the registration tab (2). It is hidden when leaving for tab
            ' 1 and shown again in the tab 3 branch below.
            Me.Button_ignorer.Visible = False
        ElseIf Me.TabControl1.SelectedIndex = 3 Then
            Me.TabControl1.SelectedIndex = 2
            If TaskbarManager.IsPlatformSupported Then
                Me.ProgressBar1.Value = 45
                TaskbarManager.Instance.SetProgressValue(Me.ProgressBar1.Value, 100, Me.Handle)
            End If
            Me.Button_ignorer.Visible = True
        ElseIf Me.TabControl1.SelectedIndex = 4 Then
            If TaskbarManager.IsPlatformSupported Then
                Me.ProgressBar1.Value = 80
                TaskbarManager.Instance.SetProgressValue(Me.ProgressBar1.Value, 100, Me.Handle)
            End If
            ' Leaving tab 4 restores the "Suivant >" caption. Otherwise the next Suivant click
            ' would match the "Fermer" test and run the close branch from tab 3.
            Me.Suivant_Button.Text = "Suivant >"
            Me.TabControl1.SelectedIndex = 3
        End If
    End Sub

    ''' <summary>
    ''' Runs only if all five key boxes are non-empty, and shows the same warning for whichever box
    ''' is first empty. It then locks the boxes, joins them into licence_final and enables the
    ''' Activation timer, which performs the server check on its next tick. Hiding the button
    ''' prevents a second check from being queued meanwhile.
    ''' </summary>
    Private Sub Button_activation_Click(sender As System.Object, e As System.EventArgs) Handles Button_activation.Click
        If Me.TextBox1.Text = "" Then
            MsgBox("Veuillez entrer une clé produit avant de cliquer sur Activation." + vbNewLine + vbNewLine + "Si vous n'avez pas de clé produit afin d'activer ZENRETIX Surveillance météorologique, nous vous invitons à vous en procurer une sur www.meteo-logiciel.example/licencestore.", MsgBoxStyle.Exclamation, "Entrez une clé produit...")
        ElseIf Me.TextBox2.Text = "" Then
            MsgBox("Veuillez entrer une clé produit avant de cliquer sur Activation." + vbNewLine + vbNewLine + "Si vous n'avez pas de clé produit afin d'activer ZENRETIX Surveillance météorologique, nous vous invitons à vous en procurer une sur www.meteo-logiciel.example/licencestore.", MsgBoxStyle.Exclamation, "Entrez une clé produit...")
        ElseIf Me.TextBox3.Text = "" Then
            MsgBox("Veuillez entrer une clé produit avant de cliquer sur Activation." + vbNewLine + vbNewLine + "Si vous n'avez pas de clé produit afin d'activer ZENRETIX Surveillance météorologique, nous vous invitons à vous en procurer une sur www.meteo-logiciel.example/licencestore.", MsgBoxStyle.Exclamation, "Entrez une clé produit...")
        ElseIf Me.TextBox4.Text = "" Then
            MsgBox("Veuillez entrer une clé produit avant de cliquer sur Activation." + vbNewLine + vbNewLine + "Si vous n'avez pas de clé produit afin d'activer ZENRETIX Surveillance météorologique, nous vous invitons à vous en procurer une sur www.meteo-logiciel.example/licencestore.", MsgBoxStyle.Exclamation, "Entrez une clé produit...")
        ElseIf Me.TextBox5.Text = "" Then
            MsgBox("Veuillez entrer une clé produit avant de cliquer sur Activation." + vbNewLine + vbNewLine + "Si vous n'avez pas de clé produit afin d'activer ZENRETIX Surveillance météorologique, nous vous invitons à vous en procurer une sur www.meteo-logiciel.example/licencestore.", MsgBoxStyle.Exclamation, "Entrez une clé produit...")
        Else

            ' Shows an indeterminate taskbar bar while waiting. Activation_Tick later replaces it
            ' with a concrete value on both acceptance and rejection.
            If TaskbarManager.IsPlatformSupported Then
                TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.Indeterminate, Me.Handle)
            End If
            ' The network request is deferred to Activation_Tick, so this handler returns first
            ' and the busy picture and message set below can appear before the blocking call.
            Me.Activation.Enabled = True
            Me.TextBox1.Enabled = False
            Me.TextBox2.Enabled = False
            Me.TextBox3.Enabled = False
            Me.TextBox4.Enabled = False
            Me.TextBox5.Enabled = False
            ' The parts are joined with no separator. Five boxes of five characters each, such as
            ' "AAAAA" through "EEEEE", give the 25-character "AAAAABBBBBCCCCCDDDDDEEEEE" that is
            ' searched for in the server text.
            Me.licence_final.Text = Me.TextBox1.Text + Me.TextBox2.Text + Me.TextBox3.Text + Me.TextBox4.Text + Me.TextBox5.Text
            Me.Button_activation.Visible = False
            Me.PictureBox_activation.Visible = True
            Me.message_activation.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Stopping the timer first makes the request run once per activation click. The text at the
    ''' licence-server URL setting is downloaded into RichTextBox1, and the key is accepted if that
    ''' text contains licence_final.
    ''' </summary>
    Private Sub Activation_Tick(sender As System.Object, e As System.EventArgs) Handles Activation.Tick
        Me.Activation.Stop()
        Me.Activation.Enabled = False
        Dim responseData As HttpWebResponse = Nothing
        Dim reader As StreamReader = Nothing
        Try
            Dim requestg As HttpWebRequest = WebRequest.Create(My.Settings.ZENRETIX_SM_Lien_accès_serveur_licence)
            ' GetResponse and ReadToEnd are synchronous and block the UI thread until the server
            ' answers or the request times out.
            responseData = requestg.GetResponse
            reader = New StreamReader(responseData.GetResponseStream())
            RichTextBox1.Text = reader.ReadToEnd
        Catch ex As Exception
            ' On any failure RichTextBox1 keeps its previous text. On a first attempt it is empty,
            ' and Contains then fails because licence_final holds at least five characters, so the
            ' key is rejected below.
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            ' Closing in Finally releases the connection even when reading the stream throws.
            If responseData IsNot Nothing Then
                responseData.Close()
            End If
            If reader IsNot Nothing Then
                reader.Close()
            End If
        End Try

        Dim TraiterRichtextbox As String = Me.RichTextBox1.Text
        ' This is a substring test. The key matches wherever its characters appear consecutively
        ' in the downloaded text, not only as a whole line.
        If TraiterRichtextbox.Contains(Me.licence_final.Text) = True Then
            Me.Button_activation.Enabled = False
            If TaskbarManager.IsPlatformSupported Then
                Me.ProgressBar1.Value = 35
                TaskbarManager.Instance.SetProgressValue(Me.ProgressBar1.Value, 100, Me.Handle)
            End If
            Me.PictureBox_activation.Visible = False
            Me.message_activation.Visible = False
            Me.GroupBox1.Visible = False
            Me.final_verification.Visible = True
            Me.Label_licenceOK_explications.Visible = True
            Me.Label_activationOK.Visible = True
            Me.Suivant_Button.Enabled = True
            ' The activation flags are saved first. The full key and its five parts are persisted
            ' by the Save that follows them.
            My.Settings.ZENRETIX_SM_Clé_activation = True
            My.Settings.ZENRETIX_SM_Activation_obligatoire = False
            My.Settings.ZENRETIX_SM_Clé_produit_fausse = False
            My.Settings.Save()
            My.Settings.ZENRETIX_SM_Licence_utilisation = Me.licence_final.Text
            My.Settings.ZENRETIX_SM_Licence_Q1 = Me.TextBox1.Text
            My.Settings.ZENRETIX_SM_Licence_Q2 = Me.TextBox2.Text
            My.Settings.ZENRETIX_SM_Licence_Q3 = Me.TextBox3.Text
            My.Settings.ZENRETIX_SM_Licence_Q4 = Me.TextBox4.Text
            My.Settings.ZENRETIX_SM_Licence_Q5 = Me.TextBox5.Text
            My.Settings.Save()
            My.Settings.ZENRETIX_SM_Clé_activation = True
            My.Settings.Save()
            ' This text is only in memory until a later Save, such as the one in the Fermer branch
            ' of Suivant. It fills the "Activation clé produit" line of the closing report.
            My.Settings.ZENRETIX_SM_Activation_effectuée_installation = "Activée lors de l'installation en cours"


            ' When the entered key equals the stored enterprise key, the report's "Clé entreprise"
            ' line reads "Oui". Otherwise the setting keeps whatever value it had before.
            If My.Settings.ZENRETIX_SM_Licence_utilisation = My.Settings.ZENRETIX_SM_Clé_produit_entreprise Then
                My.Settings.ZENRETIX_SM_Clé_entreprise = "Oui"
                My.Settings.Save()
            End If

            ' CreateDirectory does nothing if the folder returned by GetAppData already exists.
            ' The file then gets seven lines: the activation flag as Boolean text ("True"), the
            ' full key, and the five parts in order.
            Dim dir As String = GetAppData()
            System.IO.Directory.CreateDirectory(dir)
            Dim licence_commande_2 = dir & "\licence.smla"
            Dim licence_commande As String = licence_commande_2
            ' StreamWriter with only a path overwrites an existing licence.smla. This write is
            ' outside any Try, so an I/O exception leaves the handler after the settings above
            ' were already saved.
            Dim writer As New System.IO.StreamWriter(licence_commande)
            writer.WriteLine(My.Settings.ZENRETIX_SM_Clé_activation)
            writer.WriteLine(My.Settings.ZENRETIX_SM_Licence_utilisation)
            writer.WriteLine(My.Settings.ZENRETIX_SM_Licence_Q1)
            writer.WriteLine(My.Settings.ZENRETIX_SM_Licence_Q2)
            writer.WriteLine(My.Settings.ZENRETIX_SM_Licence_Q3)
            writer.WriteLine(My.Settings.ZENRETIX_SM_Licence_Q4)
            writer.WriteLine(My.Settings.ZENRETIX_SM_Licence_Q5)
            writer.Close()

            ' This notification carries a timestamp ID, the key and SourceIP over SMTP on port 587
            ' with STARTTLS. Any failure is caught, so activation stands whether or not the mail
            ' is sent.
            Dim Msg As New MailMessage
            Try
                Dim mydate As Date = Now()
                Dim id_utilisateur As String = Nothing
                ' The "o" round-trip pattern gives an ISO 8601 timestamp with fractional seconds,
                ' which serves as a temporary user ID.
                id_utilisateur = mydate.ToString("o")

                Msg.Subject = "Inscription clé produit"
                Msg.From = New MailAddress("controle_cleproduit@meteo-logiciel.example")
                Msg.Body = "INFORMATIONS CONCERNANT L'INSCRIPTION CLE PRODUIT:" + vbNewLine + vbNewLine + "ID utilisateur temporaire: " + id_utilisateur + vbNewLine + "Clé produit: " + My.Settings.ZENRETIX_SM_Licence_utilisation + vbNewLine + "Adresse IP: " + SourceIP
                Msg.To.Add(New MailAddress("totalcare@meteo-logiciel.example", "Inscription clé produit"))
                Dim smpt As New SmtpClient(My.Settings.ZENRETIX_SM_Serveur_SMTP, 587)
                smpt.EnableSsl = True
                smpt.Credentials = New System.Net.NetworkCredential("<SMTP_USER>", "<SMTP_PASSWORD>")
                smpt.Send(Msg)

                Msg.To.Clear()
                Msg.Attachments.Clear()

            Catch Exception As Exception
                Msg.To.Clear()
                Msg.Attachments.Clear()
                Me.Cursor = Cursors.Arrow
            End Try
            ' Suivant was enabled above, so giving it focus lets Enter continue to the next tab.
            Me.Suivant_Button.Focus()
            Me.Cursor = Cursors.Arrow

        Else
            ' On rejection, progress falls back to tab 1's value 10. SetProgressValue also
            ' replaces the indeterminate taskbar state. The controls return to their state before
            ' Button_activation_Click, so the user can correct the boxes and retry.
            If TaskbarManager.IsPlatformSupported Then
                Me.ProgressBar1.Value = 10
                TaskbarManager.Instance.SetProgressValue(Me.ProgressBar1.Value, 100, Me.Handle)
            End If
            MsgBox("Oups, la clé produit que vous venez de rentrer est invalide." + vbNewLine + vbNewLine + "Avant de procéder de nouveau à l'activation, pensez à:" + vbNewLine + "- Vérifiez et, si nécessaire, corriger les éventuelles erreurs qui auraient pu se glisser lors de la recopie de la clé de licence." + vbNewLine + "- Vérifiez que vous êtes bien connecté à internet. Si oui, veuillez renouvellez l'opération d'activation." + vbNewLine + vbNewLine + "Il se peut également que nos serveurs soient temporairement hors-service. Dans ce cas, veuillez réessayez ultérieurement." + vbNewLine + vbNewLine + "Malgré ces précautions, si le problème lié à l'activation persiste, vous êtes peut-être victime d'un pirate et d'une clé contrefaite. Afin d'activer correctement ZENRETIX Surveillance météorologique, nous vous invitons à vous procurer une clé authentique sur www.meteo-logiciel.example/licencestore.", MsgBoxStyle.Exclamation, "Clé produit invalide...")
            Me.Button_activation.Visible = True
            Me.Button_activation.Enabled = True
            Me.PictureBox_activation.Visible = False
            Me.message_activation.Visible = False
            Me.TextBox1.Enabled = True
            Me.TextBox2.Enabled = True
            Me.TextBox3.Enabled = True
            Me.TextBox4.Enabled = True
            Me.TextBox5.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' FileName is a URL rather than a program. Starting it relies on shell execution to hand it to
    ''' the default browser.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim ps As New ProcessStartInfo()
        With ps
            .FileName = "http://www.meteo-logiciel.example/licencestore.html"
            .Verb = "Open"
            .CreateNoWindow = True
        End With
        Dim p As New Process()
        p.StartInfo = ps
        p.Start()
    End Sub

    ''' <summary>
    ''' While the warning flag is False, the user is asked to confirm the skip. "No" only sets the
    ''' flag, so the next click skips without asking. "Yes" jumps to tab 3. A failed send in Suivant
    ''' also sets the flag, so Ignorer then skips directly through the outer Else.
    ''' </summary>
    Private Sub Button_ignorer_Click(sender As System.Object, e As System.EventArgs) Handles Button_ignorer.Click
        If My.Settings.ZENRETIX_SM_Assistant_Inscription_Avertissement = False Then
            If My.Settings.ZENRETIX_Total_Care_Inscription = False Then
                Dim result = MsgBox("Cette inscription vous permettra une assistance client personnalisé, l'envoi de rapport de bug, d'avis de phénomènes dangeureux et bien plus..." + vbNewLine + vbNewLine + "Souhaitez-vous réellement ignorer votre inscription au programme ZENRETIX Total Care?", CType(MsgBoxStyle.YesNo + MsgBoxStyle.Question, MsgBoxStyle), "Inscription au programme ZENRETIX Total Care")
                If result = vbNo Then
                    My.Settings.ZENRETIX_SM_Assistant_Inscription_Avertissement = True
                Else
                    ' The step to tab 3 matches Suivant's forward chain: progress is set to 80 and
                    ' Ignorer is hidden.
                    Me.TabControl1.SelectedIndex = 3
                    If TaskbarManager.IsPlatformSupported Then
                        Me.ProgressBar1.Value = 80
                        TaskbarManager.Instance.SetProgressValue(Me.ProgressBar1.Value, 100, Me.Handle)
                    End If
                    ' The error flag is cleared so that a failure recorded earlier on tab 2 does
                    ' not later keep the forward chain in Suivant on that tab, for example after
                    ' coming back with the back button.
                    My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = False
                    Me.Button_ignorer.Visible = False
                    My.Settings.ZENRETIX_SM_Assistant_Inscription_Avertissement = True
                End If
            Else
                Dim result = MsgBox("La réactualisation de votre inscription à ZENRETIX Total Care nous permettra d'adapter notre suivi client et notre assistance en fonction de l'évolution de l'utilisation que vous faites de notre application." + vbNewLine + vbNewLine + "Souhaitez-vous réellement ignorer la réactualisation de votre inscription au programme ZENRETIX Total Care?", CType(MsgBoxStyle.YesNo + MsgBoxStyle.Question, MsgBoxStyle), "Mise à jour d'inscription au programme ZENRETIX Total Care")
                If result = vbNo Then
                    My.Settings.ZENRETIX_SM_Assistant_Inscription_Avertissement = True
                Else
                    Me.TabControl1.SelectedIndex = 3
                    If TaskbarManager.IsPlatformSupported Then
                        Me.ProgressBar1.Value = 80
                        TaskbarManager.Instance.SetProgressValue(Me.ProgressBar1.Value, 100, Me.Handle)
                    End If
                    My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = False
                    Me.Button_ignorer.Visible = False
                    My.Settings.ZENRETIX_SM_Assistant_Inscription_Avertissement = True
                    ' "2" makes the closing report state "Actualisation ignorée". Only this
                    ' existing-registration branch sets it. The direct skip below leaves the field
                    ' as it was.
                    actualisation_inscription_ZENRETIX_Total_Care = "2"
                End If
            End If
        Else
            ' The warning was already shown, or a send already failed, so the skip happens at once
            ' with the same progress and flag changes as the confirmed path.
            Me.TabControl1.SelectedIndex = 3
            If TaskbarManager.IsPlatformSupported Then
                Me.ProgressBar1.Value = 80
                TaskbarManager.Instance.SetProgressValue(Me.ProgressBar1.Value, 100, Me.Handle)
            End If
            My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = False
            Me.Button_ignorer.Visible = False
        End If
    End Sub

    Private Sub TextBox_nom_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox_nom.TextChanged
        ' Each registration-field handler below raises this same setting, and none of them clears
        ' it. It is also raised when Suivant fills these fields from stored values on entering tab
        ' 2, because setting Text or Checked in code fires these events.
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub

    Private Sub TextBox_prenom_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox_prenom.TextChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub

    Private Sub TextBox_mail_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox_mail.TextChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub

    Private Sub ComboBox_version_windows_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox_version_windows.SelectedIndexChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton3.CheckedChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton4.CheckedChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton5.CheckedChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton1.CheckedChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton2.CheckedChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub

    Private Sub ComboBox_Vousetnous_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox_Vousetnous.SelectedIndexChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub

    Private Sub TextBox_vousnous_plus_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox_vousnous_plus.TextChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub

    Private Sub PictureBox_son_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox_son.Click
        ' The play_music setting records whether the welcome sound is playing, so each click
        ' alternates between play and stop and swaps the icon to match. Background mode plays
        ' asynchronously, and Audio.Stop in the Fermer branch also ends it.
        If My.Settings.ZENRETIX_SM_Assistant_play_music = False Then
            My.Computer.Audio.Play(My.Resources.Welcome, AudioPlayMode.Background)
            Me.PictureBox_son.Image = My.Resources.son_OK
            My.Settings.ZENRETIX_SM_Assistant_play_music = True
        Else
            My.Computer.Audio.Stop()
            Me.PictureBox_son.Image = My.Resources.son_NON
            My.Settings.ZENRETIX_SM_Assistant_play_music = False
        End If
    End Sub

    Private Sub nouveautes_Click(sender As System.Object, e As System.EventArgs) Handles nouveautes.Click
        ' Introduction_Tour is used through its default instance. Repeated clicks show the same
        ' form rather than new ones.
        Introduction_Tour.Show()
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        ' Typing the fifth character moves focus to the next key box, and the last box moves it to
        ' the activation button. Only a length of exactly 5 triggers the move, so text pasted at
        ' another length leaves the focus where it is.
        If Len(Me.TextBox1.Text) = 5 Then
            Me.TextBox2.Focus()
        End If
    End Sub
    Private Sub TextBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox2.TextChanged
        If Len(Me.TextBox2.Text) = 5 Then
            Me.TextBox3.Focus()
        End If
    End Sub
    Private Sub TextBox3_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox3.TextChanged
        If Len(Me.TextBox3.Text) = 5 Then
            Me.TextBox4.Focus()
        End If
    End Sub
    Private Sub TextBox4_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox4.TextChanged
        If Len(Me.TextBox4.Text) = 5 Then
            Me.TextBox5.Focus()
        End If
    End Sub
    Private Sub TextBox5_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox5.TextChanged
        If Len(Me.TextBox5.Text) = 5 Then
            Me.Button_activation.Focus()
        End If
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Starts the welcome sound, hides the Flash control and stops the timer, so this runs
        ' once. Setting play_music to True means the next click on the sound picture stops the
        ' sound.
        My.Computer.Audio.Play(My.Resources.Welcome, AudioPlayMode.Background)
        My.Settings.ZENRETIX_SM_Assistant_play_music = True
        Me.AxShockwaveFlash1.Visible = False
        Timer1.Stop()
    End Sub
End Class
