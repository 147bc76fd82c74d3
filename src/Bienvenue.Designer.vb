<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bienvenue
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nouveautes = New System.Windows.Forms.Button()
        Me.AxShockwaveFlash1 = New AxShockwaveFlashObjects.AxShockwaveFlash()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.explications = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Button_activation = New System.Windows.Forms.Button()
        Me.message_activation = New System.Windows.Forms.Label()
        Me.PictureBox_activation = New System.Windows.Forms.PictureBox()
        Me.final_verification = New System.Windows.Forms.PictureBox()
        Me.Label_activationOK = New System.Windows.Forms.Label()
        Me.Label_licenceOK_explications = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.licence_final = New System.Windows.Forms.TextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.si_inscription_totalcare = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Nom = New System.Windows.Forms.Label()
        Me.TextBox_nom = New System.Windows.Forms.TextBox()
        Me.Prénom = New System.Windows.Forms.Label()
        Me.TextBox_prenom = New System.Windows.Forms.TextBox()
        Me.mail = New System.Windows.Forms.Label()
        Me.TextBox_mail = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox_version_windows = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox_Vousetnous = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_vousnous_plus = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.oui_check = New System.Windows.Forms.RadioButton()
        Me.non_check = New System.Windows.Forms.RadioButton()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_son = New System.Windows.Forms.PictureBox()
        Me.Informations_image = New System.Windows.Forms.PictureBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label_connexionerreur = New System.Windows.Forms.Label()
        Me.Button_ignorer = New System.Windows.Forms.Button()
        Me.precedent_button = New System.Windows.Forms.Button()
        Me.Suivant_Button = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Activation = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_activation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.final_verification, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.si_inscription_totalcare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_son, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Informations_image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.ItemSize = New System.Drawing.Size(0, 1)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(640, 410)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.PictureBox10)
        Me.TabPage1.Controls.Add(Me.AxShockwaveFlash1)
        Me.TabPage1.Controls.Add(Me.nouveautes)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 5)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(632, 401)
        Me.TabPage1.Text = "Bienvenue"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.PictureBox11)
        Me.TabPage2.Controls.Add(Me.RichTextBox1)
        Me.TabPage2.Controls.Add(Me.licence_final)
        Me.TabPage2.Controls.Add(Me.LinkLabel1)
        Me.TabPage2.Controls.Add(Me.Label_licenceOK_explications)
        Me.TabPage2.Controls.Add(Me.Label_activationOK)
        Me.TabPage2.Controls.Add(Me.final_verification)
        Me.TabPage2.Controls.Add(Me.PictureBox_activation)
        Me.TabPage2.Controls.Add(Me.message_activation)
        Me.TabPage2.Controls.Add(Me.Button_activation)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.explications)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 5)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(632, 401)
        Me.TabPage2.Text = "Clé produit"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PictureBox12)
        Me.TabPage3.Controls.Add(Me.MaskedTextBox2)
        Me.TabPage3.Controls.Add(Me.MaskedTextBox1)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.si_inscription_totalcare)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.PictureBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 5)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(632, 401)
        Me.TabPage3.Text = "ZENRETIX Total Care"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.PictureBox14)
        Me.TabPage4.Controls.Add(Me.PictureBox13)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.non_check)
        Me.TabPage4.Controls.Add(Me.oui_check)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.PictureBox4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 5)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(632, 401)
        Me.TabPage4.Text = "Préférences"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.PictureBox24)
        Me.TabPage5.Controls.Add(Me.PictureBox16)
        Me.TabPage5.Controls.Add(Me.PictureBox15)
        Me.TabPage5.Controls.Add(Me.Label10)
        Me.TabPage5.Controls.Add(Me.PictureBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 5)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(632, 401)
        Me.TabPage5.Text = "Fin"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 401)
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(150, 401)
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(150, 401)
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(150, 401)
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(150, 401)
        Me.PictureBox5.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(165, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(450, 45)
        Me.Label1.Text = "Bienvenue dans ZENRETIX Surveillance météorologique"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(165, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(450, 150)
        Me.Label2.Text = "Cet outil va vous aider étape par étape à paramétrer votre application ZENRETIX Surveillance météorologique." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "La durée du paramétrage est inférieure à 5 minutes et ne vous sera plus redemandé." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Avant de continuer, veuillez préparer votre clé de licence." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pour commencer le paramétrage, cliquez sur Suivant."
        '
        'nouveautes
        '
        Me.nouveautes.Location = New System.Drawing.Point(165, 230)
        Me.nouveautes.Name = "nouveautes"
        Me.nouveautes.Size = New System.Drawing.Size(200, 25)
        Me.nouveautes.TabIndex = 1
        Me.nouveautes.Text = "Découvrir les nouveautés..."
        Me.nouveautes.UseVisualStyleBackColor = True
        '
        'AxShockwaveFlash1
        '
        Me.AxShockwaveFlash1.Location = New System.Drawing.Point(165, 270)
        Me.AxShockwaveFlash1.Name = "AxShockwaveFlash1"
        Me.AxShockwaveFlash1.Size = New System.Drawing.Size(450, 120)
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(580, 230)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox10.TabStop = False
        '
        'explications
        '
        Me.explications.Location = New System.Drawing.Point(165, 20)
        Me.explications.Name = "explications"
        Me.explications.Size = New System.Drawing.Size(450, 60)
        Me.explications.Text = "Entrez la clé produit de 25 caractères fournie avec votre licence, puis cliquez sur Activation." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "L'activation nécessite une connexion internet."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(165, 90)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(450, 60)
        Me.GroupBox1.Text = "Clé produit"
        '
        'TextBox1
        '
        Me.TextBox1.MaxLength = 5
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox1.Location = New System.Drawing.Point(15, 25)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(70, 20)
        Me.TextBox1.TabIndex = 2
        '
        'TextBox2
        '
        Me.TextBox2.MaxLength = 5
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.Location = New System.Drawing.Point(100, 25)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(70, 20)
        Me.TextBox2.TabIndex = 3
        '
        'TextBox3
        '
        Me.TextBox3.MaxLength = 5
        Me.TextBox3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox3.Location = New System.Drawing.Point(185, 25)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(70, 20)
        Me.TextBox3.TabIndex = 4
        '
        'TextBox4
        '
        Me.TextBox4.MaxLength = 5
        Me.TextBox4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox4.Location = New System.Drawing.Point(270, 25)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(70, 20)
        Me.TextBox4.TabIndex = 5
        '
        'TextBox5
        '
        Me.TextBox5.MaxLength = 5
        Me.TextBox5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox5.Location = New System.Drawing.Point(355, 25)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(70, 20)
        Me.TextBox5.TabIndex = 6
        '
        'Button_activation
        '
        Me.Button_activation.Location = New System.Drawing.Point(165, 160)
        Me.Button_activation.Name = "Button_activation"
        Me.Button_activation.Size = New System.Drawing.Size(120, 25)
        Me.Button_activation.TabIndex = 7
        Me.Button_activation.Text = "Activation"
        Me.Button_activation.UseVisualStyleBackColor = True
        '
        'message_activation
        '
        Me.message_activation.Visible = False
        Me.message_activation.Location = New System.Drawing.Point(205, 165)
        Me.message_activation.Name = "message_activation"
        Me.message_activation.Size = New System.Drawing.Size(300, 20)
        Me.message_activation.Text = "Activation en cours, veuillez patienter..."
        '
        'PictureBox_activation
        '
        Me.PictureBox_activation.Visible = False
        Me.PictureBox_activation.Location = New System.Drawing.Point(165, 160)
        Me.PictureBox_activation.Name = "PictureBox_activation"
        Me.PictureBox_activation.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox_activation.TabStop = False
        '
        'final_verification
        '
        Me.final_verification.Visible = False
        Me.final_verification.Location = New System.Drawing.Point(165, 90)
        Me.final_verification.Name = "final_verification"
        Me.final_verification.Size = New System.Drawing.Size(32, 32)
        Me.final_verification.TabStop = False
        '
        'Label_activationOK
        '
        Me.Label_activationOK.Visible = False
        Me.Label_activationOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label_activationOK.Location = New System.Drawing.Point(205, 90)
        Me.Label_activationOK.Name = "Label_activationOK"
        Me.Label_activationOK.Size = New System.Drawing.Size(410, 20)
        Me.Label_activationOK.Text = "Activation réussie!"
        '
        'Label_licenceOK_explications
        '
        Me.Label_licenceOK_explications.Visible = False
        Me.Label_licenceOK_explications.Location = New System.Drawing.Point(205, 115)
        Me.Label_licenceOK_explications.Name = "Label_licenceOK_explications"
        Me.Label_licenceOK_explications.Size = New System.Drawing.Size(410, 60)
        Me.Label_licenceOK_explications.Text = "Votre clé produit a été activée. Nous vous en remercions." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pour continuer, cliquez sur Suivant."
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(165, 200)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(300, 20)
        Me.LinkLabel1.TabIndex = 8
        Me.LinkLabel1.Text = "Se procurer une clé produit..."
        '
        'licence_final
        '
        Me.licence_final.Visible = False
        Me.licence_final.Location = New System.Drawing.Point(165, 230)
        Me.licence_final.Name = "licence_final"
        Me.licence_final.Size = New System.Drawing.Size(200, 20)
        Me.licence_final.TabIndex = 9
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Visible = False
        Me.RichTextBox1.Location = New System.Drawing.Point(165, 260)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(200, 40)
        Me.RichTextBox1.TabIndex = 10
        Me.RichTextBox1.Text = ""
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(580, 350)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox11.TabStop = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(165, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(450, 45)
        Me.Label6.Text = "L'inscription à ZENRETIX Total Care permet d'offrir une assistance plus efficace et de nous envoyer des rapports de bug, des avis de temps dangereux et bien plus..."
        '
        'si_inscription_totalcare
        '
        Me.si_inscription_totalcare.Visible = False
        Me.si_inscription_totalcare.Location = New System.Drawing.Point(580, 5)
        Me.si_inscription_totalcare.Name = "si_inscription_totalcare"
        Me.si_inscription_totalcare.Size = New System.Drawing.Size(32, 32)
        Me.si_inscription_totalcare.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox_mail)
        Me.GroupBox2.Controls.Add(Me.mail)
        Me.GroupBox2.Controls.Add(Me.TextBox_prenom)
        Me.GroupBox2.Controls.Add(Me.Prénom)
        Me.GroupBox2.Controls.Add(Me.TextBox_nom)
        Me.GroupBox2.Controls.Add(Me.Nom)
        Me.GroupBox2.Controls.Add(Me.PictureBox8)
        Me.GroupBox2.Location = New System.Drawing.Point(165, 50)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(450, 95)
        Me.GroupBox2.Text = "Identité"
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(10, 20)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox8.TabStop = False
        '
        'Nom
        '
        Me.Nom.Location = New System.Drawing.Point(50, 20)
        Me.Nom.Name = "Nom"
        Me.Nom.Size = New System.Drawing.Size(100, 20)
        Me.Nom.Text = "Nom:"
        '
        'TextBox_nom
        '
        Me.TextBox_nom.Location = New System.Drawing.Point(155, 18)
        Me.TextBox_nom.Name = "TextBox_nom"
        Me.TextBox_nom.Size = New System.Drawing.Size(280, 20)
        Me.TextBox_nom.TabIndex = 11
        '
        'Prénom
        '
        Me.Prénom.Location = New System.Drawing.Point(50, 44)
        Me.Prénom.Name = "Prénom"
        Me.Prénom.Size = New System.Drawing.Size(100, 20)
        Me.Prénom.Text = "Prénom:"
        '
        'TextBox_prenom
        '
        Me.TextBox_prenom.Location = New System.Drawing.Point(155, 42)
        Me.TextBox_prenom.Name = "TextBox_prenom"
        Me.TextBox_prenom.Size = New System.Drawing.Size(280, 20)
        Me.TextBox_prenom.TabIndex = 12
        '
        'mail
        '
        Me.mail.Location = New System.Drawing.Point(50, 68)
        Me.mail.Name = "mail"
        Me.mail.Size = New System.Drawing.Size(100, 20)
        Me.mail.Text = "Adresse e-mail:"
        '
        'TextBox_mail
        '
        Me.TextBox_mail.Location = New System.Drawing.Point(155, 66)
        Me.TextBox_mail.Name = "TextBox_mail"
        Me.TextBox_mail.Size = New System.Drawing.Size(280, 20)
        Me.TextBox_mail.TabIndex = 13
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton5)
        Me.GroupBox5.Controls.Add(Me.RadioButton4)
        Me.GroupBox5.Controls.Add(Me.RadioButton3)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.ComboBox_version_windows)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.PictureBox9)
        Me.GroupBox5.Location = New System.Drawing.Point(165, 148)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(450, 70)
        Me.GroupBox5.Text = "Windows et optique d'utilisation"
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(10, 20)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox9.TabStop = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(50, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 20)
        Me.Label7.Text = "Version de Windows:"
        '
        'ComboBox_version_windows
        '
        Me.ComboBox_version_windows.Items.AddRange(New Object() {"Windows 95", "Windows 98", "Windows 98 Second Edition", "Windows Me", "Windows NT 3.51", "Windows NT 4.0", "Windows 2000", "Windows XP", "Windows Server 2003", "Windows Vista", "Windows 7"})
        Me.ComboBox_version_windows.Location = New System.Drawing.Point(155, 18)
        Me.ComboBox_version_windows.Name = "ComboBox_version_windows"
        Me.ComboBox_version_windows.Size = New System.Drawing.Size(280, 21)
        Me.ComboBox_version_windows.TabIndex = 14
        Me.ComboBox_version_windows.Text = "Choisir dans la liste..."
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(50, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 20)
        Me.Label8.Text = "Optique:"
        '
        'RadioButton3
        '
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(155, 42)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(100, 20)
        Me.RadioButton3.TabIndex = 15
        Me.RadioButton3.Text = "Professionnelle"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(260, 42)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(80, 20)
        Me.RadioButton4.TabIndex = 16
        Me.RadioButton4.Text = "Privée"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(345, 42)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(90, 20)
        Me.RadioButton5.TabIndex = 17
        Me.RadioButton5.Text = "Scolaire"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.PictureBox7)
        Me.GroupBox3.Location = New System.Drawing.Point(165, 221)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(450, 50)
        Me.GroupBox3.Text = "E-mailing"
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(10, 15)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox7.TabStop = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(50, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(250, 20)
        Me.Label5.Text = "Recevoir les informations de ZENRETIX Total Care:"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(310, 18)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(50, 20)
        Me.RadioButton1.TabIndex = 18
        Me.RadioButton1.Text = "Oui"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(370, 18)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(50, 20)
        Me.RadioButton2.TabIndex = 19
        Me.RadioButton2.Text = "Non"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox_vousnous_plus)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.ComboBox_Vousetnous)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.PictureBox6)
        Me.GroupBox4.Location = New System.Drawing.Point(165, 274)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(450, 75)
        Me.GroupBox4.Text = "Vous et nous"
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(10, 20)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox6.TabStop = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(50, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.Text = "Connu par:"
        '
        'ComboBox_Vousetnous
        '
        Me.ComboBox_Vousetnous.Items.AddRange(New Object() {"Internet", "Un ami", "La presse", "Un magasin", "Autre"})
        Me.ComboBox_Vousetnous.Location = New System.Drawing.Point(155, 18)
        Me.ComboBox_Vousetnous.Name = "ComboBox_Vousetnous"
        Me.ComboBox_Vousetnous.Size = New System.Drawing.Size(280, 21)
        Me.ComboBox_Vousetnous.TabIndex = 20
        Me.ComboBox_Vousetnous.Text = "Choisir dans la liste..."
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(50, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "Plus précisément:"
        '
        'TextBox_vousnous_plus
        '
        Me.TextBox_vousnous_plus.Location = New System.Drawing.Point(155, 44)
        Me.TextBox_vousnous_plus.Name = "TextBox_vousnous_plus"
        Me.TextBox_vousnous_plus.Size = New System.Drawing.Size(280, 20)
        Me.TextBox_vousnous_plus.TabIndex = 21
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(165, 355)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(410, 40)
        Me.Label9.Text = "Vos informations ne sont utilisées que par ZENRETIX Total Care."
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Visible = False
        Me.MaskedTextBox1.Location = New System.Drawing.Point(165, 375)
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(60, 20)
        Me.MaskedTextBox1.TabIndex = 22
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.Visible = False
        Me.MaskedTextBox2.Location = New System.Drawing.Point(230, 375)
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.Size = New System.Drawing.Size(60, 20)
        Me.MaskedTextBox2.TabIndex = 23
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(580, 355)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox12.TabStop = False
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(165, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(450, 40)
        Me.Label20.Text = "Souhaitez-vous conserver les paramétres de la précédente version de ZENRETIX Surveillance météorologique?"
        '
        'oui_check
        '
        Me.oui_check.Checked = True
        Me.oui_check.Location = New System.Drawing.Point(185, 70)
        Me.oui_check.Name = "oui_check"
        Me.oui_check.Size = New System.Drawing.Size(430, 20)
        Me.oui_check.TabIndex = 24
        Me.oui_check.Text = "Oui (Conserver les paramétres utilisateur)"
        Me.oui_check.UseVisualStyleBackColor = True
        '
        'non_check
        '
        Me.non_check.Location = New System.Drawing.Point(185, 95)
        Me.non_check.Name = "non_check"
        Me.non_check.Size = New System.Drawing.Size(430, 40)
        Me.non_check.TabIndex = 25
        Me.non_check.Text = "Non (Rétablir les paramétres par défaut)"
        Me.non_check.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(165, 150)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(450, 60)
        Me.Label24.Text = "Les paramétres pourront être modifiés à tout moment depuis les options avancées."
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(580, 350)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Location = New System.Drawing.Point(540, 350)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox14.TabStop = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(165, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(450, 80)
        Me.Label10.Text = "Le paramétrage de ZENRETIX Surveillance météorologique est terminé." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pour ouvrir l'application, cliquez sur Fermer."
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(500, 350)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Location = New System.Drawing.Point(540, 350)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox16.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Location = New System.Drawing.Point(580, 350)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox24.TabStop = False
        '
        'PictureBox_son
        '
        Me.PictureBox_son.Image = Global.VelleZa.My.Resources.Resources.son_OK
        Me.PictureBox_son.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_son.Location = New System.Drawing.Point(12, 420)
        Me.PictureBox_son.Name = "PictureBox_son"
        Me.PictureBox_son.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox_son.TabStop = False
        '
        'Informations_image
        '
        Me.Informations_image.Location = New System.Drawing.Point(50, 420)
        Me.Informations_image.Name = "Informations_image"
        Me.Informations_image.Size = New System.Drawing.Size(32, 32)
        Me.Informations_image.TabStop = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(90, 425)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(180, 16)
        Me.ProgressBar1.TabIndex = 26
        '
        'Label_connexionerreur
        '
        Me.Label_connexionerreur.Visible = False
        Me.Label_connexionerreur.Location = New System.Drawing.Point(90, 445)
        Me.Label_connexionerreur.Name = "Label_connexionerreur"
        Me.Label_connexionerreur.Size = New System.Drawing.Size(330, 20)
        Me.Label_connexionerreur.Text = "Connexion internet défaillante: certaines étapes peuvent échouer."
        '
        'Button_ignorer
        '
        Me.Button_ignorer.Visible = False
        Me.Button_ignorer.Location = New System.Drawing.Point(275, 420)
        Me.Button_ignorer.Name = "Button_ignorer"
        Me.Button_ignorer.Size = New System.Drawing.Size(135, 25)
        Me.Button_ignorer.TabIndex = 27
        Me.Button_ignorer.Text = "Ignorer l'inscription"
        Me.Button_ignorer.UseVisualStyleBackColor = True
        '
        'precedent_button
        '
        Me.precedent_button.Visible = False
        Me.precedent_button.Location = New System.Drawing.Point(415, 420)
        Me.precedent_button.Name = "precedent_button"
        Me.precedent_button.Size = New System.Drawing.Size(100, 25)
        Me.precedent_button.TabIndex = 28
        Me.precedent_button.Text = "< Précédent"
        Me.precedent_button.UseVisualStyleBackColor = True
        '
        'Suivant_Button
        '
        Me.Suivant_Button.Location = New System.Drawing.Point(520, 420)
        Me.Suivant_Button.Name = "Suivant_Button"
        Me.Suivant_Button.Size = New System.Drawing.Size(100, 25)
        Me.Suivant_Button.TabIndex = 29
        Me.Suivant_Button.Text = "Suivant >"
        Me.Suivant_Button.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        '
        'Activation
        '
        Me.Activation.Interval = 100
        '
        'Timer1
        '
        Me.Timer1.Interval = 100
        '
        'Bienvenue
        '
        Me.AcceptButton = Me.Suivant_Button
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 470)
        Me.Controls.Add(Me.Suivant_Button)
        Me.Controls.Add(Me.precedent_button)
        Me.Controls.Add(Me.Button_ignorer)
        Me.Controls.Add(Me.Label_connexionerreur)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Informations_image)
        Me.Controls.Add(Me.PictureBox_son)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Bienvenue"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Assistant de paramétrage de ZENRETIX Surveillance météorologique"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_activation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.final_verification, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.si_inscription_totalcare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_son, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Informations_image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Suivant_Button As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents precedent_button As System.Windows.Forms.Button
    Friend WithEvents Button_ignorer As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents explications As System.Windows.Forms.Label
    Friend WithEvents Button_activation As System.Windows.Forms.Button
    Friend WithEvents licence_final As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Activation As System.Windows.Forms.Timer
    Friend WithEvents Label_licenceOK_explications As System.Windows.Forms.Label
    Friend WithEvents Label_activationOK As System.Windows.Forms.Label
    Friend WithEvents final_verification As System.Windows.Forms.PictureBox
    Friend WithEvents message_activation As System.Windows.Forms.Label
    Friend WithEvents PictureBox_activation As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_vousnous_plus As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_Vousetnous As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox_prenom As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_mail As System.Windows.Forms.TextBox
    Friend WithEvents mail As System.Windows.Forms.Label
    Friend WithEvents TextBox_nom As System.Windows.Forms.TextBox
    Friend WithEvents Prénom As System.Windows.Forms.Label
    Friend WithEvents Nom As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_version_windows As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
