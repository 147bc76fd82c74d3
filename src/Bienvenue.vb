' Runs the welcome step of a setup wizard. On load it plays an intro Flash movie, or a background
' sound if that fails, and downloads the text at a configured address to store the client IP in
' settings. It then picks the welcome text from update flags, checks for a previous user
' preferences file to decide whether the "Oui" option is available, and shows the detected Windows
' name in a tooltip. GetAppData and getVersion are helpers called only from the load handler.
' While verif is "0", closing asks for confirmation: on Yes it saves settings and shows Fermeture
' modally, on No it cancels the close.
Imports System.Net
Imports System.IO
Imports System.Threading
Imports System.Xml.Serialization
Imports System.Media

Partial Public Class Bienvenue
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label_connexionerreur As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_son As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents non_check As System.Windows.Forms.RadioButton
    Friend WithEvents oui_check As System.Windows.Forms.RadioButton
    Friend WithEvents nouveautes As System.Windows.Forms.Button
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Informations_image As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents si_inscription_totalcare As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents AxShockwaveFlash1 As AxShockwaveFlashObjects.AxShockwaveFlash

    ''' <summary>
    ''' Refreshed from Environment.OSVersion on every getVersion call and read only there.
    ''' </summary>
    Private osInfo As System.OperatingSystem
    ''' <summary>
    ''' Compared against "0" in FormClosing; any other value lets the form close with no prompt.
    ''' </summary>
    Private verif As String = "0"

    ''' <summary>
    ''' Gives the folder where the load handler looks for settings.sms, one level above the per-user
    ''' application data folder. The path must contain a separator, since LastIndexOf returning -1
    ''' would make Remove throw.
    ''' </summary>
    Public Function GetAppData() As String
        Dim MonAppData As String
        MonAppData = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
        ' Drops the last folder level of the per-user application data path, e.g.
        ' "C:\Data\Prod\Ver" becomes "C:\Data\Prod", with the platform's directory separator.
        Return (MonAppData.Remove(MonAppData.LastIndexOf(IO.Path.DirectorySeparatorChar)))
    End Function

    ''' <summary>
    ''' Returns Nothing for any platform other than Win32Windows and Win32NT, and for minor numbers
    ''' of NT 5 not listed.
    ''' </summary>
    Public Function getVersion() As String
        ' Starting at Nothing means any platform or version not matched below comes back as
        ' Nothing.
        Dim retour As String = Nothing
        Dim version As Integer
        Dim verbuild As Integer
        osInfo = Environment.OSVersion

        With osInfo
            Select Case .Platform
                Case PlatformID.Win32Windows
                    ' On the Win9x line the minor number tells the releases apart (0, 10, 90),
                    ' and build 2222 marks Windows 98 Second Edition.
                    version = .Version.Minor
                    ' Juste pour anticiper:
                    If version = 0 Then
                        retour = "Windows 95"
                    ElseIf version = 10 Then
                        verbuild = .Version.Build
                        If verbuild = 2222 Then
                            retour = "Windows 98 Second Edition"
                        Else
                            retour = "Windows 98"
                        End If
                    ElseIf version = 90 Then
                        retour = "Windows Me"
                    End If
                Case PlatformID.Win32NT
                    ' The NT line branches on Major first and on Minor only for 5 and 6, e.g.
                    ' version 6.1 gives Major 6 then Minor 1, hence "Windows 7".
                    version = .Version.Major
                    Select Case version
                        Case 3
                            retour = "Windows NT 3.51"
                        Case 4
                            retour = "Windows NT 4.0"
                        Case 5
                            ' The same variable is reused here to hold the minor number instead of
                            ' the major.
                            version = .Version.Minor
                            Select Case version
                                Case 0
                                    retour = "Windows 2000"
                                Case 1
                                    retour = "Windows XP"
                                Case 2
                                    retour = "Windows Server 2003"
                            End Select
                        Case 6
                            version = .Version.Minor
                            Select Case version
                                Case 0
                                    retour = "Windows Vista"
                                Case 1
                                    retour = "Windows 7"
                                Case Else
                                    ' Any NT 6 minor above 1 ends here, e.g. 6.2.
                                    retour = "Version de Windows non reconnue. Une mise à jour est peut-être nécessaire."
                            End Select
                        ' Only NT major versions above 6 (or below 3) reach this text. Unlisted
                        ' minors of 5 return Nothing instead.
                        Case Else
                            retour = "Version de Windows non reconnue. Une mise à jour est peut-être nécessaire."
                    End Select
            End Select
        End With
        Return retour
    End Function

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Setting DialogResult before Close lets a caller that opened the form with ShowDialog
        ' read OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    ''' <summary>
    ''' Holds the downloaded text on success, or a French "not obtained" message when the download
    ''' throws.
    ''' </summary>
    Private SourceIP As String
    ''' <summary>
    ''' Returns the whole response body as a string. WebClient exceptions are not caught here and
    ''' reach the caller, while Using still disposes the client.
    ''' </summary>
    Private Function DownloadSource(ByVal address As String, ByVal UserAgent As String) As String
        ' Si vous avez besoin d'un nom réel, utilisez le pour remplacer le terme IE
        Dim sSource As String
        Using client As New WebClient
            client.Headers(HttpRequestHeader.UserAgent) = UserAgent
            sSource = client.DownloadString(address)
        End Using

        DownloadSource = sSource

    End Function


    Private Sub Bienvenue_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        '*******************************************
        ' chargement du texte d'accueil
        '*******************************************

        Try
            ' If any Flash step throws, the catch plays the embedded Welcome sound in the
            ' background and sets the play-music setting. Timer1 is enabled only when the movie
            ' starts.
            GC.Collect()
            Me.AxShockwaveFlash1.Loop = False
            Me.AxShockwaveFlash1.LoadMovie(0, Application.StartupPath & "\Ressources\Démarrage\Bienvenue.swf")
            AxShockwaveFlash1.Loop = False
            AxShockwaveFlash1.Play()
            Me.Timer1.Enabled = True
        Catch ex As Exception
            My.Computer.Audio.Play(My.Resources.Welcome, AudioPlayMode.Background)
            My.Settings.ZENRETIX_SM_Assistant_play_music = True
        End Try

        Try
            ' The download is synchronous on the UI thread, so the form waits until it finishes or
            ' fails. Both IP settings change only on success; a failure leaves them as they were.
            Dim myAddress As String = My.Settings.ZENRETIX_SM_Lien_site_obtention_IP
            SourceIP = DownloadSource(myAddress, "IE")
            My.Settings.ZENRETIX_IPConnector_IP_compléte = SourceIP
            My.Settings.ZENRETIX_IPConnector_Obtenue = True
        Catch ex As Exception
            SourceIP = "Adresse IP client non obtenue"

        End Try


        If My.Settings.ZENRETIX_SM_Finalisation_MAJ = True Then
            Me.Label2.Text = "Cet outil va vous aider étape par étape à revérifier, voire modifier, si nécessaire, les paramétres concernant votre application ZENRETIX Surveillance météorologique suite à sa mise à jour." & vbCrLf & "La durée du paramétrage est inférieure à 5 minutes et ne vous sera plus redemandé." & vbCrLf & "Avant de continuer, veuillez préparer votre clé de licence, si celle-ci est nécessaire." & vbCrLf & vbCrLf & "Pour commencer le paramétrage, cliquez sur Suivant."
        End If

        ' Both update flags assign the same text, so having both set gives the same result as
        ' having one.
        If My.Settings.ZENRETIX_SM_Nouvelle_Upgrade = True Then
            Me.Label2.Text = "Cet outil va vous aider étape par étape à revérifier, voire modifier, si nécessaire, les paramétres concernant votre application ZENRETIX Surveillance météorologique suite à sa mise à jour." & vbCrLf & "La durée du paramétrage est inférieure à 5 minutes et ne vous sera plus redemandé." & vbCrLf & "Avant de continuer, veuillez préparer votre clé de licence, si celle-ci est nécessaire." & vbCrLf & vbCrLf & "Pour commencer le paramétrage, cliquez sur Suivant."
        End If

        If My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True Then
            Me.Label_connexionerreur.Visible = True
        End If

        '*******************************************
        ' Controle de l'existence du fichier de préférences utilisateur
        '*******************************************

        Dim myPath As String
        Dim exists As Boolean
        ' CreateDirectory does nothing when the folder exists, so the file check below always runs
        ' against an existing folder.
        myPath = GetAppData()
        IO.Directory.CreateDirectory(myPath)
        exists = System.IO.File.Exists(myPath & "\settings.sms")

        ' Without a previous settings.sms, "Non" is forced and "Oui" disabled, so the user cannot
        ' choose to import older preferences.
        If exists = True Then
        Else
            Me.oui_check.Enabled = False
            Me.oui_check.Text = "Oui"
            Me.non_check.Checked = True
            Me.non_check.Text = "Non (Aucun fichier de paramétres utilisateur correspondant à une précédente version n'a été trouvé)"
        End If

        '*******************************************
        ' compatibilité des écrans avec gimp
        '*******************************************

        Me.BackColor = Color.FromArgb(226, 236, 236)
        ' The same RGB value (226, 236, 236) is applied to the form and to each tab page so that
        ' they match.
        Me.TabPage1.BackColor = Color.FromArgb(226, 236, 236)
        Me.TabPage2.BackColor = Color.FromArgb(226, 236, 236)
        Me.TabPage3.BackColor = Color.FromArgb(226, 236, 236)
        Me.TabPage4.BackColor = Color.FromArgb(226, 236, 236)
        Me.TabPage5.BackColor = Color.FromArgb(226, 236, 236)

        '*******************************************
        ' modif pour assistant totalcare
        '*******************************************

        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Executee = False
        ' Both registration-wizard flags are reset on every load. My.Settings.Save is called only
        ' on the confirmed-quit path of this form.
        My.Settings.ZENRETIX_SM_Assistant_Inscription_Avertissement = False

        ToolTip1.ShowAlways = True
        ' If getVersion returns Nothing, the & operator treats it as an empty string, so the
        ' tooltip simply ends after the colon.
        ToolTip1.SetToolTip(Me.Informations_image, "Votre version de Windows est: " & getVersion())

    End Sub


    Private Sub Bienvenue_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim resultéquitter As MsgBoxResult

        ' verif is "0" from the wizard's start, so quitting asks first. The end step sets it to "1"
        ' to close without asking.
        If verif = "0" Then

            ' A Yes/No question box whose answer decides between quitting and cancelling the
            ' close.
            resultéquitter = MsgBox("Êtes-vous sûr de vouloir quitter l'assistant de paramétrage de ZENRETIX Surveillance météorologique?" & vbCrLf & vbCrLf & "Si vous décidez de quitter l'assistant maintenant, l'application se fermera et l'assistant redémarrera au prochain démarrage.", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Fermeture de l'assistant de paramétrage")

            If resultéquitter = MsgBoxResult.Yes Then

                ' These flags mark the next start as a first start again, matching the message
                ' that the assistant will restart. Save persists them before Fermeture is shown.
                My.Settings.ZENRETIX_SM_Arrêt_incorrect = False
                My.Settings.ZENRETIX_SM_Application_Correctif = False
                My.Settings.ZENRETIX_SM_1er_demarrage = True
                My.Settings.ZENRETIX_SM_Finalisation_ecran_accueil = True
                My.Settings.Save()
                ' Stops the background sound that the load handler may have started in its
                ' fallback path.
                My.Computer.Audio.Stop()
                Fermeture.ShowDialog()

            Else

                ' Cancelling the FormClosing event keeps the wizard open at its current step.
                e.Cancel = True

            End If

        Else

        End If

    End Sub

End Class
