' Lets the user view and change the application preferences kept in My.Settings. Options_Load
' copies them into the controls, and OK_Button_Click copies them back and calls Save. Some
' handlers write to My.Settings directly while the form is open: the theme list marks a pending
' theme change, the map lists set their chosen flags, the reset button saves two explanation
' flags, and the restart button saves the theme alone. The two sound lists and the musique check
' box keep each other in step through their change events, and the modif_musique field holds back
' one of those handlers. The toolbar buttons switch the TabControl page, set the window title and
' bold the active button.
Partial Public Class Options
    Inherits System.Windows.Forms.Form

    'Déclaration de variables
    Dim changement_icones As String
    ''' <summary>
    ''' Guard flag. musique_CheckedChanged sets it to 1 while it clears the start list, so
    ''' musique_démarrage_SelectedIndexChanged skips its recalculation during that step.
    ''' </summary>
    Dim modif_musique As String

    ''' <summary>
    ''' Declared WithEvents so that the Handles clauses in this class can attach to their events.
    ''' </summary>
    Friend WithEvents CheckBox_animations_alertes As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_cartes2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_cartes1 As System.Windows.Forms.ComboBox
    Friend WithEvents choix_accueil As System.Windows.Forms.ComboBox
    Friend WithEvents autorisation_meteo_ville As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_sauvegarder As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_minutes_sauvegarde As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_zenretix_rr_demarrage As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton

#Region "Chargement et enregistrement des préférences"

    'Les délais sont en minutes dans les listes et en millisecondes dans les paramétres.
    Private Sub Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Delays are stored in milliseconds and shown in minutes. Integer division truncates, so
        ' 900000 shows 15, but 90000 shows 1, which OK_Button_Click would write back as 60000.
        choix_delais_reactualisation.Text = My.Settings.Interval_Timer \ 60000
        ' The timer flag is stored as an integer, with 1 meaning on. Any other stored value leaves
        ' the box unchecked.
        automatique.Checked = (My.Settings.Timer2_Enabled = 1)
        musique.Checked = My.Settings.ZENRETIX_SM_Autorisation_audio_play
        notify.Checked = My.Settings.ZENRETIX_SM_Autorisation_notification_reactualisation
        smartnavigator_par_défaut.Checked = My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator
        ' SelectedIndex accepts only -1 or a valid item index of choix_accueil. A stored value
        ' outside that range raises ArgumentOutOfRangeException and stops the load at this point.
        choix_accueil.SelectedIndex = My.Settings.TabControl1_SelectedIndex
        ' Setting these list texts can raise the two sound SelectedIndexChanged handlers. They
        ' recompute musique.Checked from both lists and can override the value read from settings
        ' a few lines above.
        musique_démarrage.Text = My.Settings.ZENRETIX_SM_choix_logon
        musique_arrêt.Text = My.Settings.ZENRETIX_SM_choix_logoff
        ' The saved theme is loaded here, so theme_graphique_SelectedIndexChanged finds the choice
        ' equal to the saved one and exits, and the restart button stays hidden when the form
        ' opens.
        theme_graphique.Text = My.Settings.ZENRETIX_SM_choix_theme
        infosbulles_checkbox.Checked = My.Settings.ZENRETIX_SM_Autorisation_affichage_infosbulles
        intuitive_ZENRETIX_Total_Care.Checked = My.Settings.ZENRETIX_Total_Care_Ecriture_intuitive
        application_thèmes_smartnavigator.Checked = My.Settings.ZENRETIX_SmartNavigator_Application_thèmes
        gestion_arrêts_non_planifiés.Checked = My.Settings.ZENRETIX_SM_Gestion_arrêts_non_planifiés
        ZENRETIX_SmartBoost.Checked = My.Settings.ZENRETIX_SmartBoost_Activation
        afficher_heure.Checked = My.Settings.ZENRETIX_SM_Afficher_heure
        afficher_date.Checked = My.Settings.ZENRETIX_SM_Afficher_date
        CheckBox_sirène_alertes.Checked = My.Settings.ZENRETIX_SM_Autorisation_sirène_alerte
        CheckBox_animations_alertes.Checked = My.Settings.ZENRETIX_SM_Autorisation_animation_alerte
        ' This must come before the two map texts. CheckBox3_CheckedChanged clears both chosen
        ' flags and, when unchecked, writes a placeholder into both lists, which the next two
        ' lines then overwrite with the saved choices.
        CheckBox3.Checked = My.Settings.ZENRETIX_SM_Comparaison_cartes
        ' A saved text that matches a list item can raise that list's SelectedIndexChanged
        ' handler, which sets its chosen flag back to True.
        ComboBox_cartes1.Text = My.Settings.ZENRETIX_SM_Comparaison_choix_cartes1
        ComboBox_cartes2.Text = My.Settings.ZENRETIX_SM_Comparaison_choix_cartes2
        autorisation_meteo_ville.Checked = My.Settings.ZENRETIX_SM_Autorisation_actualisation_météo_ville
        CheckBox_sauvegarder.Checked = My.Settings.ZENRETIX_RR_Sauvegarde_automatique
        ' Same conversion as the refresh delay: a stored 900000 shows as 15 minutes.
        ComboBox_minutes_sauvegarde.Text = My.Settings.ZENRETIX_RR_Delai_sauvegarde_auto \ 60000
        CheckBox_zenretix_rr_demarrage.Checked = My.Settings.ZENRETIX_RR_lancement_bd_ouvrir

    End Sub

    ''' <summary>
    ''' Copies every control back into My.Settings in the same order Options_Load reads them,
    ''' converting minutes back to milliseconds. It then persists with Save and closes with an OK
    ''' result.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' CInt on a non-numeric text throws before anything is assigned. For example, "15" becomes
        ' 15 * 60000 = 900000.
        My.Settings.Interval_Timer = CInt(choix_delais_reactualisation.Text) * 60000
        My.Settings.Timer2_Enabled = If(automatique.Checked, 1, 0)
        My.Settings.ZENRETIX_SM_Autorisation_audio_play = musique.Checked
        My.Settings.ZENRETIX_SM_Autorisation_notification_reactualisation = notify.Checked
        My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = smartnavigator_par_défaut.Checked
        My.Settings.TabControl1_SelectedIndex = choix_accueil.SelectedIndex
        My.Settings.ZENRETIX_SM_choix_logon = musique_démarrage.Text
        My.Settings.ZENRETIX_SM_choix_logoff = musique_arrêt.Text
        My.Settings.ZENRETIX_SM_choix_theme = theme_graphique.Text
        My.Settings.ZENRETIX_SM_Autorisation_affichage_infosbulles = infosbulles_checkbox.Checked
        My.Settings.ZENRETIX_Total_Care_Ecriture_intuitive = intuitive_ZENRETIX_Total_Care.Checked
        My.Settings.ZENRETIX_SmartNavigator_Application_thèmes = application_thèmes_smartnavigator.Checked
        My.Settings.ZENRETIX_SM_Gestion_arrêts_non_planifiés = gestion_arrêts_non_planifiés.Checked
        My.Settings.ZENRETIX_SmartBoost_Activation = ZENRETIX_SmartBoost.Checked
        My.Settings.ZENRETIX_SM_Afficher_heure = afficher_heure.Checked
        My.Settings.ZENRETIX_SM_Afficher_date = afficher_date.Checked
        My.Settings.ZENRETIX_SM_Autorisation_sirène_alerte = CheckBox_sirène_alertes.Checked
        My.Settings.ZENRETIX_SM_Autorisation_animation_alerte = CheckBox_animations_alertes.Checked
        My.Settings.ZENRETIX_SM_Comparaison_cartes = CheckBox3.Checked
        My.Settings.ZENRETIX_SM_Comparaison_choix_cartes1 = ComboBox_cartes1.Text
        My.Settings.ZENRETIX_SM_Comparaison_choix_cartes2 = ComboBox_cartes2.Text
        My.Settings.ZENRETIX_SM_Autorisation_actualisation_météo_ville = autorisation_meteo_ville.Checked
        My.Settings.ZENRETIX_RR_Sauvegarde_automatique = CheckBox_sauvegarder.Checked
        ' A non-numeric text here throws after the earlier settings were already assigned in
        ' memory but before Save runs, so this click does not persist them.
        My.Settings.ZENRETIX_RR_Delai_sauvegarde_auto = CInt(ComboBox_minutes_sauvegarde.Text) * 60000
        My.Settings.ZENRETIX_RR_lancement_bd_ouvrir = CheckBox_zenretix_rr_demarrage.Checked
        ' Save also persists values that other handlers of this form wrote straight into
        ' My.Settings, such as the theme-change flag and the map-chosen flags.
        My.Settings.Save()

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    ''' <summary>
    ''' Writes no settings itself. Values that handlers already stored in My.Settings while the form
    ''' was open stay in memory after the form is cancelled.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

