''' <summary>
''' Drives the Options dialog through InOptions, which opens it from the main window's menu, runs
''' each script while the dialog is shown, and then checks the controls and My.Settings. Each test
''' first calls ResetSettings, so it starts from default values with no forms open. Saved values are
''' judged after My.Settings.Reload, so only what the dialog actually stored counts. MsgBoxAnswer
''' answers the restore button's confirmation box, and ClickOn clicks the help logo.
''' </summary>
Public Class OptionsTests

    <Fact>
    Public Sub OpeningShowsTheSavedPreferencesOkSavesThemAndAnnulerSavesNothing()
        ResetSettings()
        ' Delays are stored in milliseconds and shown in minutes: 300000 / 60000 gives "5", and
        ' 1800000 gives "30", as the asserts below expect.
        My.Settings.Interval_Timer = 300000
        ' A value of 0 leaves the automatique box unchecked; checking the box and pressing OK
        ' saves 1.
        My.Settings.Timer2_Enabled = 0
        My.Settings.TabControl1_SelectedIndex = 2
        My.Settings.ZENRETIX_SM_choix_logoff = "Arrêt futuriste"
        My.Settings.ZENRETIX_SM_Comparaison_cartes = True
        My.Settings.ZENRETIX_SM_Comparaison_choix_cartes1 = "Prévision des orages"
        My.Settings.ZENRETIX_RR_Delai_sauvegarde_auto = 1800000
        InOptions(
            Sub(dialog)
                Assert.Equal("5", dialog.choix_delais_reactualisation.Text)
                Assert.False(dialog.automatique.Checked)
                Assert.Equal(2, dialog.choix_accueil.SelectedIndex)
                Assert.Equal("Arrêt futuriste", dialog.musique_arrêt.Text)
                Assert.True(dialog.CheckBox3.Checked)
                Assert.Equal("Prévision des orages", dialog.ComboBox_cartes1.Text)
                Assert.Equal("30", dialog.ComboBox_minutes_sauvegarde.Text)
                dialog.choix_delais_reactualisation.Text = "60"
                dialog.automatique.Checked = True
                dialog.choix_accueil.SelectedIndex = 4
                dialog.ComboBox_minutes_sauvegarde.Text = "10"
                ' OK saves the edits: 60 minutes becomes 3600000 and 10 minutes becomes 600000, as
                ' the checks after Reload show.
                dialog.OK_Button.PerformClick()
                Assert.Equal(DialogResult.OK, dialog.DialogResult)
            End Sub)
        ' A second opening types 1 and then cancels, so the saved 3600000 must come through
        ' untouched.
        InOptions(
            Sub(dialog)
                dialog.choix_delais_reactualisation.Text = "1"
                dialog.Cancel_Button.PerformClick()
                Assert.Equal(DialogResult.Cancel, dialog.DialogResult)
            End Sub)

        ' Reload rereads the stored values and drops anything that was only set in memory, so the
        ' asserts see what was really saved.
        My.Settings.Reload()
        Assert.Equal(3600000, My.Settings.Interval_Timer)
        Assert.Equal(1, My.Settings.Timer2_Enabled)
        Assert.Equal(4, My.Settings.TabControl1_SelectedIndex)
        Assert.Equal(600000, My.Settings.ZENRETIX_RR_Delai_sauvegarde_auto)
    End Sub

    <Fact>
    Public Sub RetablirPutsTheDefaultsBackOnlyWhenConfirmed()
        ResetSettings()
        My.Settings.ZENRETIX_SM_Commentaire_effectué = True
        My.Settings.ZENRETIX_SM_Explication_infobulles = False
        My.Settings.ZENRETIX_SM_Réactualisation_des_données_infobulles_explication = False
        My.Settings.ZENRETIX_SM_choix_theme = "Thème orageux"
        ' A different link text lets the test see that a confirmed restore puts the original text
        ' back.
        My.Forms.fenetre1.LinkLabel3.Text = "Consulter l'aide..."
        InOptions(
            Sub(dialog)
                dialog.ToolStripButton6.PerformClick()
                dialog.notify.Checked = False
                dialog.choix_delais_reactualisation.Text = "60"
                ' Answering No must leave both the edited checkbox and the saved comment flag as
                ' they were, and exactly one confirmation text is read.
                Using box As New MsgBoxAnswer(DialogResult.No)
                    dialog.Button1.PerformClick()
                    Assert.Contains("Souhaitez-vous réellement rétablir les paramétres d'origines", box.Texts.Single())
                End Using
                Assert.False(dialog.notify.Checked)
                Assert.True(My.Settings.ZENRETIX_SM_Commentaire_effectué)

                ' Muting the sounds first shows that a confirmed restore also brings back the
                ' Cloud sound pair.
                dialog.musique.Checked = False
                Using New MsgBoxAnswer(DialogResult.Yes)
                    dialog.Button1.PerformClick()
                End Using
                Assert.True(dialog.notify.Checked)
                Assert.Equal(("Démarrage Cloud", "Arrêt Cloud"), (dialog.musique_démarrage.Text, dialog.musique_arrêt.Text))
                Assert.Equal("15", dialog.choix_delais_reactualisation.Text)
                Assert.Equal("Thème Cloud (Version 6)", dialog.theme_graphique.Text)
                Assert.Equal("Bulletin de vigilance", dialog.choix_accueil.Text)
            End Sub)
        ' These checks run after InOptions has closed the dialog, so the restore must already have
        ' reached My.Settings and the main window's link.
        Assert.True(My.Settings.ZENRETIX_SM_Explication_infobulles)
        Assert.True(My.Settings.ZENRETIX_SM_Réactualisation_des_données_infobulles_explication)
        Assert.False(My.Settings.ZENRETIX_SM_Commentaire_effectué)
        Assert.Equal("Donner son avis sur l'application...", My.Forms.fenetre1.LinkLabel3.Text)
    End Sub

    <Fact>
    Public Sub ANewThemeIsMarkedAndRedemarrerOpensANewMainWindow()
        ResetSettings()
        My.Settings.ZENRETIX_SM_1er_demarrage = False
        My.Settings.ZENRETIX_SM_choix_theme = "Thème ciel bleu"
        Dim main As fenetre1 = My.Forms.fenetre1
        InOptions(
            Sub(dialog)
                Assert.Equal("Thème ciel bleu", dialog.theme_graphique.Text)
                ' The change flag is still false for the saved theme and turns true as soon as
                ' another theme is chosen, before any OK.
                Assert.False(My.Settings.ZENRETIX_SM_Changement_thème_visuel_enregistré)
                dialog.ToolStripButton3.PerformClick()
                dialog.theme_graphique.Text = "Thème orageux"
                Assert.True(My.Settings.ZENRETIX_SM_Changement_thème_visuel_enregistré)
                dialog.Redémarrer.PerformClick()
            End Sub)

        Assert.Equal("Thème orageux", My.Settings.ZENRETIX_SM_choix_theme)
        Assert.True(My.Settings.ZENRETIX_SM_Redémarrage_sans_confirmation_de_sortie)
        ' The old main window must be disposed and a fresh fenetre1 must appear within PumpUntil's
        ' ten seconds; NotSame shows it is a new instance.
        Assert.True(main.IsDisposed)
        Assert.True(PumpUntil(Function() OpenForm(Of fenetre1)() IsNot Nothing))
        Assert.NotSame(main, OpenForm(Of fenetre1)())
    End Sub

    <Fact>
    Public Sub EachToolbarButtonSelectsItsTabTitlesTheWindowAndIsTheOnlyBoldOne()
        ResetSettings()
        InOptions(
            Sub(dialog)
                ' The array follows toolbar order rather than name order, so ToolStripButton7 sits
                ' at index 5 and ToolStripButton6 at index 6, each matching its tab index.
                Dim buttons = {dialog.ToolStripButton1, dialog.ToolStripButton2, dialog.ToolStripButton3, dialog.ToolStripButton4, dialog.ToolStripButton5, dialog.ToolStripButton7, dialog.ToolStripButton6}
                ' Counting down from the last tab makes every click move the selection away from
                ' the previous step's tab.
                For index As Integer = 6 To 0 Step -1
                    buttons(index).PerformClick()
                    Assert.Equal(index, dialog.TabControl1.SelectedIndex)
                    Assert.Equal("Options avancées > " & buttons(index).Text, dialog.Text)
                    ' Equal on the filtered sequence demands exactly one bold button, the one just
                    ' clicked.
                    Assert.Equal({buttons(index)}, buttons.Where(Function(b) b.Font.Bold))
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub TheMapComparisonBoxEnablesItsListsAndPickingAMapIsRecorded()
        ResetSettings()
        InOptions(
            Sub(dialog)
                dialog.CheckBox3.Checked = True
                Assert.True(dialog.ComboBox_cartes1.Enabled AndAlso dialog.ComboBox_cartes2.Enabled AndAlso dialog.Label18.Enabled AndAlso dialog.Label19.Enabled)
                ' Picking a map in the first list sets only the first list's flag; the second flag
                ' waits for its own choice.
                dialog.ComboBox_cartes1.SelectedIndex = 2
                Assert.True(My.Settings.ZENRETIX_SM_Comparaison_choix_carte1_fait)
                Assert.False(My.Settings.ZENRETIX_SM_Comparaison_choix_carte2_fait)
                dialog.ComboBox_cartes2.SelectedIndex = 3
                Assert.True(My.Settings.ZENRETIX_SM_Comparaison_choix_carte2_fait)

                ' Unchecking disables both lists and both labels and puts the placeholder text
                ' back; checking again shows that both flags were cleared.
                dialog.CheckBox3.Checked = False
                Assert.False(dialog.ComboBox_cartes1.Enabled OrElse dialog.ComboBox_cartes2.Enabled OrElse dialog.Label18.Enabled OrElse dialog.Label19.Enabled)
                Assert.Equal("Choisir une carte...", dialog.ComboBox_cartes1.Text)
                Assert.Equal("Choisir une carte...", dialog.ComboBox_cartes2.Text)
                dialog.CheckBox3.Checked = True
                Assert.False(My.Settings.ZENRETIX_SM_Comparaison_choix_carte1_fait OrElse My.Settings.ZENRETIX_SM_Comparaison_choix_carte2_fait)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheSoundBoxAndTheSoundListsFollowEachOther()
        ResetSettings()
        InOptions(
            Sub(dialog)
                Dim sounds = Function() (dialog.musique_démarrage.Text, dialog.musique_arrêt.Text)
                Assert.Equal(("Démarrage Cloud", "Arrêt Cloud"), sounds())
                dialog.musique.Checked = False
                Assert.Equal(("Aucun son d'ouverture", "Aucun son de fermeture"), sounds())
                dialog.musique.Checked = True
                ' Checking the box again restores only an opening sound, the minimal one, and
                ' leaves the closing list silent.
                Assert.Equal(("Démarrage minimal", "Aucun son de fermeture"), sounds())

                ' Index 0 is the silent opening choice; with closing already silent, both lists
                ' are silent and the box unchecks itself.
                dialog.musique_démarrage.SelectedIndex = 0
                Assert.False(dialog.musique.Checked)
                ' Index 2 of the closing list is "Arrêt futuriste", and picking any sound checks
                ' the box again.
                dialog.musique_arrêt.SelectedIndex = 2
                Assert.True(dialog.musique.Checked)
                Assert.Equal(("Aucun son d'ouverture", "Arrêt futuriste"), sounds())
                ' The box stays checked while either list holds a sound.
                dialog.musique_démarrage.SelectedIndex = 2
                Assert.True(dialog.musique.Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheHelpLogoShowsItsTooltipAfterAClick()
        ResetSettings()
        InOptions(
            Sub(dialog)
                ' The tooltip stays empty until the logo is clicked; ClickOn raises Click by
                ' reflection because the logo has no PerformClick.
                Assert.Equal("", dialog.ToolTip1.GetToolTip(dialog.Aide_logo))
                ClickOn(dialog.Aide_logo)
                Assert.StartsWith("Paramétrez votre application", dialog.ToolTip1.GetToolTip(dialog.Aide_logo))
            End Sub)
    End Sub

End Class
