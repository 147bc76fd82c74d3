' Handles every click on the wizard's Suivant button. Each click moves a first-run setup form one
' tab forward, through tabs 0 to 4, and the click after the last tab mails a report and opens the
' main window. A click first does any work tied to the current tab: default preferences on tab 3,
' the already-activated key on tab 0, and the registration mail on tab 2. Then a single If/ElseIf
' chain moves SelectedIndex forward by one and updates the progress bar. Clicks and the final step
' share state through My.Settings flags and the string field that records the registration case.
' The close step reads that field to choose the report body.
Imports Microsoft.Win32
Imports Microsoft.WindowsAPICodePack
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports Microsoft.WindowsAPICodePack.Shell
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports System.Net
Imports System.Net.Mail

Partial Public Class Bienvenue
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Suivant drives the whole wizard. The blocks below run in order on every click. The
    ''' tab-specific work (activation, registration, defaults) must run before the navigation chain
    ''' near the end, because that chain changes SelectedIndex.
    ''' </summary>
    Private Sub Suivant_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Suivant_Button.Click
        ' The button text becomes "Fermer" only when the chain at the end moves from tab 3 to tab
        ' 4. So this branch runs on the first click made after the last tab is shown.
        If Suivant_Button.Text = "Fermer" Then
            '-----------FIN
            fenetre1.temps_affichage_infobulle.Enabled = True
            ' fenetre1's tooltip timer gets 3000 ms, which is 3 seconds. It is set up before
            ' fenetre1 is shown at the end of this branch.
            fenetre1.temps_affichage_infobulle.Interval = 3000
            ProgressBar1.Enabled = False
            If TaskbarManager.IsPlatformSupported Then
                ' NoProgress removes the taskbar progress, which the chain set to 100 when it
                ' reached the last tab.
                TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.NoProgress, Me.Handle)
            End If
            My.Computer.Audio.Stop()
            'Arrêt de la lecture du son de fermeture
            Me.Cursor = Cursors.WaitCursor
            ' Holds "Oui" or "Non" from the stored e-mailing choice, for the report bodies below.
            ' If reading the setting throws, the value stays Nothing, and VB's & operator turns it
            ' into an empty field in the report.
            Dim Decision_e_mailing As String = Nothing
            Try
                If My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling = False Then
                    Decision_e_mailing = "Non"
                Else
                    Decision_e_mailing = "Oui"
                End If
            Catch ex As Exception

            End Try
            ' The patch flag chooses between two reports: a patch report and a full-installation
            ' report. They have the same shape. They differ in subject, recipient display name and
            ' installation-type labels, and in whether the line about reading the settings file is
            ' present.
            If My.Settings.ZENRETIX_SM_Correctif_en_installation = True Then
                '-------- Rapport d'installation (CORRECTIF) ---------
                Dim VDate As Date = Date.Today
                Dim VHeure = TimeOfDay
                Dim JourHeure As String = Nothing
                ' Date.Today carries midnight and TimeOfDay carries a default date, so each one
                ' gives only its formatted half. The result is the current culture's short date
                ' pattern, one space, then its long time pattern. It is shown as the installation
                ' time.
                JourHeure = VDate.ToString("d") & " " & VHeure.ToString("T")
                'mise en variable de l'heure et la date
                Dim Rapport_d_installation_correctif As New MailMessage
                ' Any exception, from an address, the body or the SMTP send, goes to the Catch.
                ' The report is then dropped without a message and the close continues.
                Try
                    With Rapport_d_installation_correctif
                        .Subject = "Rapport d'installation (Correctif)"
                        .From = New System.Net.Mail.MailAddress("expediteur@editeur.example")
                        ' The body depends on two things. First, whether the registration setting
                        ' is True. Second, when it is, which of "1", "2" or "3" is in the
                        ' registration-case field. "3" is set on tab 2 in this method; "1" and "2"
                        ' are not set here.
                        If My.Settings.ZENRETIX_Total_Care_Inscription = True Then
                            If actualisation_inscription_ZENRETIX_Total_Care = "1" Then 'Cas 1
                                Dim VDate2 As Date = Now
                                Dim JourHeure2 As String = Nothing
                                ' The "o" round-trip format gives an ISO 8601 timestamp with
                                ' fractional seconds and offset. It is used as the "ID
                                ' utilisateur". It is taken from Now when the body is built, not
                                ' from JourHeure above.
                                JourHeure2 = VDate2.ToString("o")
                                ' In the patch branch, only case "1" labels the installation type
                                ' "Correctif/Mise à jour"; the others say "Upgrade". The patch
                                ' name joins "KB", the first update setting, a literal "0" and the
                                ' second setting. For example, values 3 and 12 give "KB3012".
                                Rapport_d_installation_correctif.Body = "RAPPORT D'INSTALLATION DE ZENRETIX SURVEILLANCE METEOROLOGIQUE:" & vbCrLf & vbCrLf & "ID utilisateur: " & JourHeure2 & vbCrLf & vbCrLf & "Type d'installation: Correctif/Mise à jour" & vbCrLf & "Nom du correctif: KB" & My.Settings.ZENRETIX_Update_Autorisation_Update & "0" & My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour & vbCrLf & "Date et heure d'installation: " & JourHeure & vbCrLf & vbCrLf & "Fichier 'settings.sms' détecté: " & My.Settings.ZENRETIX_SM_Présence_fichier_settings & vbCrLf & "Lecture du fichier 'settings.sms' effectuée: " & My.Settings.ZENRETIX_SM_Lecture_préférence_effectuée & vbCrLf & "Assistant de Bienvenue: Oui" & vbCrLf & "Version de l'application installée: " & String.Format("{0}", My.Application.Info.Version.ToString()) & vbCrLf & "Version de Windows utilisée: " & getVersion() & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS CLE PRODUIT:" & vbCrLf & vbCrLf & "Clé produit: " & My.Settings.ZENRETIX_SM_Licence_utilisation & vbCrLf & "Activation clé produit: " & My.Settings.ZENRETIX_SM_Activation_effectuée_installation & vbCrLf & "Clé entreprise: " & My.Settings.ZENRETIX_SM_Clé_entreprise & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS ZENRETIX TOTALCARE:" & vbCrLf & vbCrLf & "Type d'inscription: Actualisation" & vbCrLf & "Nom: " & My.Settings.ZENRETIX_Total_Care_Enregistrement_nom & vbCrLf & "Prénom: " & My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom & vbCrLf & "Adresse e-mail: " & My.Settings.ZENRETIX_Total_Care_Enregistrement_mail & vbCrLf & "Version de Windows utilisée: " & My.Settings.ZENRETIX_Total_Care_Version_windows & vbCrLf & "Optique d'utilisation: " & My.Settings.ZENRETIX_Total_Care_Optique_utilisation & vbCrLf & "Autorisation e-mailing: " & Decision_e_mailing & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS CLIENT COMPLEMENTAIRES:" & vbCrLf & vbCrLf & "Version de l'application: " & String.Format("{0}", My.Application.Info.Version.ToString()) & vbCrLf & vbCrLf & "Envoyé par: [ " & My.Settings.ZENRETIX_Total_Care_Enregistrement_mail & " ]" & vbCrLf & "Clé produit enregistrée: [ " & My.Settings.ZENRETIX_SM_Licence_utilisation & " ]" & vbCrLf & "Adresse IP: [ " & SourceIP & " ]"
                            ElseIf actualisation_inscription_ZENRETIX_Total_Care = "2" Then ' Cas 2 (Ignorée)
                                Dim VDate2 As Date = Now
                                Dim JourHeure2 As String = Nothing
                                JourHeure2 = VDate2.ToString("o")
                                ' Case "2" has the same fields as case "1". The installation type
                                ' reads "Upgrade" and the registration type reads "Actualisation
                                ' ignorée".
                                Rapport_d_installation_correctif.Body = "RAPPORT D'INSTALLATION DE ZENRETIX SURVEILLANCE METEOROLOGIQUE:" & vbCrLf & vbCrLf & "ID utilisateur: " & JourHeure2 & vbCrLf & vbCrLf & "Type d'installation: Upgrade" & vbCrLf & "Nom du correctif: KB" & My.Settings.ZENRETIX_Update_Autorisation_Update & "0" & My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour & vbCrLf & "Date et heure d'installation: " & JourHeure & vbCrLf & vbCrLf & "Fichier 'settings.sms' détecté: " & My.Settings.ZENRETIX_SM_Présence_fichier_settings & vbCrLf & "Lecture du fichier 'settings.sms' effectuée: " & My.Settings.ZENRETIX_SM_Lecture_préférence_effectuée & vbCrLf & "Assistant de Bienvenue: Oui" & vbCrLf & "Version de l'application installée: " & String.Format("{0}", My.Application.Info.Version.ToString()) & vbCrLf & "Version de Windows utilisée: " & getVersion() & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS CLE PRODUIT:" & vbCrLf & vbCrLf & "Clé produit: " & My.Settings.ZENRETIX_SM_Licence_utilisation & vbCrLf & "Activation clé produit: " & My.Settings.ZENRETIX_SM_Activation_effectuée_installation & vbCrLf & "Clé entreprise: " & My.Settings.ZENRETIX_SM_Clé_entreprise & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS ZENRETIX TOTALCARE:" & vbCrLf & vbCrLf & "Type d'inscription: Actualisation ignorée" & vbCrLf & "Nom: " & My.Settings.ZENRETIX_Total_Care_Enregistrement_nom & vbCrLf & "Prénom: " & My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom & vbCrLf & "Adresse e-mail: " & My.Settings.ZENRETIX_Total_Care_Enregistrement_mail & vbCrLf & "Version de Windows utilisée: " & My.Settings.ZENRETIX_Total_Care_Version_windows & vbCrLf & "Optique d'utilisation: " & My.Settings.ZENRETIX_Total_Care_Optique_utilisation & vbCrLf & "Autorisation e-mailing: " & Decision_e_mailing & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS CLIENT COMPLEMENTAIRES:" & vbCrLf & vbCrLf & "Version de l'application: " & String.Format("{0}", My.Application.Info.Version.ToString()) & vbCrLf & vbCrLf & "Envoyé par: [ " & My.Settings.ZENRETIX_Total_Care_Enregistrement_mail & " ]" & vbCrLf & "Clé produit enregistrée: [ " & My.Settings.ZENRETIX_SM_Licence_utilisation & " ]" & vbCrLf & "Adresse IP: [ " & SourceIP & " ]"
                            ElseIf actualisation_inscription_ZENRETIX_Total_Care = "3" Then 'Cas3
                                Dim VDate2 As Date = Now
                                Dim JourHeure2 As String = Nothing
                                JourHeure2 = VDate2.ToString("o")
                                ' Case "3" differs from case "2" only in the registration type,
                                ' which reads "Actualisation". Tab 2 sets this case when the user
                                ' was already registered before this run.
                                Rapport_d_installation_correctif.Body = "RAPPORT D'INSTALLATION DE ZENRETIX SURVEILLANCE METEOROLOGIQUE:" & vbCrLf & vbCrLf & "ID utilisateur: " & JourHeure2 & vbCrLf & vbCrLf & "Type d'installation: Upgrade" & vbCrLf & "Nom du correctif: KB" & My.Settings.ZENRETIX_Update_Autorisation_Update & "0" & My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour & vbCrLf & "Date et heure d'installation: " & JourHeure & vbCrLf & vbCrLf & "Fichier 'settings.sms' détecté: " & My.Settings.ZENRETIX_SM_Présence_fichier_settings & vbCrLf & "Lecture du fichier 'settings.sms' effectuée: " & My.Settings.ZENRETIX_SM_Lecture_préférence_effectuée & vbCrLf & "Assistant de Bienvenue: Oui" & vbCrLf & "Version de l'application installée: " & String.Format("{0}", My.Application.Info.Version.ToString()) & vbCrLf & "Version de Windows utilisée: " & getVersion() & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS CLE PRODUIT:" & vbCrLf & vbCrLf & "Clé produit: " & My.Settings.ZENRETIX_SM_Licence_utilisation & vbCrLf & "Activation clé produit: " & My.Settings.ZENRETIX_SM_Activation_effectuée_installation & vbCrLf & "Clé entreprise: " & My.Settings.ZENRETIX_SM_Clé_entreprise & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS ZENRETIX TOTALCARE:" & vbCrLf & vbCrLf & "Type d'inscription: Actualisation" & vbCrLf & "Nom: " & My.Settings.ZENRETIX_Total_Care_Enregistrement_nom & vbCrLf & "Prénom: " & My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom & vbCrLf & "Adresse e-mail: " & My.Settings.ZENRETIX_Total_Care_Enregistrement_mail & vbCrLf & "Version de Windows utilisée: " & My.Settings.ZENRETIX_Total_Care_Version_windows & vbCrLf & "Optique d'utilisation: " & My.Settings.ZENRETIX_Total_Care_Optique_utilisation & vbCrLf & "Autorisation e-mailing: " & Decision_e_mailing & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS CLIENT COMPLEMENTAIRES:" & vbCrLf & vbCrLf & "Version de l'application: " & String.Format("{0}", My.Application.Info.Version.ToString()) & vbCrLf & vbCrLf & "Envoyé par: [ " & My.Settings.ZENRETIX_Total_Care_Enregistrement_mail & " ]" & vbCrLf & "Clé produit enregistrée: [ " & My.Settings.ZENRETIX_SM_Licence_utilisation & " ]" & vbCrLf & "Adresse IP: [ " & SourceIP & " ]"
                                'Vous avez une nouvelle mise à jour (UPGRADE) concernant votre inscription, ainsi tous les informations du précédent logiciel sont tranférés.
                            Else
                                ' Any other value of the registration-case field, Nothing
                                ' included, gets the full-registration body, as long as the
                                ' registration setting is True.
                                Dim VDate2 As Date = Now
                                Dim JourHeure2 As String = Nothing
                                JourHeure2 = VDate2.ToString("o")
                                ' Only the full-registration body adds the "A connu(e) EvroZa
                                ' depuis" line from the two Connu_de settings.
                                Rapport_d_installation_correctif.Body = "RAPPORT D'INSTALLATION DE ZENRETIX SURVEILLANCE METEOROLOGIQUE:" & vbCrLf & vbCrLf & "ID utilisateur: " & JourHeure2 & vbCrLf & vbCrLf & "Type d'installation: Upgrade" & vbCrLf & "Nom du correctif: KB" & My.Settings.ZENRETIX_Update_Autorisation_Update & "0" & My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour & vbCrLf & "Date et heure d'installation: " & JourHeure & vbCrLf & vbCrLf & "Fichier 'settings.sms' détecté: " & My.Settings.ZENRETIX_SM_Présence_fichier_settings & vbCrLf & "Lecture du fichier 'settings.sms' effectuée: " & My.Settings.ZENRETIX_SM_Lecture_préférence_effectuée & vbCrLf & "Assistant de Bienvenue: Oui" & vbCrLf & "Version de l'application installée: " & String.Format("{0}", My.Application.Info.Version.ToString()) & vbCrLf & "Version de Windows utilisée: " & getVersion() & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS CLE PRODUIT:" & vbCrLf & vbCrLf & "Clé produit: " & My.Settings.ZENRETIX_SM_Licence_utilisation & vbCrLf & "Activation clé produit: " & My.Settings.ZENRETIX_SM_Activation_effectuée_installation & vbCrLf & "Clé entreprise: " & My.Settings.ZENRETIX_SM_Clé_entreprise & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS ZENRETIX TOTALCARE:" & vbCrLf & vbCrLf & "Type d'inscription: Inscription compléte" & vbCrLf & "Nom: " & My.Settings.ZENRETIX_Total_Care_Enregistrement_nom & vbCrLf & "Prénom: " & My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom & vbCrLf & "Adresse e-mail: " & My.Settings.ZENRETIX_Total_Care_Enregistrement_mail & vbCrLf & "Version de Windows utilisée: " & My.Settings.ZENRETIX_Total_Care_Version_windows & vbCrLf & "Optique d'utilisation: " & My.Settings.ZENRETIX_Total_Care_Optique_utilisation & vbCrLf & "Autorisation e-mailing: " & Decision_e_mailing & vbCrLf & "A connu(e) EvroZa depuis: " & My.Settings.ZENRETIX_Total_Care_Connu_de & " >Plus précisément: " & My.Settings.ZENRETIX_Total_Care_Connu_de_précisément & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS CLIENT COMPLEMENTAIRES:" & vbCrLf & vbCrLf & "Version de l'application: " & String.Format("{0}", My.Application.Info.Version.ToString()) & vbCrLf & vbCrLf & "Envoyé par: [ " & My.Settings.ZENRETIX_Total_Care_Enregistrement_mail & " ]" & vbCrLf & "Clé produit enregistrée: [ " & My.Settings.ZENRETIX_SM_Licence_utilisation & " ]" & vbCrLf & "Adresse IP: [ " & SourceIP & " ]"
                            End If
                        Else
                            ' With no registration, every personal field is replaced by fixed "ND"
                            ' text. Only the key fields, versions and SourceIP keep real values.
                            Dim VDate2 As Date = Now
                            Dim JourHeure2 As String = Nothing
                            JourHeure2 = VDate2.ToString("o")
                            Rapport_d_installation_correctif.Body = "RAPPORT D'INSTALLATION DE ZENRETIX SURVEILLANCE METEOROLOGIQUE:" & vbCrLf & vbCrLf & "ID utilisateur: " & JourHeure2 & vbCrLf & vbCrLf & "Type d'installation: Upgrade" & vbCrLf & "Nom du correctif: KB" & My.Settings.ZENRETIX_Update_Autorisation_Update & "0" & My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour & vbCrLf & "Date et heure d'installation: " & JourHeure & vbCrLf & vbCrLf & "Fichier 'settings.sms' détecté: " & My.Settings.ZENRETIX_SM_Présence_fichier_settings & vbCrLf & "Lecture du fichier 'settings.sms' effectuée: " & My.Settings.ZENRETIX_SM_Lecture_préférence_effectuée & vbCrLf & "Assistant de Bienvenue: Oui" & vbCrLf & "Version de l'application installée: " & String.Format("{0}", My.Application.Info.Version.ToString()) & vbCrLf & "Version de Windows utilisée: " & getVersion() & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS CLE PRODUIT:" & vbCrLf & vbCrLf & "Clé produit: " & My.Settings.ZENRETIX_SM_Licence_utilisation & vbCrLf & "Activation clé produit: " & My.Settings.ZENRETIX_SM_Activation_effectuée_installation & vbCrLf & "Clé entreprise: " & My.Settings.ZENRETIX_SM_Clé_entreprise & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS ZENRETIX TOTALCARE:" & vbCrLf & vbCrLf & "Type d'inscription: Aucune" & vbCrLf & "Nom: ND (Aucune inscription à ZENRETIX TotalCare)" & vbCrLf & "Prénom: ND (Aucune inscription à ZENRETIX TotalCare)" & vbCrLf & "Adresse e-mail: ND (Aucune inscription à ZENRETIX TotalCare)" & vbCrLf & "Version de Windows utilisée: ND (Aucune inscription)" & vbCrLf & "Optique d'utilisation: ND (Aucune inscription)" & vbCrLf & "Autorisation e-mailing: ND (Aucune inscription)" & vbCrLf & "A connu(e) EvroZa depuis: ND (Aucune inscription) >Plus précisément: ND (Aucune inscription)" & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS CLIENT COMPLEMENTAIRES:" & vbCrLf & vbCrLf & "Version de l'application: " & String.Format("{0}", My.Application.Info.Version.ToString()) & vbCrLf & vbCrLf & "Envoyé par: [ ND (Aucune inscription) ]" & vbCrLf & "Clé produit enregistrée: [ " & My.Settings.ZENRETIX_SM_Licence_utilisation & " ]" & vbCrLf & "Adresse IP: [ " & SourceIP & " ]"
                        End If
                        'remplissage de l'objet
                        .To.Add(New System.Net.Mail.MailAddress("support@editeur.example", "Rapport d'installation (Correctif)"))
                        ' The server name comes from a setting and the port is fixed at 587. The
                        ' same client setup is repeated for every mail in this method.
                        Dim SmtpMail As New SmtpClient(My.Settings.ZENRETIX_SM_Serveur_SMTP, 587)
                        ' With EnableSsl, SmtpClient issues STARTTLS on the plain connection
                        ' before it sends the credentials and the message.
                        SmtpMail.EnableSsl = True  'N'oubliez pas cette ligne sinon ça ne fonctionne pas
                        SmtpMail.Credentials = New NetworkCredential("expediteur@editeur.example", "<MOT_DE_PASSE_SMTP>")
                        ' Send is synchronous, so the UI thread waits here until the server
                        ' accepts the message or an exception is thrown. The wait cursor set above
                        ' covers that time.
                        SmtpMail.Send(Rapport_d_installation_correctif)
                    End With
                Catch ex As Exception
                    ' The cursor goes back to the arrow only on failure. On success it stays a
                    ' wait cursor until the form closes below.
                    Me.Cursor = Cursors.Arrow
                End Try
            Else
                '-------- Rapport d'installation (INSTALLATION) ---------
                Dim VDate As Date = Date.Today
                Dim VHeure = TimeOfDay
                Dim JourHeure As String = Nothing
                ' Built the same way as in the patch branch: today's short date and the current
                ' long time, joined by one space.
                JourHeure = VDate.ToString("d") & " " & VHeure.ToString("T")
                'mise en variable de l'heure et la date
                Dim Rapport_d_installation_installation As New MailMessage
                ' As in the patch branch, any failure while building or sending drops the report
                ' silently and lets the close go on.
                Try
                    With Rapport_d_installation_installation
                        .Subject = "Rapport d'installation (Installation)"
                        .From = New System.Net.Mail.MailAddress("expediteur@editeur.example")
                        ' Unlike the patch branch, the installation report treats "1" and "3"
                        ' alike. "2" and an unset value fall through to the full-registration
                        ' body.
                        If My.Settings.ZENRETIX_Total_Care_Inscription = True Then
                            ' As in the patch branch, "1" and a "3" set on tab 2 are reported as
                            ' an update.
                            If actualisation_inscription_ZENRETIX_Total_Care = "1" Or actualisation_inscription_ZENRETIX_Total_Care = "3" Then 'Cas 1 
                                Dim VDate2 As Date = Now
                                Dim JourHeure2 As String = Nothing
                                ' A separate round-trip timestamp used as the report's user ID,
                                ' taken when this body is built.
                                JourHeure2 = VDate2.ToString("o")
                                ' The installation bodies leave out the line about reading the
                                ' settings file. Every installation body labels the type
                                ' "Installation compléte", whatever the registration case.
                                Rapport_d_installation_installation.Body = "RAPPORT D'INSTALLATION DE ZENRETIX SURVEILLANCE METEOROLOGIQUE:" & vbCrLf & vbCrLf & "ID utilisateur: " & JourHeure2 & vbCrLf & vbCrLf & "Type d'installation: Installation compléte" & vbCrLf & "Nom du correctif: KB" & My.Settings.ZENRETIX_Update_Autorisation_Update & "0" & My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour & vbCrLf & "Date et heure d'installation: " & JourHeure & vbCrLf & vbCrLf & "Fichier 'settings.sms' détecté: " & My.Settings.ZENRETIX_SM_Présence_fichier_settings & vbCrLf & "Assistant de Bienvenue: Oui" & vbCrLf & "Version de l'application installée: " & String.Format("{0}", My.Application.Info.Version.ToString()) & vbCrLf & "Version de Windows utilisée: " & getVersion() & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS CLE PRODUIT:" & vbCrLf & vbCrLf & "Clé produit: " & My.Settings.ZENRETIX_SM_Licence_utilisation & vbCrLf & "Activation clé produit: " & My.Settings.ZENRETIX_SM_Activation_effectuée_installation & vbCrLf & "Clé entreprise: " & My.Settings.ZENRETIX_SM_Clé_entreprise & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS ZENRETIX TOTALCARE:" & vbCrLf & vbCrLf & "Type d'inscription: Actualisation" & vbCrLf & "Nom: " & My.Settings.ZENRETIX_Total_Care_Enregistrement_nom & vbCrLf & "Prénom: " & My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom & vbCrLf & "Adresse e-mail: " & My.Settings.ZENRETIX_Total_Care_Enregistrement_mail & vbCrLf & "Version de Windows utilisée: " & My.Settings.ZENRETIX_Total_Care_Version_windows & vbCrLf & "Optique d'utilisation: " & My.Settings.ZENRETIX_Total_Care_Optique_utilisation & vbCrLf & "Autorisation e-mailing: " & Decision_e_mailing & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS CLIENT COMPLEMENTAIRES:" & vbCrLf & vbCrLf & "Version de l'application: " & String.Format("{0}", My.Application.Info.Version.ToString()) & vbCrLf & vbCrLf & "Envoyé par: [ " & My.Settings.ZENRETIX_Total_Care_Enregistrement_mail & " ]" & vbCrLf & "Clé produit enregistrée: [ " & My.Settings.ZENRETIX_SM_Licence_utilisation & " ]" & vbCrLf & "Adresse IP: [ " & SourceIP & " ]"
                            Else
                                ' Reached when the registration setting is True but the
                                ' registration-case field holds neither "1" nor "3". This includes
                                ' "2", which in the patch branch gets its own "Actualisation
                                ' ignorée" text.
                                Dim VDate2 As Date = Now
                                Dim JourHeure2 As String = Nothing
                                JourHeure2 = VDate2.ToString("o")
                                Rapport_d_installation_installation.Body = "RAPPORT D'INSTALLATION DE ZENRETIX SURVEILLANCE METEOROLOGIQUE:" & vbCrLf & vbCrLf & "ID utilisateur: " & JourHeure2 & vbCrLf & vbCrLf & "Type d'installation: Installation compléte" & vbCrLf & "Nom du correctif: KB" & My.Settings.ZENRETIX_Update_Autorisation_Update & "0" & My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour & vbCrLf & "Date et heure d'installation: " & JourHeure & vbCrLf & vbCrLf & "Fichier 'settings.sms' détecté: " & My.Settings.ZENRETIX_SM_Présence_fichier_settings & vbCrLf & "Assistant de Bienvenue: Oui" & vbCrLf & "Version de l'application installée: " & String.Format("{0}", My.Application.Info.Version.ToString()) & vbCrLf & "Version de Windows utilisée: " & getVersion() & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS CLE PRODUIT:" & vbCrLf & vbCrLf & "Clé produit: " & My.Settings.ZENRETIX_SM_Licence_utilisation & vbCrLf & "Activation clé produit: " & My.Settings.ZENRETIX_SM_Activation_effectuée_installation & vbCrLf & "Clé entreprise: " & My.Settings.ZENRETIX_SM_Clé_entreprise & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS ZENRETIX TOTALCARE:" & vbCrLf & vbCrLf & "Type d'inscription: Inscription compléte" & vbCrLf & "Nom: " & My.Settings.ZENRETIX_Total_Care_Enregistrement_nom & vbCrLf & "Prénom: " & My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom & vbCrLf & "Adresse e-mail: " & My.Settings.ZENRETIX_Total_Care_Enregistrement_mail & vbCrLf & "Version de Windows utilisée: " & My.Settings.ZENRETIX_Total_Care_Version_windows & vbCrLf & "Optique d'utilisation: " & My.Settings.ZENRETIX_Total_Care_Optique_utilisation & vbCrLf & "Autorisation e-mailing: " & Decision_e_mailing & vbCrLf & "A connu(e) EvroZa depuis: " & My.Settings.ZENRETIX_Total_Care_Connu_de & " >Plus précisément: " & My.Settings.ZENRETIX_Total_Care_Connu_de_précisément & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS CLIENT COMPLEMENTAIRES:" & vbCrLf & vbCrLf & "Version de l'application: " & String.Format("{0}", My.Application.Info.Version.ToString()) & vbCrLf & vbCrLf & "Envoyé par: [ " & My.Settings.ZENRETIX_Total_Care_Enregistrement_mail & " ]" & vbCrLf & "Clé produit enregistrée: [ " & My.Settings.ZENRETIX_SM_Licence_utilisation & " ]" & vbCrLf & "Adresse IP: [ " & SourceIP & " ]"
                            End If
                        Else
                            ' With no registration, this body matches the patch branch's, except
                            ' that the name, first name and e-mail fields use the shorter "ND
                            ' (Aucune inscription)" text.
                            Dim VDate2 As Date = Now
                            Dim JourHeure2 As String = Nothing
                            JourHeure2 = VDate2.ToString("o")
                            Rapport_d_installation_installation.Body = "RAPPORT D'INSTALLATION DE ZENRETIX SURVEILLANCE METEOROLOGIQUE:" & vbCrLf & vbCrLf & "ID utilisateur: " & JourHeure2 & vbCrLf & vbCrLf & "Type d'installation: Installation compléte" & vbCrLf & "Nom du correctif: KB" & My.Settings.ZENRETIX_Update_Autorisation_Update & "0" & My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour & vbCrLf & "Date et heure d'installation: " & JourHeure & vbCrLf & vbCrLf & "Fichier 'settings.sms' détecté: " & My.Settings.ZENRETIX_SM_Présence_fichier_settings & vbCrLf & "Assistant de Bienvenue: Oui" & vbCrLf & "Version de l'application installée: " & String.Format("{0}", My.Application.Info.Version.ToString()) & vbCrLf & "Version de Windows utilisée: " & getVersion() & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS CLE PRODUIT:" & vbCrLf & vbCrLf & "Clé produit: " & My.Settings.ZENRETIX_SM_Licence_utilisation & vbCrLf & "Activation clé produit: " & My.Settings.ZENRETIX_SM_Activation_effectuée_installation & vbCrLf & "Clé entreprise: " & My.Settings.ZENRETIX_SM_Clé_entreprise & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS ZENRETIX TOTALCARE:" & vbCrLf & vbCrLf & "Type d'inscription: Aucune" & vbCrLf & "Nom: ND (Aucune inscription)" & vbCrLf & "Prénom: ND (Aucune inscription)" & vbCrLf & "Adresse e-mail: ND (Aucune inscription)" & vbCrLf & "Version de Windows utilisée: ND (Aucune inscription)" & vbCrLf & "Optique d'utilisation: ND (Aucune inscription)" & vbCrLf & "Autorisation e-mailing: ND (Aucune inscription)" & vbCrLf & "A connu(e) EvroZa depuis: ND (Aucune inscription) >Plus précisément: ND (Aucune inscription)" & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS CLIENT COMPLEMENTAIRES:" & vbCrLf & vbCrLf & "Version de l'application: " & String.Format("{0}", My.Application.Info.Version.ToString()) & vbCrLf & vbCrLf & "Envoyé par: [ ND (Aucune inscription) ]" & vbCrLf & "Clé produit enregistrée: [ " & My.Settings.ZENRETIX_SM_Licence_utilisation & " ]" & vbCrLf & "Adresse IP: [ " & SourceIP & " ]"
                        End If
                        'remplissage de l'objet
                        .To.Add(New System.Net.Mail.MailAddress("support@editeur.example", "Rapport d'installation (Installation)"))
                        ' Same server, port, STARTTLS and credentials as the patch report. Only
                        ' the subject and the recipient display name differ.
                        Dim SmtpMail As New SmtpClient(My.Settings.ZENRETIX_SM_Serveur_SMTP, 587)
                        SmtpMail.EnableSsl = True  'N'oubliez pas cette ligne sinon ça ne fonctionne pas
                        SmtpMail.Credentials = New NetworkCredential("expediteur@editeur.example", "<MOT_DE_PASSE_SMTP>")
                        SmtpMail.Send(Rapport_d_installation_installation)
                    End With
                Catch ex As Exception
                    Me.Cursor = Cursors.Arrow
                End Try
            End If
            ' The main window is shown before this form closes. The report send above has already
            ' finished or failed by this point.
            fenetre1.Show()
            verif = "1"
            ' These three flags are cleared and saved together, so the next start of the
            ' application reads all of them as False.
            My.Settings.ZENRETIX_SM_1er_demarrage = False
            My.Settings.ZENRETIX_SM_Finalisation_MAJ = False
            My.Settings.ZENRETIX_SM_Finalisation_ecran_accueil = False
            My.Settings.Save()
            ' Close does not end this method, so the blocks below still run. SelectedIndex is 4
            ' here, and none of them tests 4, so nothing more happens on this click.
            Me.Close() 'Atteinte du dernier onglet
        End If
        ' On tab 3, a checked oui_check leaves every preference as it is. Unchecked, a fixed set
        ' of defaults is written and the preference file is replaced from the bundled copy. This
        ' runs before the chain moves on to tab 4.
        If TabControl1.SelectedIndex = 3 Then
            If Me.oui_check.Checked = True Then
            Else
                '-----------FIN
                My.Settings.Interval_Timer = 900000
                My.Settings.Timer2_Enabled = 1
                My.Settings.ZENRETIX_SM_Autorisation_audio_play = True
                My.Settings.ZENRETIX_SM_Autorisation_notification_reactualisation = True
                My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = True
                My.Settings.TabControl1_SelectedIndex = 0
                My.Settings.ZENRETIX_SM_choix_logon = "Démarrage minimal"
                My.Settings.ZENRETIX_SM_choix_logoff = "Aucun son de fermeture"
                My.Settings.ZENRETIX_SM_choix_theme = "Thème Cloud (Version 6)"
                My.Settings.ZENRETIX_SM_Autorisation_affichage_infosbulles = True
                My.Settings.ZENRETIX_Total_Care_Ecriture_intuitive = True
                My.Settings.ZENRETIX_SmartNavigator_Application_thèmes = False 'Désactivation des thèmes par défaut
                My.Settings.ZENRETIX_SM_Gestion_arrêts_non_planifiés = True
                My.Settings.ZENRETIX_SmartBoost_Activation = True
                My.Settings.ZENRETIX_SM_Afficher_heure = True
                My.Settings.ZENRETIX_SM_Afficher_date = False
                My.Settings.ZENRETIX_SM_Autorisation_sirène_alerte = True
                My.Settings.ZENRETIX_SM_Autorisation_animation_alerte = True
                My.Settings.ZENRETIX_SM_Comparaison_cartes = False
                My.Settings.ZENRETIX_SM_Comparaison_choix_cartes1 = "Choisir une carte..."
                My.Settings.ZENRETIX_SM_Comparaison_choix_cartes2 = "Choisir une carte..."
                My.Settings.ZENRETIX_SM_Autorisation_actualisation_météo_ville = False
                My.Settings.ZENRETIX_RR_Sauvegarde_automatique = True
                ' Also 900000 ms, which is 15 minutes, for the automatic save delay.
                My.Settings.ZENRETIX_RR_Delai_sauvegarde_auto = 900000
                My.Settings.ZENRETIX_RR_lancement_bd_ouvrir = False
                ' The defaults are saved before the file work, so they stay even if the copy below
                ' fails.
                My.Settings.Save()
                Dim dossier = GetAppData()
                ' CreateDirectory does nothing when the folder already exists. It guarantees the
                ' target folder for the copy.
                System.IO.Directory.CreateDirectory(dossier)
                'Supprimer et copier le fichier de démarrage
                Try
                    ' File.Delete does nothing when the file is absent. Deleting first is needed
                    ' because File.Copy without overwrite throws when the target exists.
                    System.IO.File.Delete(dossier & "\settings.sms") 'Suppression fichier de préférence
                    System.IO.File.Copy(Application.StartupPath & "\Ressources\Sauvegarde\settings.sms", dossier & "\settings.sms")
                Catch ex As Exception
                    ' The error is only shown. The chain below still moves to tab 4.
                    MsgBox(ex.Message)
                End Try
            End If
            '-----------FIN
        End If
        ' On tab 0 with an activated key, the key inputs are locked and Suivant is enabled before
        ' the chain moves to tab 1. The chain disables Suivant only when the key is not activated,
        ' so the button stays usable.
        If TabControl1.SelectedIndex = 0 Then
            If My.Settings.ZENRETIX_SM_Clé_activation = True Then
                TextBox1.Enabled = False
                TextBox2.Enabled = False
                TextBox3.Enabled = False
                TextBox4.Enabled = False
                TextBox5.Enabled = False
                GroupBox1.Visible = False
                Label_activationOK.Visible = True
                Label_licenceOK_explications.Visible = True
                Label_activationOK.Text = "Déjà activée!"
                Label_licenceOK_explications.Text = "Votre clé produit est déjà activé. Nous vous en remercions." & vbCrLf & vbCrLf & "Pour continuer, cliquez sur Suivant."
                ' Shows final_verification and hides the activation button, so no second
                ' activation can be started from this state.
                final_verification.Visible = True
                Button_activation.Visible = False
                Suivant_Button.Enabled = True 'Déverouillage du bouton suivant
            End If
        End If
        ' Tab 2 is registration. All checks here happen before the chain below decides whether to
        ' leave the tab, which depends on ZENRETIX_SM_Assistant_Inscription_Erreur.
        If TabControl1.SelectedIndex = 2 Then
            ' The whole tab 2 block is skipped once a registration or update mail has succeeded,
            ' in this run or an earlier one, because the flag is persisted. After that, moving on
            ' depends only on the error flag.
            If My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Executee = False Then
                ' An unregistered user goes through field checks and a new registration mail. A
                ' registered user gets an update mail with no field checks.
                If My.Settings.ZENRETIX_Total_Care_Inscription = False Then
                    'Passage a l'inscription
                    Me.TextBox_nom.BackColor = Color.FromArgb(255, 255, 255)
                    Me.TextBox_prenom.BackColor = Color.FromArgb(255, 255, 255)
                    Me.TextBox_mail.BackColor = Color.FromArgb(255, 255, 255)
                    Me.TextBox_vousnous_plus.BackColor = Color.FromArgb(255, 255, 255)
                    Me.ComboBox_version_windows.BackColor = Color.FromArgb(255, 255, 255)
                    Me.ComboBox_Vousetnous.BackColor = Color.FromArgb(255, 255, 255)
                    ' MaskedTextBox1 and MaskedTextBox2 hold the text of the two choices for the
                    ' mail body. If no radio in a group is checked, the box keeps whatever text it
                    ' already had.
                    If Me.RadioButton1.Checked = True Then
                        MaskedTextBox1.Text = "Oui"
                    ElseIf Me.RadioButton2.Checked = True Then
                        MaskedTextBox1.Text = "Non"
                    End If
                    If Me.RadioButton3.Checked = True Then
                        MaskedTextBox2.Text = "Professionelle"
                    ElseIf Me.RadioButton4.Checked = True Then
                        MaskedTextBox2.Text = "Privée"
                    ElseIf Me.RadioButton5.Checked = True Then
                        MaskedTextBox2.Text = "Scolaire"
                    End If
                    'Vérification des données
                    If Me.TextBox_nom.Text = "" Then
                        MsgBox("Impossible de finaliser votre inscription. Tous les champs n'ont pas été remplis!" & vbCrLf & vbCrLf & "Veuillez entrer votre nom de famille.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                        Me.TextBox_nom.BackColor = Color.FromArgb(255, 102, 102)
                        My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = True
                    ElseIf Me.TextBox_prenom.Text = "" Then
                        MsgBox("Impossible de finaliser votre inscription. Tous les champs n'ont pas été remplis!" & vbCrLf & vbCrLf & "Veuillez entrer votre prénom.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                        Me.TextBox_prenom.BackColor = Color.FromArgb(255, 102, 102)
                        My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = True
                    ElseIf Me.TextBox_mail.Text = "" Then
                        MsgBox("Impossible de finaliser votre inscription. Tous les champs n'ont pas été remplis!" & vbCrLf & vbCrLf & "Veuillez entrer une adresse e-mail.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                        Me.TextBox_mail.BackColor = Color.FromArgb(255, 102, 102)
                        My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = True
                    ElseIf Me.TextBox_vousnous_plus.Text = "" Then
                        MsgBox("Impossible de finaliser votre inscription. Tous les champs n'ont pas été remplis!" & vbCrLf & vbCrLf & "Veuillez nous indiquer comment avez-vous connus EvroZa.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                        Me.TextBox_vousnous_plus.BackColor = Color.FromArgb(255, 102, 102)
                        My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = True
                    ElseIf Me.ComboBox_version_windows.Text = "Choisir dans la liste..." Then
                        MsgBox("Impossible de finaliser votre inscription. Tous les champs n'ont pas été remplis!" & vbCrLf & vbCrLf & "Veuillez choisir une version de Windows.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                        Me.ComboBox_version_windows.BackColor = Color.FromArgb(255, 102, 102)
                        My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = True
                    ElseIf Me.ComboBox_Vousetnous.Text = "Choisir dans la liste..." Then
                        MsgBox("Impossible de finaliser votre inscription. Tous les champs n'ont pas été remplis!" & vbCrLf & vbCrLf & "Veuillez nous indiquer comment avez-vous connus EvroZa.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                        Me.ComboBox_Vousetnous.BackColor = Color.FromArgb(255, 102, 102)
                        My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = True
                    Else
                        ' The wait cursor covers the synchronous send. It is reset after the Try
                        ' on both outcomes.
                        Me.Cursor = Cursors.WaitCursor
                        'Envoi du mail
                        Dim VDate2 As Date = Now
                        Dim JourHeure2 As String = Nothing
                        ' A round-trip timestamp of the send moment, put into the body as the
                        ' temporary user ID.
                        JourHeure2 = VDate2.ToString("o")
                        Dim message_utilisateur As New MailMessage
                        Try
                            'Préparation du mail
                            message_utilisateur.Subject = "Inscription à ZENRETIX Total Care"
                            ' The sender is the typed address. A string that MailAddress cannot
                            ' parse throws FormatException, which the Catch reports as a failed
                            ' send, and the message asks the user to check the address.
                            message_utilisateur.From = New System.Net.Mail.MailAddress(Me.TextBox_mail.Text)
                            message_utilisateur.Body = "INFORMATIONS CONCERNANT L'INSCRIPTION:" & vbCrLf & vbCrLf & "Nom: " & Me.TextBox_nom.Text & vbCrLf & "Prénom: " & Me.TextBox_prenom.Text & vbCrLf & "Version de Windows utilisée: " & Me.ComboBox_version_windows.Text & vbCrLf & "Optique d'utilisation: " & MaskedTextBox2.Text & vbCrLf & "Autorisation e-mailing: " & MaskedTextBox1.Text & vbCrLf & "A connu(e) EvroZa depuis: " & Me.ComboBox_Vousetnous.Text & " >Plus précisément: " & Me.TextBox_vousnous_plus.Text & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS CLIENT COMPLEMENTAIRES:" & vbCrLf & vbCrLf & "Version de l'application: " & String.Format("{0}", My.Application.Info.Version.ToString()) & vbCrLf & vbCrLf & "Envoyé par: [ " & Me.TextBox_mail.Text & " ]" & vbCrLf & "Clé produit enregistrée: [ " & My.Settings.ZENRETIX_SM_Licence_utilisation & " ]" & vbCrLf & "Adresse IP: [ " & SourceIP & " ]" & vbCrLf & "ID utilisateur temporaire: [ " & JourHeure2 & " ]" & vbCrLf & vbCrLf & "Inscription: Depuis écran de premier paramétrage" 'Ajout du corps de l'e-mail
                            message_utilisateur.To.Add(New System.Net.Mail.MailAddress("totalcare@editeur.example", "Inscription ZENRETIX Total Care"))
                            Dim SmtpMail As New SmtpClient(My.Settings.ZENRETIX_SM_Serveur_SMTP, 587)
                            SmtpMail.EnableSsl = True  'N'oubliez pas cette ligne sinon ça ne fonctionne pas
                            SmtpMail.Credentials = New NetworkCredential("expediteur@editeur.example", "<MOT_DE_PASSE_SMTP>")
                            ' The settings below are written only after Send returns. A failed
                            ' send leaves the stored registration data unchanged.
                            SmtpMail.Send(message_utilisateur)
                            'Sauvegarde des informations
                            My.Settings.ZENRETIX_Total_Care_Enregistrement_mail = Me.TextBox_mail.Text
                            My.Settings.ZENRETIX_Total_Care_Enregistrement_nom = TextBox_nom.Text
                            My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom = Me.TextBox_prenom.Text
                            My.Settings.ZENRETIX_Total_Care_Version_windows = ComboBox_version_windows.Text
                            My.Settings.ZENRETIX_Total_Care_Connu_de = ComboBox_Vousetnous.Text
                            My.Settings.ZENRETIX_Total_Care_Connu_de_précisément = TextBox_vousnous_plus.Text
                            ' E-mailing is stored as True only when RadioButton1 is checked. Any
                            ' other state, including no radio checked, stores False.
                            If Me.RadioButton1.Checked = True Then
                                My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling = True
                            Else
                                My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling = False
                            End If
                            'Sauvegarde de l'optique utilisation
                            If Me.RadioButton3.Checked = True Then
                                My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Professionelle"
                            ElseIf Me.RadioButton4.Checked = True Then
                                My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Privée"
                            ElseIf Me.RadioButton5.Checked = True Then
                                My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Scolaire"
                            End If
                            My.Settings.Save()
                            message_utilisateur.To.Clear()
                            message_utilisateur.Attachments.Clear()
                            Me.TextBox_prenom.BackColor = Color.FromArgb(255, 255, 255)
                            ' The registration flag and the done flag are set after the first Save
                            ' and persisted by the second one. The close step's report reads the
                            ' registration flag.
                            My.Settings.ZENRETIX_Total_Care_Inscription = True
                            My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Executee = True
                            ' Updates fenetre1 so its unsubscribe menu item and link text match a
                            ' registered user.
                            fenetre1.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Enabled = True
                            fenetre1.LinkLabel2.Text = "Modifier inscription à ZENRETIX Total Care..."
                            My.Settings.Save()
                            ' The error flag is cleared after the last Save. The chain reads this
                            ' in-memory False and moves to tab 3. The value is persisted by the
                            ' next Save, which the close step makes.
                            My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = False
                        Catch ex As Exception
                            'Arreter envoi mail
                            MsgBox("Impossible de finaliser votre inscription. Nous vous invitons à réessayez ultérieurement." & vbCrLf & vbCrLf & "Veuillez procéder à quelques vérifications avant de réessayer:" & vbCrLf & "- Vérifiez l'exactitude de l'adresse e-mail." & vbCrLf & "- Vérifiez que votre anti-virus ou votre pare-feu ne bloque pas l'application." & vbCrLf & vbCrLf & "Pour plus d'informations sur les procédures à suivre, consulter l'aide interactive.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                            message_utilisateur.To.Clear()
                            message_utilisateur.Attachments.Clear()
                            Me.TextBox_mail.BackColor = Color.FromArgb(255, 102, 102)
                            ' The error flag keeps the wizard on tab 2 after a failed send. The
                            ' warning flag lets Ignorer then skip the step without asking again.
                            My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = True
                            My.Settings.ZENRETIX_SM_Assistant_Inscription_Avertissement = True
                            Me.Cursor = Cursors.Arrow
                        End Try
                        ' Resets the cursor on both success and failure. The Catch has already
                        ' reset it once on failure.
                        Me.Cursor = Cursors.Arrow
                    End If
                Else
                    ' "3" is set on every click that reaches this path, before the send and
                    ' whatever its outcome. The close step therefore reports an update even when
                    ' this update mail failed.
                    actualisation_inscription_ZENRETIX_Total_Care = "3"
                    'Le cas ou vous étes déjà inscrit.
                    Me.TextBox_nom.BackColor = Color.FromArgb(255, 255, 255)
                    Me.TextBox_prenom.BackColor = Color.FromArgb(255, 255, 255)
                    Me.TextBox_mail.BackColor = Color.FromArgb(255, 255, 255)
                    Me.TextBox_vousnous_plus.BackColor = Color.FromArgb(255, 255, 255)
                    Me.ComboBox_version_windows.BackColor = Color.FromArgb(255, 255, 255)
                    Me.ComboBox_Vousetnous.BackColor = Color.FromArgb(255, 255, 255)
                    ' Same mapping of radio choices to the two text boxes as on the
                    ' new-registration path. A group with nothing checked keeps the box's old
                    ' text.
                    If Me.RadioButton1.Checked = True Then
                        MaskedTextBox1.Text = "Oui"
                    ElseIf Me.RadioButton2.Checked = True Then
                        MaskedTextBox1.Text = "Non"
                    End If
                    If Me.RadioButton3.Checked = True Then
                        MaskedTextBox2.Text = "Professionelle"
                    ElseIf Me.RadioButton4.Checked = True Then
                        MaskedTextBox2.Text = "Privée"
                    ElseIf Me.RadioButton5.Checked = True Then
                        MaskedTextBox2.Text = "Scolaire"
                    End If
                    If My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Executee = False Then
                        'Envoi du mail
                        Me.Cursor = Cursors.WaitCursor
                        Dim VDate2 As Date = Now
                        Dim JourHeure2 As String = Nothing
                        ' A timestamp of the update send, used as the temporary user ID in the
                        ' body.
                        JourHeure2 = VDate2.ToString("o")
                        Dim message_utilisateur As New MailMessage
                        Try
                            'Préparation du mail
                            message_utilisateur.Subject = "Mise à jour de l'inscription à ZENRETIX Total Care"
                            ' As on the new-registration path, an address MailAddress cannot parse
                            ' throws here and is handled as a failed send.
                            message_utilisateur.From = New System.Net.Mail.MailAddress(Me.TextBox_mail.Text)
                            ' The update body leaves out the "A connu(e) EvroZa depuis" fields,
                            ' although they are still saved below.
                            message_utilisateur.Body = "INFORMATIONS CONCERNANT LA MISE A JOUR DE L'INSCRIPTION:" & vbCrLf & vbCrLf & "Nom: " & Me.TextBox_nom.Text & vbCrLf & "Prénom: " & Me.TextBox_prenom.Text & vbCrLf & "Version de Windows utilisée: " & Me.ComboBox_version_windows.Text & vbCrLf & "Optique d'utilisation: " & MaskedTextBox2.Text & vbCrLf & "Autorisation e-mailing: " & MaskedTextBox1.Text & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS CLIENT COMPLEMENTAIRES:" & vbCrLf & vbCrLf & "Version de l'application: " & String.Format("{0}", My.Application.Info.Version.ToString()) & vbCrLf & vbCrLf & "Envoyé par: [ " & Me.TextBox_mail.Text & " ]" & vbCrLf & "Clé produit enregistrée: [ " & My.Settings.ZENRETIX_SM_Licence_utilisation & " ]" & vbCrLf & "Adresse IP: [ " & SourceIP & " ]" & vbCrLf & "ID utilisateur temporaire: [ " & JourHeure2 & " ]" & vbCrLf & vbCrLf & "Inscription: Depuis écran de premier paramétrage" 'Ajout du corps de l'e-mail
                            message_utilisateur.To.Add(New System.Net.Mail.MailAddress("totalcare@editeur.example", "MAJ Inscription ZENRETIX Total Care"))
                            Dim SmtpMail As New SmtpClient(My.Settings.ZENRETIX_SM_Serveur_SMTP, 587)
                            SmtpMail.EnableSsl = True  'N'oubliez pas cette ligne sinon ça ne fonctionne pas
                            SmtpMail.Credentials = New NetworkCredential("expediteur@editeur.example", "<MOT_DE_PASSE_SMTP>")
                            ' The stored data is replaced only after this send succeeds, so a
                            ' failed update keeps the earlier registration.
                            SmtpMail.Send(message_utilisateur)
                            'Sauvegarde des informations
                            My.Settings.ZENRETIX_Total_Care_Enregistrement_mail = Me.TextBox_mail.Text
                            My.Settings.ZENRETIX_Total_Care_Enregistrement_nom = TextBox_nom.Text
                            My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom = Me.TextBox_prenom.Text
                            My.Settings.ZENRETIX_Total_Care_Version_windows = ComboBox_version_windows.Text
                            My.Settings.ZENRETIX_Total_Care_Connu_de = ComboBox_Vousetnous.Text
                            My.Settings.ZENRETIX_Total_Care_Connu_de_précisément = TextBox_vousnous_plus.Text
                            ' As above, only RadioButton1 stores True for e-mailing, and an
                            ' unchecked usage group keeps the old stored value.
                            If Me.RadioButton1.Checked = True Then
                                My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling = True
                            Else
                                My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling = False
                            End If
                            'Sauvegarde de l'optique utilisation
                            If Me.RadioButton3.Checked = True Then
                                My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Professionelle"
                            ElseIf Me.RadioButton4.Checked = True Then
                                My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Privée"
                            ElseIf Me.RadioButton5.Checked = True Then
                                My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Scolaire"
                            End If
                            My.Settings.Save()
                            message_utilisateur.To.Clear()
                            message_utilisateur.Attachments.Clear()
                            Me.TextBox_prenom.BackColor = Color.FromArgb(255, 255, 255)
                            ' These completion steps match the new-registration path: both flags
                            ' persisted, fenetre1's menu and link updated, then the error flag
                            ' cleared in memory so the chain leaves tab 2.
                            My.Settings.ZENRETIX_Total_Care_Inscription = True
                            My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Executee = True
                            fenetre1.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Enabled = True
                            fenetre1.LinkLabel2.Text = "Modifier inscription à ZENRETIX Total Care..."
                            My.Settings.Save()
                            My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = False
                        Catch ex As Exception
                            'Arreter envoi mail
                            MsgBox("Impossible de finaliser la mise à jour de votre inscription. Nous vous invitons à réessayez ultérieurement." & vbCrLf & vbCrLf & "Veuillez procéder à quelques vérifications avant de réessayer:" & vbCrLf & "- Vérifiez l'exactitude de l'adresse e-mail." & vbCrLf & "- Vérifiez que votre anti-virus ou votre pare-feu ne bloque pas l'application." & vbCrLf & vbCrLf & "Pour plus d'informations sur les procédures à suivre, consulter l'aide interactive.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                            message_utilisateur.To.Clear()
                            message_utilisateur.Attachments.Clear()
                            Me.TextBox_mail.BackColor = Color.FromArgb(255, 102, 102)
                            ' On a failed update, the error and warning flags are set the same way
                            ' as for a failed registration, so the wizard stays on tab 2.
                            My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = True
                            My.Settings.ZENRETIX_SM_Assistant_Inscription_Avertissement = True
                            Me.Cursor = Cursors.Arrow
                        End Try
                        Me.Cursor = Cursors.Arrow
                    End If
                End If 'Fin
            End If
        End If
        ' The chain uses If/ElseIf, so each click makes exactly one move, based on the index as it
        ' stands after the blocks above. From tab 3 it goes to tab 4, the last tab.
        If TabControl1.SelectedIndex = 3 Then
            ' Turning ControlBox off removes the title-bar buttons on the last tab. The window can
            ' then be left through the "Fermer" click, which sends the report and saves the flags.
            ControlBox = False
            TabControl1.SelectedIndex = 4
            If TaskbarManager.IsPlatformSupported Then
                ' The bar goes 10, 45, 80 and then 100 out of 100 along the chain. The form's bar
                ' and the taskbar are updated only when the taskbar API is supported.
                ProgressBar1.Value = 100
                TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, 100, Me.Handle)
            End If
            ' Changing the text is what sends the next click into the close branch at the top of
            ' this method.
            Suivant_Button.Text = "Fermer"
        ElseIf TabControl1.SelectedIndex = 2 Then
            ' The error flag is True after a failed validation or send on this click, and then
            ' the wizard stays on tab 2 with the red field shown.
            If My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = False Then
                ' Moves to tab 3 only after the tab 2 block has left the error flag False on this
                ' click, or skipped because registration was already done.
                TabControl1.SelectedIndex = 3
                'Mise a jour de la progression de la barre de progression
                If TaskbarManager.IsPlatformSupported Then
                    ' Tab 3 is shown as 80 of 100.
                    ProgressBar1.Value = 80
                    TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, 100, Me.Handle)
                End If
                'Mise a jour de la progression de la barre de progression
                Button_ignorer.Visible = False
            End If
        ElseIf TabControl1.SelectedIndex = 1 Then
            ' Tab 1 always moves to tab 2. No check is made here, but Suivant can only be clicked
            ' on tab 1 when it was left enabled, which happens only for an activated key.
            TabControl1.SelectedIndex = 2
            'Mise a jour de la progression de la barre de progression
            If TaskbarManager.IsPlatformSupported Then
                ' Tab 2 is shown as 45 of 100.
                ProgressBar1.Value = 45
                TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, 100, Me.Handle)
            End If
            'Mise a jour de la progression de la barre de progression
            Button_ignorer.Visible = True
            ' Re-enables Suivant, which may have been disabled for tab 1. On tab 2 the checks
            ' happen at click time instead.
            Me.Suivant_Button.Enabled = True
            ' A registered user gets the fields filled from the stored values. An update click
            ' then sends those values unless the user edits them.
            If My.Settings.ZENRETIX_Total_Care_Inscription = True Then
                Me.TextBox_nom.Text = My.Settings.ZENRETIX_Total_Care_Enregistrement_nom
                Me.TextBox_prenom.Text = My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom
                Me.TextBox_mail.Text = My.Settings.ZENRETIX_Total_Care_Enregistrement_mail
                ' The combo and radio restores are in a Try. An exception there leaves the rest of
                ' them unset without a message, but the label and button changes below still run.
                Try
                    Me.ComboBox_version_windows.Text = My.Settings.ZENRETIX_Total_Care_Version_windows
                    Me.ComboBox_Vousetnous.Text = My.Settings.ZENRETIX_Total_Care_Connu_de
                    Me.TextBox_vousnous_plus.Text = My.Settings.ZENRETIX_Total_Care_Connu_de_précisément
                    'Choix e_mailing
                    If My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling = True Then
                        Me.RadioButton1.Checked = True
                    Else
                        Me.RadioButton2.Checked = True
                    End If
                    'Chois optique utilisation
                    If My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Professionelle" Then
                        Me.RadioButton3.Checked = True
                    ElseIf My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Privée" Then
                        Me.RadioButton4.Checked = True
                    ElseIf My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Scolaire" Then
                        Me.RadioButton5.Checked = True
                    End If
                Catch ex As Exception
                End Try
                ' Shows the already-registered notice and switches the tab's text and Ignorer
                ' button to the update wording.
                si_inscription_totalcare.Visible = True
                Label6.Text = "La réactualisation de l'inscription à ZENRETIX Total Care permet d'offrir une assistance plus efficace. D'autre part, l'inscription à ZENRETIX Total Care vous permettra de nous envoyer des rapports de bug, des avis de temps dangereux et bien plus..." & vbCrLf & vbCrLf & "       Afin de réactualiser votre inscription, merci de modifier les champs qui auraient pu changer."
                Me.GroupBox4.Enabled = True
                Me.Button_ignorer.Text = "Ignorer la réactualisation"
            End If
        ElseIf TabControl1.SelectedIndex = 0 Then
            ' Tab 0 always moves to tab 1. The key block above has already run for this click.
            TabControl1.SelectedIndex = 1
            If TaskbarManager.IsPlatformSupported Then
                ' Tab 1 is shown as 10 of 100.
                ProgressBar1.Value = 10
                TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, 100, Me.Handle)
            End If
            ' Précédent is shown from tab 1 onward.
            Me.precedent_button.Visible = True
            ' Suivant stays disabled on the key step until the key is activated. On the close
            ' branch, ZENRETIX_SM_Clé_activation is never modified by this method.
            If My.Settings.ZENRETIX_SM_Clé_activation = False Then Me.Suivant_Button.Enabled = False 'Verouillage du bouton suivant (si la clé n'est pas activée)
        End If
    End Sub
End Class