#End Region

#Region "Bouton ""Rétablir les paramétres d'origine"""

    ''' <summary>
    ''' After a Yes/No confirmation, resets the controls to fixed defaults. Any answer other than
    ''' Yes leaves the controls and settings unchanged.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim reponse_effacer_tout_parametre As MsgBoxResult = MsgBox("La restauration des paramétres annulera toutes vos préférences et rétablira ceux d'origines." & vbCrLf & _
                                                                    "Note: L'exécution de ce processus n'aura aucune incidence sur votre inscription à ZENRETIX Total Care." & vbCrLf & vbCrLf & _
                                                                    "Souhaitez-vous réellement rétablir les paramétres d'origines de l'application?", _
                                                                    MsgBoxStyle.YesNo + MsgBoxStyle.Question, _
                                                                    "Avertissement avant restauration des paramétres d'origines")
        Select Case reponse_effacer_tout_parametre
            Case MsgBoxResult.Yes

                ' Raises theme_graphique_SelectedIndexChanged, which shows the restart button when
                ' this default differs from the saved theme.
                theme_graphique.Text = "Thème Cloud (Version 6)"
                ' Setting these texts can raise the SelectedIndexChanged handlers below, which
                ' check musique when a sound is chosen.
                musique_arrêt.Text = "Arrêt Cloud"
                musique_démarrage.Text = "Démarrage Cloud"
                choix_accueil.Text = "Bulletin de vigilance"
                ' The delay lists are in minutes, so 15 here becomes 900000 ms when OK is clicked.
                choix_delais_reactualisation.Text = 15
                automatique.Checked = True
                ' musique_CheckedChanged runs if this changes the box. Both lists already hold
                ' sounds at this point, so it leaves them as set above.
                musique.Checked = True
                notify.Checked = True
                smartnavigator_par_défaut.Checked = True
                ' These two flags go straight into My.Settings, unlike the control values in this
                ' block.
                My.Settings.ZENRETIX_SM_Réactualisation_des_données_infobulles_explication = True
                My.Settings.ZENRETIX_SM_Explication_infobulles = True
                infosbulles_checkbox.Checked = True
                intuitive_ZENRETIX_Total_Care.Checked = True
                application_thèmes_smartnavigator.Checked = False
                gestion_arrêts_non_planifiés.Checked = True
                ZENRETIX_SmartBoost.Checked = True
                afficher_heure.Checked = True
                afficher_date.Checked = False
                CheckBox_sirène_alertes.Checked = True
                CheckBox_animations_alertes.Checked = True
                autorisation_meteo_ville.Checked = False
                ' When this changes the box, CheckBox3_CheckedChanged clears both map flags and
                ' puts the placeholder back into both map lists.
                CheckBox3.Checked = False
                CheckBox_zenretix_rr_demarrage.Checked = False
                CheckBox_sauvegarder.Checked = True
                ComboBox_minutes_sauvegarde.Text = 15

                My.Settings.ZENRETIX_SM_Commentaire_effectué = False

                ' Persists only what is already in My.Settings, including the flags set here. The
                ' control values set above reach My.Settings only through OK_Button_Click.
                My.Settings.Save()

                ' The flag was just set to False, so the first branch runs and the link on
                ' fenetre1 gets the feedback text.
                If Not My.Settings.ZENRETIX_SM_Commentaire_effectué = True Then
                    fenetre1.LinkLabel3.Text = "Donner son avis sur l'application..."
                Else
                    fenetre1.LinkLabel3.Text = "Consulter l'aide..."
                End If

            Case Else
                ''Annulation.                       

        End Select
    End Sub

#End Region

#Region "Lecture musique"


    'Musique logon/Logoff----------------------------------------------------------------------
    Private Sub Lecture_logon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lecture_logon.Click

        ' Each If is tested separately against one exact list label. A text that matches none of
        ' them, such as the no-sound entry, plays nothing. Background mode returns at once, and a
        ' new Play replaces any sound still playing.
        If musique_démarrage.Text = "Démarrage par défaut (Versions 4/5)" Then
            My.Computer.Audio.Play(My.Resources.Logon2, AudioPlayMode.Background)
        End If

        If musique_démarrage.Text = "Démarrage musical (Version 3)" Then
            My.Computer.Audio.Play(My.Resources.Logon, AudioPlayMode.Background)
        End If

        If musique_démarrage.Text = "Démarrage Cloud" Then
            My.Computer.Audio.Play(My.Resources.Logon_vocal, AudioPlayMode.Background)
        End If

        If musique_démarrage.Text = "Démarrage futuriste" Then
            My.Computer.Audio.Play(My.Resources.Logon_cloud, AudioPlayMode.Background)
        End If

        If musique_démarrage.Text = "Démarrage minimal" Then
            My.Computer.Audio.Play(My.Resources.minimal, AudioPlayMode.Background)
        End If

    End Sub

    ''' <summary>
    ''' Same exact-label matching as for the start sound, with four labels. Any other text,
    ''' including the no-sound entry, plays nothing.
    ''' </summary>
    Private Sub lecture_logoff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lecture_logoff.Click

        If musique_arrêt.Text = "Arrêt par défaut (Versions 4/5)" Then
            My.Computer.Audio.Play(My.Resources.Logoff2, AudioPlayMode.Background)
        End If

        If musique_arrêt.Text = "Arrêt musical (Version 3)" Then
            My.Computer.Audio.Play(My.Resources.logoff, AudioPlayMode.Background)
        End If

        If musique_arrêt.Text = "Arrêt Cloud" Then
            My.Computer.Audio.Play(My.Resources.Logoff_vocal, AudioPlayMode.Background)
        End If

        If musique_arrêt.Text = "Arrêt futuriste" Then
            My.Computer.Audio.Play(My.Resources.Logoff_cloud, AudioPlayMode.Background)
        End If

    End Sub

#End Region

#Region "Redémarrage de l'application"

    ''' <summary>
    ''' Saves only the theme choice. Other control changes on this form are not written by this
    ''' button, so they persist only if OK was clicked earlier.
    ''' </summary>
    Private Sub Redémarrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Redémarrer.Click

        My.Settings.ZENRETIX_SM_choix_theme = theme_graphique.Text
        My.Settings.Save()

        ' Set after Save, so this click keeps it only in memory. It is in place before fenetre1 is
        ' closed below.
        My.Settings.ZENRETIX_SM_Redémarrage_sans_confirmation_de_sortie = True
        ' Form2 is shown before this form and fenetre1 are closed.
        Form2.Show()
        Me.Close()
        fenetre1.Close()

    End Sub

#End Region

#Region "Aide ""Options"""

    ''' <summary>
    ''' The tip is attached only on click, so it appears on hover only after the logo has been
    ''' clicked once.
    ''' </summary>
    Private Sub Aide_logo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aide_logo.Click
        ToolTip1.SetToolTip(Aide_logo, "Paramétrez votre application comme vous l'entendez en choisissant les options qui vous conviennent.")
    End Sub

#End Region

#Region "Parties en construction"

    ''' <summary>
    ''' Compares the list text with the saved theme, not with the previous selection. If the saved
    ''' theme is A and the user picks B, the flag is set and the button appears. If the user then
    ''' picks A again, the handler exits without clearing the flag or hiding the button.
    ''' </summary>
    Private Sub theme_graphique_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles theme_graphique.SelectedIndexChanged

        'Si le nouveau thème sélectionné est identique à celui de l'actuel.
        If theme_graphique.Text = My.Settings.ZENRETIX_SM_choix_theme Then
            'Arrêt de l'activité du ComboBox
            Exit Sub

            'Sinon
        Else
            'Jugement impératif : OK, le changement de thème est validé avant même la sauvegarde.
            My.Settings.ZENRETIX_SM_Changement_thème_visuel_enregistré = True
            'Le nouveau thème s'applique au redémarrage.
            Redémarrer.Visible = True

        End If

    End Sub

