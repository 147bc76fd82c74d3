Imports System.Reflection

''' <summary>
''' Drives the Bienvenue first-start wizard by clicking its buttons and then checks its steps, its
''' progress bar, the settings it writes and the mails it sends. Each test first calls
''' ResetSettings, then sets any flags, and only then calls OpenWizard, because the wizard reads
''' those settings as it opens. Message boxes raised inside a MsgBoxAnswer Using block get the given
''' answer, and their texts are checked through box.Texts. Sent mails are looked up by subject with
''' ReceivedMail. My.Settings and My.Forms.fenetre1 are shared by every test.
''' </summary>
Public Class BienvenueTests

    ''' <summary>
    ''' Compared as an ARGB integer because Color equality also compares names, so a named color and
    ''' an unnamed one with the same value would differ.
    ''' </summary>
    Private Shared ReadOnly Red As Integer = Color.FromArgb(255, 102, 102).ToArgb()

    ''' <summary>Opens the wizard with the key activated and goes on to the registration step.</summary>
    Private Shared Function WizardAtRegistration() As Bienvenue
        ' Without an activated key, Suivant stays disabled on step 1 (see the locked-key test), so
        ' this must be set before opening.
        My.Settings.ZENRETIX_SM_Clé_activation = True
        Dim wizard As Bienvenue = OpenWizard()
        ' The first click goes from step 0 to the key step (1), and the second goes on to
        ' registration (2).
        wizard.Suivant_Button.PerformClick()
        wizard.Suivant_Button.PerformClick()
        Return wizard
    End Function

    ''' <summary>
    ''' Yes confirms skipping registration, which moves the wizard from step 2 to step 3 at 80%
    ''' progress.
    ''' </summary>
    Private Shared Sub Ignore(ByVal wizard As Bienvenue)
        Using New MsgBoxAnswer(DialogResult.Yes)
            wizard.Button_ignorer.PerformClick()
        End Using
    End Sub

    ''' <summary>Suivant on the registration step; a failed send's message is answered and fails the test.</summary>
    Private Shared Sub SendRegistration(ByVal wizard As Bienvenue)
        ' The assert sits inside the Using, so any message the click raises, such as a failed
        ' send, is answered with OK and then fails the test.
        Using box As New MsgBoxAnswer(DialogResult.OK)
            wizard.Suivant_Button.PerformClick()
            Assert.Empty(box.Texts)
        End Using
    End Sub

    ''' <summary>
    ''' Fills all six fields that registration requires, so a caller varies only the address; the
    ''' radio buttons are left as they are.
    ''' </summary>
    Private Shared Sub FillRegistration(ByVal wizard As Bienvenue, ByVal address As String)
        wizard.TextBox_nom.Text = "Dupont"
        wizard.TextBox_prenom.Text = "Jean"
        wizard.TextBox_mail.Text = address
        wizard.TextBox_vousnous_plus.Text = "Un forum météo"
        wizard.ComboBox_version_windows.Text = "Windows 7"
        wizard.ComboBox_Vousetnous.Text = "Internet"
    End Sub

    <Fact>
    Public Sub OpeningAnInstallFetchesTheClientAddressAndOffersNoEarlierSettings()
        ResetSettings()
        ' With no user settings file, there is nothing earlier to keep, so oui_check is disabled
        ' and non_check starts checked.
        IO.File.Delete(UserSettingsFile())
        Dim wizard As Bienvenue = OpenWizard()

        Assert.StartsWith("Cet outil va vous aider étape par étape à paramétrer", wizard.Label2.Text)
        ' The wizard fetches the client address as it opens and records both the address and the
        ' fact that it was obtained.
        Assert.Equal("127.0.0.1", My.Settings.ZENRETIX_IPConnector_IP_compléte)
        Assert.True(My.Settings.ZENRETIX_IPConnector_Obtenue)
        Assert.False(wizard.oui_check.Enabled)
        Assert.True(wizard.non_check.Checked)
        Assert.Equal("Votre version de Windows est: " & wizard.getVersion(), wizard.ToolTip1.GetToolTip(wizard.Informations_image))
    End Sub

    <Theory>
    <InlineData("ZENRETIX_SM_Finalisation_MAJ")>
    <InlineData("ZENRETIX_SM_Nouvelle_Upgrade")>
    Public Sub OpeningAfterAnUpdateSaysSoAndBearsAFailedAddressService(ByVal updateFlag As String)
        ResetSettings()
        My.Settings(updateFlag) = True
        ' Points the address service at a local port where nothing answers, so the fetch fails.
        My.Settings.ZENRETIX_SM_Lien_site_obtention_IP = "http://127.0.0.1:8080/absent"
        Dim wizard As Bienvenue = OpenWizard()

        Assert.Contains("suite à sa mise à jour", wizard.Label2.Text)
        ' SourceIP is private, so reflection reads the fallback text that the wizard stores when
        ' the fetch fails.
        Assert.Equal("Adresse IP client non obtenue", GetType(Bienvenue).GetField("SourceIP", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(wizard))
        Assert.False(My.Settings.ZENRETIX_IPConnector_Obtenue)
        ' This test leaves the user settings file in place, and oui_check stays enabled.
        Assert.True(wizard.oui_check.Enabled)
    End Sub

    <Fact>
    Public Sub WithAnActivatedKeySuivantAndPrecedentWalkTheFiveSteps()
        ResetSettings()
        My.Settings.ZENRETIX_SM_Clé_activation = True
        Dim wizard As Bienvenue = OpenWizard()
        ' Progress runs 0, 10, 45, 80, 100 over steps 0 to 4, and each pair below is checked after
        ' a click.
        Dim stepAndProgress = Function() (wizard.TabControl1.SelectedIndex, wizard.ProgressBar1.Value)

        wizard.Suivant_Button.PerformClick()
        Assert.Equal((1, 10), stepAndProgress())
        Assert.Equal("Déjà activée!", wizard.Label_activationOK.Text)
        Assert.True(wizard.Suivant_Button.Enabled)
        wizard.Suivant_Button.PerformClick()
        Assert.Equal((2, 45), stepAndProgress())
        ' Step 2 is left through Ignore because Suivant would demand a filled-in registration.
        Ignore(wizard)
        Assert.Equal((3, 80), stepAndProgress())
        wizard.Suivant_Button.PerformClick()
        Assert.Equal((4, 100), stepAndProgress())
        ' On the last step Suivant becomes "Fermer"; going back restores "Suivant >", and step 0
        ' hides Précédent.
        Assert.Equal("Fermer", wizard.Suivant_Button.Text)

        wizard.precedent_button.PerformClick()
        Assert.Equal((3, 80), stepAndProgress())
        Assert.Equal("Suivant >", wizard.Suivant_Button.Text)
        wizard.precedent_button.PerformClick()
        Assert.Equal((2, 45), stepAndProgress())
        wizard.precedent_button.PerformClick()
        Assert.Equal((1, 10), stepAndProgress())
        wizard.precedent_button.PerformClick()
        Assert.Equal((0, 0), stepAndProgress())
        Assert.False(wizard.precedent_button.Visible)
    End Sub

    <Fact>
    Public Sub TheKeyStepStaysLockedWhenTheKeyIsMissingOrRefused()
        ResetSettings()
        Dim wizard As Bienvenue = OpenWizard()
        wizard.Suivant_Button.PerformClick()
        Assert.Equal(1, wizard.TabControl1.SelectedIndex)
        ' With no activated key, the key step keeps Suivant disabled.
        Assert.False(wizard.Suivant_Button.Enabled)

        Using box As New MsgBoxAnswer(DialogResult.OK)
            wizard.Button_activation.PerformClick()
            Assert.Contains("Veuillez entrer une clé produit", box.Texts.Single())
        End Using
        ' An empty key only produces the prompt; Activation stays disabled.
        Assert.False(wizard.Activation.Enabled)

        Dim fields = {wizard.TextBox1, wizard.TextBox2, wizard.TextBox3, wizard.TextBox4, wizard.TextBox5}
        For Each field In fields
            field.Text = "ABCDE"
        Next
        Using box As New MsgBoxAnswer(DialogResult.OK)
            ' During the check, the five key fields are disabled; the refusal arrives later, so
            ' PumpUntil pumps messages until the one box has shown.
            wizard.Button_activation.PerformClick()
            Assert.All(fields, Sub(f) Assert.False(f.Enabled))
            Assert.True(PumpUntil(Function() box.Texts.Count = 1))
            Assert.Contains("la clé produit que vous venez de rentrer est invalide", box.Texts(0))
        End Using
        Assert.All(fields, Sub(f) Assert.True(f.Enabled))
        Assert.True(wizard.Button_activation.Visible)
        Assert.False(wizard.Suivant_Button.Enabled)
        ' A refused key leaves the fields editable, the activation button visible and the setting
        ' False.
        Assert.False(My.Settings.ZENRETIX_SM_Clé_activation)
    End Sub

    <Fact>
    Public Sub RegistrationNamesEachMissingFieldThenSendsAndSavesIt()
        ResetSettings()
        Dim wizard As Bienvenue = WizardAtRegistration()
        ' Listed in the order the wizard checks them: each click reports only the first empty
        ' field. Two fields share the same message ending, so the field's color is what tells them
        ' apart.
        Dim missing As New List(Of (Field As Control, Value As String, Message As String)) From {
            (wizard.TextBox_nom, "Dupont", "Veuillez entrer votre nom de famille."),
            (wizard.TextBox_prenom, "Jean", "Veuillez entrer votre prénom."),
            (wizard.TextBox_mail, "jean.dupont@exemple.example", "Veuillez entrer une adresse e-mail."),
            (wizard.TextBox_vousnous_plus, "Un forum météo", "comment avez-vous connus EvroZa."),
            (wizard.ComboBox_version_windows, "Windows 7", "Veuillez choisir une version de Windows."),
            (wizard.ComboBox_Vousetnous, "Internet", "comment avez-vous connus EvroZa.")}
        For Each m In missing
            Using box As New MsgBoxAnswer(DialogResult.OK)
                wizard.Suivant_Button.PerformClick()
                ' EndsWith is used because each message carries a common lead-in before the
                ' field-specific part.
                Assert.EndsWith(m.Message, box.Texts.Single())
            End Using
            ' A missing field is painted red and the wizard stays on step 2 until the field is
            ' filled.
            Assert.Equal(Red, m.Field.BackColor.ToArgb())
            Assert.Equal(2, wizard.TabControl1.SelectedIndex)
            m.Field.Text = m.Value
        Next
        ' RadioButton2 and RadioButton4 produce "Privée" and "Non" in the mail and in the settings
        ' below.
        wizard.RadioButton2.Checked = True
        wizard.RadioButton4.Checked = True
        SendRegistration(wizard)

        Dim mail As String = ReceivedMail("Inscription à ZENRETIX Total Care")
        ' The source line joins the combo box choice and the free-text detail with " >Plus
        ' précisément: ".
        For Each line In {"Nom: Dupont", "Prénom: Jean", "Version de Windows utilisée: Windows 7", "Optique d'utilisation: Privée", "Autorisation e-mailing: Non", "A connu(e) EvroZa depuis: Internet >Plus précisément: Un forum météo", "Envoyé par: [ jean.dupont@exemple.example ]"}
            Assert.Contains(line, mail)
        Next
        Assert.Equal(3, wizard.TabControl1.SelectedIndex)
        Assert.True(My.Settings.ZENRETIX_Total_Care_Inscription)
        Assert.Equal("jean.dupont@exemple.example", My.Settings.ZENRETIX_Total_Care_Enregistrement_mail)
        Assert.Equal("Privée", My.Settings.ZENRETIX_Total_Care_Optique_utilisation)
        ' The e-mailing choice is saved as the string "False", not as a Boolean.
        Assert.Equal("False", My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling)
        ' A successful registration also updates the main window: the unsubscribe item is enabled
        ' and the link is relabeled.
        Assert.True(My.Forms.fenetre1.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Enabled)
        Assert.Equal("Modifier inscription à ZENRETIX Total Care...", My.Forms.fenetre1.LinkLabel2.Text)
    End Sub

    <Fact>
    Public Sub AMalformedAddressFailsTheRegistrationAndMarksTheMailField()
        ResetSettings()
        Dim wizard As Bienvenue = WizardAtRegistration()
        FillRegistration(wizard, "jean.dupont")
        Using box As New MsgBoxAnswer(DialogResult.OK)
            wizard.Suivant_Button.PerformClick()
            ' An address without a domain part fails the send, so nothing is saved and no mail
            ' goes out.
            Assert.StartsWith("Impossible de finaliser votre inscription. Nous vous invitons", box.Texts.Single())
        End Using
        Assert.Equal(Red, wizard.TextBox_mail.BackColor.ToArgb())
        Assert.False(My.Settings.ZENRETIX_Total_Care_Inscription)
        Assert.Null(ReceivedMail("Inscription à ZENRETIX Total Care"))
    End Sub

    <Fact>
    Public Sub AnExistingRegistrationComesFilledInAndIsSentAsAnUpdate()
        ResetSettings()
        My.Settings.ZENRETIX_Total_Care_Inscription = True
        My.Settings.ZENRETIX_Total_Care_Enregistrement_nom = "Martin"
        My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom = "Claire"
        My.Settings.ZENRETIX_Total_Care_Enregistrement_mail = "claire.martin@exemple.example"
        My.Settings.ZENRETIX_Total_Care_Version_windows = "Windows XP"
        My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling = "True"
        My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Scolaire"
        ' With Inscription True, the registration step is filled from the saved settings.
        Dim wizard As Bienvenue = WizardAtRegistration()

        Assert.Equal("Martin", wizard.TextBox_nom.Text)
        Assert.Equal("Windows XP", wizard.ComboBox_version_windows.Text)
        ' "Scolaire" maps to RadioButton1, and the string "True" maps to RadioButton5, which the
        ' mail renders as "Oui".
        Assert.True(wizard.RadioButton1.Checked)
        Assert.True(wizard.RadioButton5.Checked)
        ' An existing registration turns Ignorer into skipping the update, and the send uses the
        ' "Mise à jour" subject.
        Assert.Equal("Ignorer la réactualisation", wizard.Button_ignorer.Text)
        SendRegistration(wizard)

        Dim mail As String = ReceivedMail("Mise à jour de l'inscription à ZENRETIX Total Care")
        For Each line In {"Nom: Martin", "Prénom: Claire", "Optique d'utilisation: Scolaire", "Autorisation e-mailing: Oui", "Envoyé par: [ claire.martin@exemple.example ]"}
            Assert.Contains(line, mail)
        Next
        Assert.Equal(3, wizard.TabControl1.SelectedIndex)
    End Sub

    <Fact>
    Public Sub IgnorerAsksFirstAndASkippedUpdateIsReportedAsIgnored()
        ResetSettings()
        Dim wizard As Bienvenue = WizardAtRegistration()
        Using box As New MsgBoxAnswer(DialogResult.No)
            wizard.Button_ignorer.PerformClick()
            ' Answering No keeps the wizard on step 2.
            Assert.Contains("Souhaitez-vous réellement ignorer votre inscription", box.Texts.Single())
        End Using
        Assert.Equal(2, wizard.TabControl1.SelectedIndex)

        ResetSettings()
        My.Settings.ZENRETIX_Total_Care_Inscription = True
        ' An existing registration plus a patch install changes the confirmation text and the
        ' report subject.
        My.Settings.ZENRETIX_SM_Correctif_en_installation = True
        wizard = WizardAtRegistration()
        Using box As New MsgBoxAnswer(DialogResult.Yes)
            wizard.Button_ignorer.PerformClick()
            Assert.Contains("ignorer la réactualisation de votre inscription", box.Texts.Single())
        End Using
        Assert.Equal(3, wizard.TabControl1.SelectedIndex)
        ' The first click goes to step 4, and the second ("Fermer") sends the report, which
        ' records the skipped update.
        wizard.Suivant_Button.PerformClick()
        wizard.Suivant_Button.PerformClick()
        Assert.Contains("Type d'inscription: Actualisation ignorée", ReceivedMail("Rapport d'installation (Correctif)"))
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub PreferencesNonRestoresTheDefaultsAndTheirFileOuiKeepsThem(ByVal keep As Boolean)
        ' The shipped settings.sms next to the test binaries is copied under the startup path,
        ' overwriting any copy, because the wizard looks there.
        Dim shipped As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Ressources", "Sauvegarde", "settings.sms")
        IO.Directory.CreateDirectory(Application.StartupPath & "/Ressources/Sauvegarde")
        IO.File.Copy(shipped, Application.StartupPath & "/Ressources/Sauvegarde/settings.sms", True)
        ResetSettings()
        My.Settings.Interval_Timer = 60000
        My.Settings.ZENRETIX_SM_choix_logon = "Démarrage futuriste"
        Dim wizard As Bienvenue = WizardAtRegistration()
        Ignore(wizard)
        ' Both boxes are set so the choice does not depend on which one the wizard checked by
        ' default.
        wizard.oui_check.Checked = keep
        wizard.non_check.Checked = Not keep
        wizard.Suivant_Button.PerformClick()

        Assert.Equal(4, wizard.TabControl1.SelectedIndex)
        ' Non brings back the defaults (900000 ms and "Démarrage minimal") and copies the shipped
        ' file over the user settings file; Oui keeps the values and leaves the user settings file
        ' holding "earlier".
        Assert.Equal(If(keep, 60000, 900000), My.Settings.Interval_Timer)
        Assert.Equal(If(keep, "Démarrage futuriste", "Démarrage minimal"), My.Settings.ZENRETIX_SM_choix_logon)
        Assert.Equal(If(keep, "earlier", IO.File.ReadAllText(shipped)), IO.File.ReadAllText(UserSettingsFile()))
    End Sub

    <Theory>
    <InlineData(False, "Rapport d'installation (Installation)")>
    <InlineData(True, "Rapport d'installation (Correctif)")>
    Public Sub FermerSendsTheReportOpensTheMainWindowAndClearsTheFirstStartFlags(ByVal patch As Boolean, ByVal subject As String)
        ResetSettings()
        My.Settings.ZENRETIX_SM_Correctif_en_installation = patch
        ' These flags are set True here so that the Reload below can show they were cleared and
        ' saved.
        My.Settings.ZENRETIX_SM_Finalisation_MAJ = True
        My.Settings.ZENRETIX_SM_Finalisation_ecran_accueil = True
        Dim wizard As Bienvenue = WizardAtRegistration()
        Ignore(wizard)
        wizard.Suivant_Button.PerformClick()
        wizard.Suivant_Button.PerformClick()

        ' Registration was skipped through Ignore, so the report names no registration; the patch
        ' flag picks the subject.
        Assert.Contains("ND (Aucune inscription", ReceivedMail(subject))
        Assert.True(My.Forms.fenetre1.Visible)
        Assert.True(wizard.IsDisposed)
        ' Reload discards unsaved values, so the asserts below prove the flags were written, not
        ' only changed in memory.
        My.Settings.Reload()
        Assert.False(My.Settings.ZENRETIX_SM_1er_demarrage)
        Assert.False(My.Settings.ZENRETIX_SM_Finalisation_MAJ)
        Assert.False(My.Settings.ZENRETIX_SM_Finalisation_ecran_accueil)
    End Sub

    <Fact>
    Public Sub QuittingEarlyAsksThenSavesTheFirstStartFlagAndShowsTheClosingScreen()
        ResetSettings()
        ' Set False first, so that the True after Reload can only come from the wizard saving it.
        My.Settings.ZENRETIX_SM_1er_demarrage = False
        Dim wizard As Bienvenue = OpenWizard()
        ' Answering No cancels the close and keeps the wizard visible.
        Using box As New MsgBoxAnswer(DialogResult.No)
            wizard.Close()
            Assert.StartsWith("Êtes-vous sûr de vouloir quitter l'assistant", box.Texts.Single())
        End Using
        Assert.True(wizard.Visible)

        Using box As New MsgBoxAnswer(DialogResult.Yes)
            wizard.Close()
            ' After Yes, the closing screen Fermeture is shown.
            Assert.Contains("Fermeture", box.Seen)
        End Using
        Assert.True(wizard.IsDisposed)
        My.Settings.Reload()
        ' Quitting early saves the first-start flag as True, so the next start opens the wizard
        ' again.
        Assert.True(My.Settings.ZENRETIX_SM_1er_demarrage)
    End Sub

    <Fact>
    Public Sub TheMusicButtonNouveautesAndTheKeyFieldsAnswerTheUser()
        ResetSettings()
        Dim wizard As Bienvenue = OpenWizard()
        ' The Flash control hides itself shortly after opening, so PumpUntil pumps until it is no
        ' longer visible.
        Assert.True(PumpUntil(Function() Not wizard.AxShockwaveFlash1.Visible))
        Assert.True(My.Settings.ZENRETIX_SM_Assistant_play_music)
        Dim playing As Image = wizard.PictureBox_son.Image
        ' Each click flips the music setting and swaps the speaker image.
        ClickOn(wizard.PictureBox_son)
        Assert.False(My.Settings.ZENRETIX_SM_Assistant_play_music)
        Assert.NotSame(playing, wizard.PictureBox_son.Image)
        ClickOn(wizard.PictureBox_son)
        Assert.True(My.Settings.ZENRETIX_SM_Assistant_play_music)

        wizard.nouveautes.PerformClick()
        Assert.True(OpenForm(Of Introduction_Tour)().Visible)

        wizard.Suivant_Button.PerformClick()
        ' Five characters in a key field move focus to the next one, and the last field moves it
        ' to the activation button.
        wizard.TextBox1.Text = "ABCDE"
        Assert.Same(wizard.TextBox2, wizard.ActiveControl)
        wizard.TextBox5.Text = "ABCDE"
        Assert.Same(wizard.Button_activation, wizard.ActiveControl)
    End Sub

End Class