#End Region

#Region "Choix des cartes"

    'Choix du format des cartes
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged

        'Reset du test de comparaison
        My.Settings.ZENRETIX_SM_Comparaison_choix_carte1_fait = False
        My.Settings.ZENRETIX_SM_Comparaison_choix_carte2_fait = False

        ' Checking enables the labels and lists and keeps their current texts. Unchecking disables
        ' them and replaces both texts with the placeholder.
        If CheckBox3.Checked = True Then

            Label18.Enabled = True
            Label19.Enabled = True
            ComboBox_cartes1.Enabled = True
            ComboBox_cartes2.Enabled = True

            'Sinon...
        Else

            Label18.Enabled = False
            Label19.Enabled = False
            ComboBox_cartes1.Enabled = False
            ComboBox_cartes2.Enabled = False
            ComboBox_cartes1.Text = "Choisir une carte..."
            ComboBox_cartes2.Text = "Choisir une carte..."

        End If

    End Sub

    'Carte choisie pour l'affichage dans un nouvelle fenêtre.
    Private Sub ComboBox_cartes1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_cartes1.SelectedIndexChanged
        ' Set on any index change. Within this form, only CheckBox3_CheckedChanged sets it back to
        ' False.
        My.Settings.ZENRETIX_SM_Comparaison_choix_carte1_fait = True
    End Sub
    'Deuxième carte choisie pour l'affichage dans un nouvelle fenêtre.
    Private Sub ComboBox_cartes2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_cartes2.SelectedIndexChanged
        My.Settings.ZENRETIX_SM_Comparaison_choix_carte2_fait = True
    End Sub

#End Region

#Region "Navigation toolstripbuttons"

    ''' <summary>
    ''' Each toolbar button selects a fixed tab, sets the title and bolds only itself. Button
    ''' numbers do not follow tab order: buttons 1 to 5 select indices 0 to 4, button 7 selects 5
    ''' and button 6 selects 6. Keep these indices in step with the TabControl pages when
    ''' reordering.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        TabControl1.SelectedIndex = 0 'General
        Me.Text = "Options avancées > Général"

        ' New Font(prototype, style) builds a new Font from each button's current font, so every
        ' click replaces all seven fonts.
        ToolStripButton1.Font = New Font(ToolStripButton1.Font, FontStyle.Bold)
        ToolStripButton2.Font = New Font(ToolStripButton2.Font, FontStyle.Regular)
        ToolStripButton3.Font = New Font(ToolStripButton3.Font, FontStyle.Regular)
        ToolStripButton4.Font = New Font(ToolStripButton4.Font, FontStyle.Regular)
        ToolStripButton5.Font = New Font(ToolStripButton5.Font, FontStyle.Regular)
        ToolStripButton6.Font = New Font(ToolStripButton6.Font, FontStyle.Regular)
        ToolStripButton7.Font = New Font(ToolStripButton7.Font, FontStyle.Regular)

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        TabControl1.SelectedIndex = 1 'Alertes
        Me.Text = "Options avancées > Alertes"

        ToolStripButton1.Font = New Font(ToolStripButton1.Font, FontStyle.Regular)
        ToolStripButton2.Font = New Font(ToolStripButton2.Font, FontStyle.Bold)
        ToolStripButton3.Font = New Font(ToolStripButton3.Font, FontStyle.Regular)
        ToolStripButton4.Font = New Font(ToolStripButton4.Font, FontStyle.Regular)
        ToolStripButton5.Font = New Font(ToolStripButton5.Font, FontStyle.Regular)
        ToolStripButton6.Font = New Font(ToolStripButton6.Font, FontStyle.Regular)
        ToolStripButton7.Font = New Font(ToolStripButton7.Font, FontStyle.Regular)

    End Sub

    ''' <summary>
    ''' Button 4 selects index 3 and button 3 selects index 2, so their handlers appear here out of
    ''' numeric order.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click

        TabControl1.SelectedIndex = 3 'Navigation
        Me.Text = "Options avancées > Navigation"

        ToolStripButton1.Font = New Font(ToolStripButton1.Font, FontStyle.Regular)
        ToolStripButton2.Font = New Font(ToolStripButton2.Font, FontStyle.Regular)
        ToolStripButton3.Font = New Font(ToolStripButton3.Font, FontStyle.Regular)
        ToolStripButton4.Font = New Font(ToolStripButton4.Font, FontStyle.Bold)
        ToolStripButton5.Font = New Font(ToolStripButton5.Font, FontStyle.Regular)
        ToolStripButton6.Font = New Font(ToolStripButton6.Font, FontStyle.Regular)
        ToolStripButton7.Font = New Font(ToolStripButton7.Font, FontStyle.Regular)

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

        TabControl1.SelectedIndex = 2 'Apparence
        Me.Text = "Options avancées > Personnalisation"

        ToolStripButton1.Font = New Font(ToolStripButton1.Font, FontStyle.Regular)
        ToolStripButton2.Font = New Font(ToolStripButton2.Font, FontStyle.Regular)
        ToolStripButton3.Font = New Font(ToolStripButton3.Font, FontStyle.Bold)
        ToolStripButton4.Font = New Font(ToolStripButton4.Font, FontStyle.Regular)
        ToolStripButton5.Font = New Font(ToolStripButton5.Font, FontStyle.Regular)
        ToolStripButton6.Font = New Font(ToolStripButton6.Font, FontStyle.Regular)
        ToolStripButton7.Font = New Font(ToolStripButton7.Font, FontStyle.Regular)

    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click

        TabControl1.SelectedIndex = 4 'RR
        Me.Text = "Options avancées > ZENRETIX ReportReader"

        ToolStripButton1.Font = New Font(ToolStripButton1.Font, FontStyle.Regular)
        ToolStripButton2.Font = New Font(ToolStripButton2.Font, FontStyle.Regular)
        ToolStripButton3.Font = New Font(ToolStripButton3.Font, FontStyle.Regular)
        ToolStripButton4.Font = New Font(ToolStripButton4.Font, FontStyle.Regular)
        ToolStripButton5.Font = New Font(ToolStripButton5.Font, FontStyle.Bold)
        ToolStripButton6.Font = New Font(ToolStripButton6.Font, FontStyle.Regular)
        ToolStripButton7.Font = New Font(ToolStripButton7.Font, FontStyle.Regular)

    End Sub

    ''' <summary>
    ''' Button 7 selects index 5 and button 6 selects index 6.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click

        TabControl1.SelectedIndex = 5 'Cloud
        Me.Text = "Options avancées > ZENRETIX TotalCare"

        ToolStripButton1.Font = New Font(ToolStripButton1.Font, FontStyle.Regular)
        ToolStripButton2.Font = New Font(ToolStripButton2.Font, FontStyle.Regular)
        ToolStripButton3.Font = New Font(ToolStripButton3.Font, FontStyle.Regular)
        ToolStripButton4.Font = New Font(ToolStripButton4.Font, FontStyle.Regular)
        ToolStripButton5.Font = New Font(ToolStripButton5.Font, FontStyle.Regular)
        ToolStripButton6.Font = New Font(ToolStripButton6.Font, FontStyle.Regular)
        ToolStripButton7.Font = New Font(ToolStripButton7.Font, FontStyle.Bold)

    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click

        TabControl1.SelectedIndex = 6 'Système
        Me.Text = "Options avancées > Système"

        ToolStripButton1.Font = New Font(ToolStripButton1.Font, FontStyle.Regular)
        ToolStripButton2.Font = New Font(ToolStripButton2.Font, FontStyle.Regular)
        ToolStripButton3.Font = New Font(ToolStripButton3.Font, FontStyle.Regular)
        ToolStripButton4.Font = New Font(ToolStripButton4.Font, FontStyle.Regular)
        ToolStripButton5.Font = New Font(ToolStripButton5.Font, FontStyle.Regular)
        ToolStripButton6.Font = New Font(ToolStripButton6.Font, FontStyle.Bold)
        ToolStripButton7.Font = New Font(ToolStripButton7.Font, FontStyle.Regular)

    End Sub


#End Region

#Region "Partie apparence changement theme"

    ''' <summary>
    ''' CheckedChanged fires both for the radio button becoming checked and for the one being
    ''' cleared, so one user choice runs both handlers. Either handler stores 1, converted to the
    ''' string "1" in this String field.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        changement_icones = 1

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        changement_icones = 1

    End Sub

#End Region

#Region "Changement automatique de CheckBox_musique_options"

    ''' <summary>
    ''' The modif_musique guard matters during unchecking. Suppose musique is unchecked while the
    ''' stop list holds a sound. musique_CheckedChanged sets this list to no sound with the guard at
    ''' 1. Without the guard, this handler would see the stop sound still set and check the box
    ''' again, undoing the user's choice.
    ''' </summary>
    Private Sub musique_démarrage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles musique_démarrage.SelectedIndexChanged

        If modif_musique = 0 Then
            If musique_arrêt.Text = "Aucun son de fermeture" Then
                If musique_démarrage.Text = "Aucun son d'ouverture" Then
                    musique.Checked = False
                Else
                    musique.Checked = True
                End If
            Else
                musique.Checked = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Has no guard. When musique_CheckedChanged clears this list, the start list already reads no
    ''' sound, so this handler finds both lists empty and leaves the box unchecked. The box is
    ''' unchecked only when both lists read no sound.
    ''' </summary>
    Private Sub musique_arrêt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles musique_arrêt.SelectedIndexChanged

        If musique_démarrage.Text = "Aucun son d'ouverture" Then
            If musique_arrêt.Text = "Aucun son de fermeture" Then
                musique.Checked = False
            Else
                musique.Checked = True
            End If
        Else
            musique.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Unchecking clears the start list first, under the guard, and then the stop list. That order
    ''' lets the unguarded stop handler see both lists empty, so the box stays unchecked.
    ''' </summary>
    Private Sub musique_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles musique.CheckedChanged

        If musique.Checked = False Then
            modif_musique = 1
            musique_démarrage.Text = "Aucun son d'ouverture"
            modif_musique = 0
            musique_arrêt.Text = "Aucun son de fermeture"
        ElseIf musique_démarrage.Text = "Aucun son d'ouverture" And musique_arrêt.Text = "Aucun son de fermeture" Then
            ' Checking the box while both sounds are off picks the minimal start sound. When a
            ' sound chosen in a list checks it, the chosen sounds stay.
            musique_démarrage.Text = "Démarrage minimal"
            musique_arrêt.Text = "Aucun son de fermeture"
        End If

    End Sub

#End Region

End Class
