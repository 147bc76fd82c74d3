Partial Class Options
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Options))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.choix_delais_reactualisation = New System.Windows.Forms.ComboBox()
        Me.option_interval_timer = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.autorisation_meteo_ville = New System.Windows.Forms.CheckBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.notify = New System.Windows.Forms.CheckBox()
        Me.minutes = New System.Windows.Forms.Label()
        Me.automatique = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lecture_logoff = New System.Windows.Forms.Button()
        Me.musique_arrêt = New System.Windows.Forms.ComboBox()
        Me.Lecture_logon = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.musique_démarrage = New System.Windows.Forms.ComboBox()
        Me.musique = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.smartnavigator_par_défaut = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ComboBox_cartes2 = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.ComboBox_cartes1 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.choix_accueil = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.infosbulles_checkbox = New System.Windows.Forms.CheckBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.CheckBox_sirène_alertes = New System.Windows.Forms.CheckBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.CheckBox_animations_alertes = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.afficher_date = New System.Windows.Forms.RadioButton()
        Me.afficher_heure = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Redémarrer = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.theme_graphique = New System.Windows.Forms.ComboBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.application_thèmes_smartnavigator = New System.Windows.Forms.CheckBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_zenretix_rr_demarrage = New System.Windows.Forms.CheckBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ComboBox_minutes_sauvegarde = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.CheckBox_sauvegarder = New System.Windows.Forms.CheckBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.intuitive_ZENRETIX_Total_Care = New System.Windows.Forms.CheckBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.ZENRETIX_SmartBoost = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.gestion_arrêts_non_planifiés = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Aide_logo = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.option_interval_timer.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Aide_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(477, 446)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OK_Button.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Cancel_Button.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Annuler"
        '
        'choix_delais_reactualisation
        '
        Me.choix_delais_reactualisation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.choix_delais_reactualisation.FormattingEnabled = True
        Me.choix_delais_reactualisation.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.choix_delais_reactualisation.Items.AddRange(New Object() {"1", "2", "5", "10", "15", "30", "60"})
        Me.choix_delais_reactualisation.Location = New System.Drawing.Point(46, 71)
        Me.choix_delais_reactualisation.Name = "choix_delais_reactualisation"
        Me.choix_delais_reactualisation.Size = New System.Drawing.Size(57, 21)
        Me.choix_delais_reactualisation.TabIndex = 1
        '
        'option_interval_timer
        '
        Me.option_interval_timer.Controls.Add(Me.Label20)
        Me.option_interval_timer.Controls.Add(Me.autorisation_meteo_ville)
        Me.option_interval_timer.Controls.Add(Me.PictureBox2)
        Me.option_interval_timer.Controls.Add(Me.notify)
        Me.option_interval_timer.Controls.Add(Me.minutes)
        Me.option_interval_timer.Controls.Add(Me.automatique)
        Me.option_interval_timer.Controls.Add(Me.choix_delais_reactualisation)
        Me.option_interval_timer.Controls.Add(Me.Label5)
        Me.option_interval_timer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.option_interval_timer.Location = New System.Drawing.Point(6, 75)
        Me.option_interval_timer.Name = "option_interval_timer"
        Me.option_interval_timer.Size = New System.Drawing.Size(477, 140)
        Me.option_interval_timer.TabIndex = 52
        Me.option_interval_timer.TabStop = False
        Me.option_interval_timer.Text = "Réactualisation automatique des données"
        '
        'Label20
        '
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(43, 19)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(381, 13)
        Me.Label20.TabIndex = 60
        Me.Label20.Text = "Permet d'autoriser la mise à jour automatique des données météorologiques."
        '
        'autorisation_meteo_ville
        '
        Me.autorisation_meteo_ville.AutoSize = True
        Me.autorisation_meteo_ville.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.autorisation_meteo_ville.Location = New System.Drawing.Point(47, 119)
        Me.autorisation_meteo_ville.Name = "autorisation_meteo_ville"
        Me.autorisation_meteo_ville.Size = New System.Drawing.Size(334, 17)
        Me.autorisation_meteo_ville.TabIndex = 61
        Me.autorisation_meteo_ville.Text = "Autoriser la réactualisation automatique de la météo de votre ville."
        Me.autorisation_meteo_ville.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(31, 37)
        Me.PictureBox2.TabIndex = 60
        Me.PictureBox2.TabStop = False
        '
        'notify
        '
        Me.notify.AutoSize = True
        Me.notify.Checked = True
        Me.notify.CheckState = System.Windows.Forms.CheckState.Checked
        Me.notify.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.notify.Location = New System.Drawing.Point(47, 98)
        Me.notify.Name = "notify"
        Me.notify.Size = New System.Drawing.Size(287, 17)
        Me.notify.TabIndex = 56
        Me.notify.Text = "Emettre un son lorsqu'une réactualisation est effectuée."
        Me.notify.UseVisualStyleBackColor = True
        '
        'minutes
        '
        Me.minutes.AutoSize = True
        Me.minutes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.minutes.Location = New System.Drawing.Point(109, 79)
        Me.minutes.Name = "minutes"
        Me.minutes.Size = New System.Drawing.Size(51, 13)
        Me.minutes.TabIndex = 55
        Me.minutes.Text = "minutes."
        '
        'automatique
        '
        Me.automatique.AutoSize = True
        Me.automatique.Checked = True
        Me.automatique.CheckState = System.Windows.Forms.CheckState.Checked
        Me.automatique.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.automatique.Location = New System.Drawing.Point(46, 35)
        Me.automatique.Name = "automatique"
        Me.automatique.Size = New System.Drawing.Size(277, 17)
        Me.automatique.TabIndex = 54
        Me.automatique.Text = "Autoriser la réactualisation automatique des données."
        Me.automatique.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(43, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(432, 13)
        Me.Label5.TabIndex = 53
        Me.Label5.Text = "Délais entre les réactualisations automatiques. (En minutes)"
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(46, 52)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(186, 23)
        Me.Button1.TabIndex = 53
        Me.Button1.Text = "Rétablir les paramétres d'origine"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.PictureBox6)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.lecture_logoff)
        Me.GroupBox2.Controls.Add(Me.musique_arrêt)
        Me.GroupBox2.Controls.Add(Me.Lecture_logon)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.musique_démarrage)
        Me.GroupBox2.Controls.Add(Me.musique)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(477, 98)
        Me.GroupBox2.TabIndex = 56
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ouverture et fermeture du programme"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(43, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(364, 13)
        Me.Label8.TabIndex = 65
        Me.Label8.Text = "Un son peut-être jouée à l'ouverture et à la fermeture du programme."
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(34, 37)
        Me.PictureBox6.TabIndex = 64
        Me.PictureBox6.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(257, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(147, 13)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "Choix du son de fermeture:"
        '
        'lecture_logoff
        '
        Me.lecture_logoff.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lecture_logoff.Font = New System.Drawing.Font("Wingdings 3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lecture_logoff.Image = CType(resources.GetObject("lecture_logoff.Image"), System.Drawing.Image)
        Me.lecture_logoff.Location = New System.Drawing.Point(432, 70)
        Me.lecture_logoff.Name = "lecture_logoff"
        Me.lecture_logoff.Size = New System.Drawing.Size(29, 23)
        Me.lecture_logoff.TabIndex = 62
        Me.lecture_logoff.UseVisualStyleBackColor = True
        '
        'musique_arrêt
        '
        Me.musique_arrêt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.musique_arrêt.FormattingEnabled = True
        Me.musique_arrêt.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.musique_arrêt.Items.AddRange(New Object() {"Aucun son de fermeture", "Arrêt Cloud", "Arrêt futuriste", "Arrêt par défaut (Versions 4/5)", "Arrêt musical (Version 3)"})
        Me.musique_arrêt.Location = New System.Drawing.Point(260, 71)
        Me.musique_arrêt.Name = "musique_arrêt"
        Me.musique_arrêt.Size = New System.Drawing.Size(166, 21)
        Me.musique_arrêt.TabIndex = 61
        Me.musique_arrêt.Text = "Sélectionner un son..."
        '
        'Lecture_logon
        '
        Me.Lecture_logon.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Lecture_logon.Font = New System.Drawing.Font("Webdings", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Lecture_logon.Image = CType(resources.GetObject("Lecture_logon.Image"), System.Drawing.Image)
        Me.Lecture_logon.Location = New System.Drawing.Point(220, 70)
        Me.Lecture_logon.Margin = New System.Windows.Forms.Padding(0)
        Me.Lecture_logon.Name = "Lecture_logon"
        Me.Lecture_logon.Size = New System.Drawing.Size(29, 23)
        Me.Lecture_logon.TabIndex = 58
        Me.Lecture_logon.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Lecture_logon.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(43, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 13)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "Choix du son d'ouverture:"
        '
        'musique_démarrage
        '
        Me.musique_démarrage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.musique_démarrage.FormattingEnabled = True
        Me.musique_démarrage.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.musique_démarrage.Items.AddRange(New Object() {"Aucun son d'ouverture", "Démarrage minimal", "Démarrage Cloud", "Démarrage futuriste", "Démarrage par défaut (Versions 4/5)", "Démarrage musical (Version 3)"})
        Me.musique_démarrage.Location = New System.Drawing.Point(46, 71)
        Me.musique_démarrage.Name = "musique_démarrage"
        Me.musique_démarrage.Size = New System.Drawing.Size(168, 21)
        Me.musique_démarrage.TabIndex = 54
        Me.musique_démarrage.Text = "Sélectionner un son..."
        '
        'musique
        '
        Me.musique.AutoSize = True
        Me.musique.Checked = True
        Me.musique.CheckState = System.Windows.Forms.CheckState.Checked
        Me.musique.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.musique.Location = New System.Drawing.Point(46, 35)
        Me.musique.Name = "musique"
        Me.musique.Size = New System.Drawing.Size(287, 17)
        Me.musique.TabIndex = 54
        Me.musique.Text = "Emettre un son au démarrage et à l'arrêt du programme."
        Me.musique.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.PictureBox4)
        Me.GroupBox3.Controls.Add(Me.smartnavigator_par_défaut)
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(477, 59)
        Me.GroupBox3.TabIndex = 57
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Navigation sur internet depuis ZENRETIX Surveillance météorologique"
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(43, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(381, 13)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "Choisissez vos préférences de navigation internet."
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox4.TabIndex = 60
        Me.PictureBox4.TabStop = False
        '
        'smartnavigator_par_défaut
        '
        Me.smartnavigator_par_défaut.Checked = True
        Me.smartnavigator_par_défaut.CheckState = System.Windows.Forms.CheckState.Checked
        Me.smartnavigator_par_défaut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.smartnavigator_par_défaut.Location = New System.Drawing.Point(46, 35)
        Me.smartnavigator_par_défaut.Name = "smartnavigator_par_défaut"
        Me.smartnavigator_par_défaut.Size = New System.Drawing.Size(397, 17)
        Me.smartnavigator_par_défaut.TabIndex = 54
        Me.smartnavigator_par_défaut.Text = "Utiliser le navigateur internet integré ZENRETIX SmartNavigator™."
        Me.smartnavigator_par_défaut.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(126, -18)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(497, 438)
        Me.TabControl1.TabIndex = 58
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage1.Controls.Add(Me.GroupBox13)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.option_interval_timer)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(489, 412)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Général"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label19)
        Me.GroupBox13.Controls.Add(Me.ComboBox_cartes2)
        Me.GroupBox13.Controls.Add(Me.Label18)
        Me.GroupBox13.Controls.Add(Me.CheckBox3)
        Me.GroupBox13.Controls.Add(Me.PictureBox15)
        Me.GroupBox13.Controls.Add(Me.ComboBox_cartes1)
        Me.GroupBox13.Controls.Add(Me.Label17)
        Me.GroupBox13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.GroupBox13.Location = New System.Drawing.Point(6, 285)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(477, 121)
        Me.GroupBox13.TabIndex = 62
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Choix défini pour la comparaison de cartes"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(273, 72)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 13)
        Me.Label19.TabIndex = 64
        Me.Label19.Text = "2nd carte:"
        '
        'ComboBox_cartes2
        '
        Me.ComboBox_cartes2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ComboBox_cartes2.FormattingEnabled = True
        Me.ComboBox_cartes2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_cartes2.Items.AddRange(New Object() {"Bulletin de vigilance", "Prévision générale de phénomènes atmosphériques dangereux", "Prévision des orages", "Prévision du risque de tornade et de grêle", "Modéle GFS-Init - Température", "Modéle GFS-Init - Pression réduite en mer", "Modéle GFS-Init - Vent moyen", "Modéle GFS-Init - Rafales", "Modéle GFS-Init - Cisaillements", "Modéle GFS-Init - Précipitations 3h", "Modéle Thompson - Instabilité", "Modéle Mucarpe & Muli - Instabilité", "Localisation des foyers orageux en France", "Animation de localisation des foyers orageux en Europe", "Image fixe des impacts de foudre en France", "Image fixe des densités d'impacts de foudre en France", "Animation AUTOMATIQUE des impacts de foudre en France", "Animation CONTROLEE des impacts de foudre en France", "Animation AUTOMATIQUE des impacts de foudre en Europe", "Animation CONTROLEE des impacts de foudre en Europe", "Image satellite visible fixe de la France", "Image satellite infrarouge fixe de la France", "Image satellite visible fixe de l'Europe", "Image satellite infrarouge fixe de l'Europe", "Image satellite infrarouge HD fixe de l'Europe", "Animation satellite visible de la France", "Animation satellite infrarouge de la France", "Animation satellite visible de l'Europe", "Animation satellite infrarouge de l'Europe"})
        Me.ComboBox_cartes2.Location = New System.Drawing.Point(276, 88)
        Me.ComboBox_cartes2.Name = "ComboBox_cartes2"
        Me.ComboBox_cartes2.Size = New System.Drawing.Size(168, 21)
        Me.ComboBox_cartes2.TabIndex = 63
        Me.ComboBox_cartes2.Text = "Choisir une carte..."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(62, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 13)
        Me.Label18.TabIndex = 61
        Me.Label18.Text = "1ère carte:"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.CheckBox3.Location = New System.Drawing.Point(46, 48)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(375, 17)
        Me.CheckBox3.TabIndex = 62
        Me.CheckBox3.Text = "Autoriser la comparaison automatique de cartes définies dès le démarrage."
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(34, 37)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox15.TabIndex = 59
        Me.PictureBox15.TabStop = False
        '
        'ComboBox_cartes1
        '
        Me.ComboBox_cartes1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ComboBox_cartes1.FormattingEnabled = True
        Me.ComboBox_cartes1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_cartes1.Items.AddRange(New Object() {"Bulletin de vigilance", "Prévision générale de phénomènes atmosphériques dangereux", "Prévision des orages", "Prévision du risque de tornade et de grêle", "Modéle GFS-Init - Température", "Modéle GFS-Init - Pression réduite en mer", "Modéle GFS-Init - Vent moyen", "Modéle GFS-Init - Rafales", "Modéle GFS-Init - Cisaillements", "Modéle GFS-Init - Précipitations 3h", "Modéle Thompson - Instabilité", "Modéle Mucarpe & Muli - Instabilité", "Localisation des foyers orageux en France", "Animation de localisation des foyers orageux en Europe", "Image fixe des impacts de foudre en France", "Image fixe des densités d'impacts de foudre en France", "Animation AUTOMATIQUE des impacts de foudre en France", "Animation CONTROLEE des impacts de foudre en France", "Animation AUTOMATIQUE des impacts de foudre en Europe", "Animation CONTROLEE des impacts de foudre en Europe", "Image satellite visible fixe de la France", "Image satellite infrarouge fixe de la France", "Image satellite visible fixe de l'Europe", "Image satellite infrarouge fixe de l'Europe", "Image satellite infrarouge HD fixe de l'Europe", "Animation satellite visible de la France", "Animation satellite infrarouge de la France", "Animation satellite visible de l'Europe", "Animation satellite infrarouge de l'Europe"})
        Me.ComboBox_cartes1.Location = New System.Drawing.Point(65, 88)
        Me.ComboBox_cartes1.Name = "ComboBox_cartes1"
        Me.ComboBox_cartes1.Size = New System.Drawing.Size(168, 21)
        Me.ComboBox_cartes1.TabIndex = 1
        Me.ComboBox_cartes1.Text = "Choisir une carte..."
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(43, 19)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(412, 37)
        Me.Label17.TabIndex = 53
        Me.Label17.Text = "Ces cartes sont celles qui s'afficheront en premier lors de l'ouverture de l'onglet" & _
    " comparaison des cartes."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.choix_accueil)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(477, 63)
        Me.GroupBox1.TabIndex = 59
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Onglets de la page des cartes"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(34, 37)
        Me.PictureBox1.TabIndex = 59
        Me.PictureBox1.TabStop = False
        '
        'choix_accueil
        '
        Me.choix_accueil.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.choix_accueil.FormattingEnabled = True
        Me.choix_accueil.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.choix_accueil.Items.AddRange(New Object() {"Bulletin de vigilance", "Prévisions de phénomènes dangereux", "Détection de foyers orageux", "Radar impacts de foudre", "Animations radar impacts de foudre", "Images satellites fixes FRANCE/EUROPE", "Images satellites animées FRANCE/EUROPE", "Cartes avancées"})
        Me.choix_accueil.Location = New System.Drawing.Point(46, 35)
        Me.choix_accueil.Name = "choix_accueil"
        Me.choix_accueil.Size = New System.Drawing.Size(230, 21)
        Me.choix_accueil.TabIndex = 1
        Me.choix_accueil.Text = "Choisir une page de démarrage..."
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(43, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(381, 13)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "Cette page est celle qui s'affichera en premier lors de l'ouverture des cartes."
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.PictureBox3)
        Me.GroupBox5.Controls.Add(Me.infosbulles_checkbox)
        Me.GroupBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.GroupBox5.Location = New System.Drawing.Point(6, 221)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(477, 58)
        Me.GroupBox5.TabIndex = 58
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Infos-bulles"
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(43, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(401, 13)
        Me.Label4.TabIndex = 61
        Me.Label4.Text = "Les infos-bulles permettent de vous informer d'actualités en cours."
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(34, 33)
        Me.PictureBox3.TabIndex = 61
        Me.PictureBox3.TabStop = False
        '
        'infosbulles_checkbox
        '
        Me.infosbulles_checkbox.AutoSize = True
        Me.infosbulles_checkbox.Checked = True
        Me.infosbulles_checkbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.infosbulles_checkbox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.infosbulles_checkbox.Location = New System.Drawing.Point(46, 35)
        Me.infosbulles_checkbox.Name = "infosbulles_checkbox"
        Me.infosbulles_checkbox.Size = New System.Drawing.Size(271, 17)
        Me.infosbulles_checkbox.TabIndex = 54
        Me.infosbulles_checkbox.Text = "Afficher les infos-bulles d'informations au démarrage."
        Me.infosbulles_checkbox.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage6.Controls.Add(Me.GroupBox11)
        Me.TabPage6.Controls.Add(Me.GroupBox12)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(489, 412)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Alertes"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label15)
        Me.GroupBox11.Controls.Add(Me.PictureBox13)
        Me.GroupBox11.Controls.Add(Me.CheckBox_sirène_alertes)
        Me.GroupBox11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.GroupBox11.Location = New System.Drawing.Point(6, 8)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(477, 59)
        Me.GroupBox11.TabIndex = 63
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Sirène d'alertes météorologiques"
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(43, 19)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(428, 13)
        Me.Label15.TabIndex = 58
        Me.Label15.Text = "Une sirène peut être jouée afin d'attirer votre attention lors d'une alerte."
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox13.TabIndex = 60
        Me.PictureBox13.TabStop = False
        '
        'CheckBox_sirène_alertes
        '
        Me.CheckBox_sirène_alertes.Checked = True
        Me.CheckBox_sirène_alertes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_sirène_alertes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.CheckBox_sirène_alertes.Location = New System.Drawing.Point(46, 35)
        Me.CheckBox_sirène_alertes.Name = "CheckBox_sirène_alertes"
        Me.CheckBox_sirène_alertes.Size = New System.Drawing.Size(425, 17)
        Me.CheckBox_sirène_alertes.TabIndex = 54
        Me.CheckBox_sirène_alertes.Text = "Emettre une sirène lors d'une alerte météorologique."
        Me.CheckBox_sirène_alertes.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label16)
        Me.GroupBox12.Controls.Add(Me.PictureBox14)
        Me.GroupBox12.Controls.Add(Me.CheckBox_animations_alertes)
        Me.GroupBox12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.GroupBox12.Location = New System.Drawing.Point(6, 73)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(477, 59)
        Me.GroupBox12.TabIndex = 62
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Animations d'alertes météorologiques"
        Me.GroupBox12.Visible = False
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(43, 19)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(428, 13)
        Me.Label16.TabIndex = 58
        Me.Label16.Text = "Permet d'activer un effet visuel afin d'attirer votre attention lors d'une alerte."
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox14.TabIndex = 60
        Me.PictureBox14.TabStop = False
        '
        'CheckBox_animations_alertes
        '
        Me.CheckBox_animations_alertes.Checked = True
        Me.CheckBox_animations_alertes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_animations_alertes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.CheckBox_animations_alertes.Location = New System.Drawing.Point(46, 35)
        Me.CheckBox_animations_alertes.Name = "CheckBox_animations_alertes"
        Me.CheckBox_animations_alertes.Size = New System.Drawing.Size(397, 17)
        Me.CheckBox_animations_alertes.TabIndex = 54
        Me.CheckBox_animations_alertes.Text = "Utiliser l'animation lors d'une alerte météorologique."
        Me.CheckBox_animations_alertes.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage2.Controls.Add(Me.GroupBox18)
        Me.TabPage2.Controls.Add(Me.GroupBox17)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(489, 412)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Personnalisation"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.RadioButton1)
        Me.GroupBox18.Controls.Add(Me.RadioButton2)
        Me.GroupBox18.Controls.Add(Me.Label27)
        Me.GroupBox18.Controls.Add(Me.PictureBox20)
        Me.GroupBox18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.GroupBox18.Location = New System.Drawing.Point(6, 246)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(477, 77)
        Me.GroupBox18.TabIndex = 66
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Icônes météorologiques"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.RadioButton1.Location = New System.Drawing.Point(46, 54)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(111, 17)
        Me.RadioButton1.TabIndex = 62
        Me.RadioButton1.Text = "Icônes 2D simples"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Checked = True
        Me.RadioButton2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.RadioButton2.Location = New System.Drawing.Point(46, 35)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(214, 17)
        Me.RadioButton2.TabIndex = 61
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Icônes 3D complexes (Par défaut)"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(43, 19)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(428, 13)
        Me.Label27.TabIndex = 58
        Me.Label27.Text = "Vous pouvez choisir le type d'icônes météo. qui s'afficheront dans la météo de vot" & _
    "re ville."
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox20.TabIndex = 60
        Me.PictureBox20.TabStop = False
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.CheckBox4)
        Me.GroupBox17.Controls.Add(Me.PictureBox19)
        Me.GroupBox17.Controls.Add(Me.Label26)
        Me.GroupBox17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.GroupBox17.Location = New System.Drawing.Point(6, 178)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(477, 62)
        Me.GroupBox17.TabIndex = 66
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Sons météorologiques"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.CheckBox4.Location = New System.Drawing.Point(46, 35)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(370, 17)
        Me.CheckBox4.TabIndex = 66
        Me.CheckBox4.Text = "Emettre un son lors de l'affichage/actualisation de la météo de votre ville."
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(34, 36)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 65
        Me.PictureBox19.TabStop = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(43, 19)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(403, 13)
        Me.Label26.TabIndex = 64
        Me.Label26.Text = "Un son peut être joué lors d'une situation météo particuliére dans votre ville."
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.afficher_date)
        Me.GroupBox10.Controls.Add(Me.afficher_heure)
        Me.GroupBox10.Controls.Add(Me.Label14)
        Me.GroupBox10.Controls.Add(Me.PictureBox12)
        Me.GroupBox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.GroupBox10.Location = New System.Drawing.Point(6, 329)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(477, 77)
        Me.GroupBox10.TabIndex = 65
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Date et heure"
        '
        'afficher_date
        '
        Me.afficher_date.AutoSize = True
        Me.afficher_date.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.afficher_date.Location = New System.Drawing.Point(46, 54)
        Me.afficher_date.Name = "afficher_date"
        Me.afficher_date.Size = New System.Drawing.Size(96, 17)
        Me.afficher_date.TabIndex = 62
        Me.afficher_date.Text = "Afficher la date"
        Me.afficher_date.UseVisualStyleBackColor = True
        '
        'afficher_heure
        '
        Me.afficher_heure.AutoSize = True
        Me.afficher_heure.Checked = True
        Me.afficher_heure.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.afficher_heure.Location = New System.Drawing.Point(46, 35)
        Me.afficher_heure.Name = "afficher_heure"
        Me.afficher_heure.Size = New System.Drawing.Size(153, 17)
        Me.afficher_heure.TabIndex = 61
        Me.afficher_heure.TabStop = True
        Me.afficher_heure.Text = "Afficher l'heure (Par défaut)"
        Me.afficher_heure.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(43, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(428, 13)
        Me.Label14.TabIndex = 58
        Me.Label14.Text = "Afficher l'heure ou la date en haut à droite de l'écran principal."
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox12.TabIndex = 60
        Me.PictureBox12.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PictureBox5)
        Me.GroupBox4.Controls.Add(Me.Redémarrer)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.theme_graphique)
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(6, 110)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(477, 62)
        Me.GroupBox4.TabIndex = 64
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Thèmes visuels"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(34, 36)
        Me.PictureBox5.TabIndex = 65
        Me.PictureBox5.TabStop = False
        '
        'Redémarrer
        '
        Me.Redémarrer.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Redémarrer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Redémarrer.Location = New System.Drawing.Point(282, 33)
        Me.Redémarrer.Name = "Redémarrer"
        Me.Redémarrer.Size = New System.Drawing.Size(132, 23)
        Me.Redémarrer.TabIndex = 59
        Me.Redémarrer.Text = "Redémarrer maintenant"
        Me.Redémarrer.UseVisualStyleBackColor = True
        Me.Redémarrer.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(43, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(440, 13)
        Me.Label7.TabIndex = 64
        Me.Label7.Text = "Changer l'apparence de ZENRETIX Surveillance météorologique (Redémarrage nécessaire):"
        '
        'theme_graphique
        '
        Me.theme_graphique.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.theme_graphique.FormattingEnabled = True
        Me.theme_graphique.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.theme_graphique.Items.AddRange(New Object() {"Thème Cloud (Version 6)", "Thème orageux", "Thème ciel bleu", "Thème classique", "Thème métallique (Version 4.7)", "Thème orage d'été (Version 4.7)", "Thème coucher de soleil (Version 4.5)", "Thème nuageux (Version 4)", "Thème pluvieux (Version 4)"})
        Me.theme_graphique.Location = New System.Drawing.Point(46, 35)
        Me.theme_graphique.Name = "theme_graphique"
        Me.theme_graphique.Size = New System.Drawing.Size(230, 21)
        Me.theme_graphique.TabIndex = 54
        Me.theme_graphique.Text = "Sélectionner un thème..."
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(489, 412)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Navigation"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Controls.Add(Me.PictureBox8)
        Me.GroupBox7.Controls.Add(Me.application_thèmes_smartnavigator)
        Me.GroupBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.GroupBox7.Location = New System.Drawing.Point(6, 71)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(477, 59)
        Me.GroupBox7.TabIndex = 61
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Application des thèmes visuels pour SmartNavigator™"
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(43, 19)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(428, 13)
        Me.Label10.TabIndex = 58
        Me.Label10.Text = "ZENRETIX SmartNavigator n'applique pas par défaut les thèmes visuels."
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox8.TabIndex = 60
        Me.PictureBox8.TabStop = False
        '
        'application_thèmes_smartnavigator
        '
        Me.application_thèmes_smartnavigator.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.application_thèmes_smartnavigator.Location = New System.Drawing.Point(46, 35)
        Me.application_thèmes_smartnavigator.Name = "application_thèmes_smartnavigator"
        Me.application_thèmes_smartnavigator.Size = New System.Drawing.Size(425, 17)
        Me.application_thèmes_smartnavigator.TabIndex = 54
        Me.application_thèmes_smartnavigator.Text = "Appliquer les thèmes visuels avec SmartNavigator™."
        Me.application_thèmes_smartnavigator.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage7.Controls.Add(Me.PictureBox22)
        Me.TabPage7.Controls.Add(Me.GroupBox19)
        Me.TabPage7.Controls.Add(Me.GroupBox15)
        Me.TabPage7.Controls.Add(Me.GroupBox14)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(489, 412)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "ZENRETIX ReportReader"
        '
        'PictureBox22
        '
        Me.PictureBox22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(84, 227)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(310, 12)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox22.TabIndex = 66
        Me.PictureBox22.TabStop = False
        Me.PictureBox22.Visible = False
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Button2)
        Me.GroupBox19.Controls.Add(Me.TextBox2)
        Me.GroupBox19.Controls.Add(Me.Label32)
        Me.GroupBox19.Controls.Add(Me.TextBox1)
        Me.GroupBox19.Controls.Add(Me.ComboBox1)
        Me.GroupBox19.Controls.Add(Me.Label31)
        Me.GroupBox19.Controls.Add(Me.Label30)
        Me.GroupBox19.Controls.Add(Me.PictureBox21)
        Me.GroupBox19.Controls.Add(Me.Label29)
        Me.GroupBox19.Location = New System.Drawing.Point(6, 244)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(477, 136)
        Me.GroupBox19.TabIndex = 65
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Paramétrage du compte e-mail par défaut de ZENRETIX ReportReader"
        Me.GroupBox19.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(306, 105)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(130, 23)
        Me.Button2.TabIndex = 69
        Me.Button2.Text = "Essai de connexion"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(306, 79)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(130, 22)
        Me.TextBox2.TabIndex = 68
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(226, 82)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(79, 13)
        Me.Label32.TabIndex = 67
        Me.Label32.Text = "Mot de passe:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(90, 79)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(130, 22)
        Me.TextBox1.TabIndex = 66
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Live/Hotmail/Passeport/MSN", "G-Mail", "Orange", "Yahoo", "Voila"})
        Me.ComboBox1.Location = New System.Drawing.Point(99, 52)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 62
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 55)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(90, 13)
        Me.Label31.TabIndex = 61
        Me.Label31.Text = "Type de compte:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 82)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(84, 13)
        Me.Label30.TabIndex = 60
        Me.Label30.Text = "Adresse e-mail:"
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(6, 16)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(34, 37)
        Me.PictureBox21.TabIndex = 59
        Me.PictureBox21.TabStop = False
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(43, 19)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(428, 44)
        Me.Label29.TabIndex = 53
        Me.Label29.Text = "Vous pouvez paramétrer ici le compte que vous utiliserez par défaut pour l'envoi d" & _
    "e rapport à vos correspondants depuis ZENRETIX ReportReader."
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.CheckBox_zenretix_rr_demarrage)
        Me.GroupBox15.Controls.Add(Me.PictureBox17)
        Me.GroupBox15.Controls.Add(Me.Label24)
        Me.GroupBox15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.GroupBox15.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(477, 63)
        Me.GroupBox15.TabIndex = 61
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Préference de démarrage de l'application"
        '
        'CheckBox_zenretix_rr_demarrage
        '
        Me.CheckBox_zenretix_rr_demarrage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.CheckBox_zenretix_rr_demarrage.Location = New System.Drawing.Point(46, 35)
        Me.CheckBox_zenretix_rr_demarrage.Name = "CheckBox_zenretix_rr_demarrage"
        Me.CheckBox_zenretix_rr_demarrage.Size = New System.Drawing.Size(397, 17)
        Me.CheckBox_zenretix_rr_demarrage.TabIndex = 64
        Me.CheckBox_zenretix_rr_demarrage.Text = "Lancer la boite de dialogue Ouvrir dès le démarrage."
        Me.CheckBox_zenretix_rr_demarrage.UseVisualStyleBackColor = True
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(34, 37)
        Me.PictureBox17.TabIndex = 59
        Me.PictureBox17.TabStop = False
        '
        'Label24
        '
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(43, 19)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(381, 13)
        Me.Label24.TabIndex = 53
        Me.Label24.Text = "Choisissez comment l'application doit réagir lors de son démarrage."
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.PictureBox24)
        Me.GroupBox14.Controls.Add(Me.Label28)
        Me.GroupBox14.Controls.Add(Me.Label22)
        Me.GroupBox14.Controls.Add(Me.ComboBox_minutes_sauvegarde)
        Me.GroupBox14.Controls.Add(Me.Label23)
        Me.GroupBox14.Controls.Add(Me.CheckBox_sauvegarder)
        Me.GroupBox14.Controls.Add(Me.PictureBox16)
        Me.GroupBox14.Controls.Add(Me.Label21)
        Me.GroupBox14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.GroupBox14.Location = New System.Drawing.Point(6, 75)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(477, 146)
        Me.GroupBox14.TabIndex = 60
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Sauvegarde automatique"
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.Location = New System.Drawing.Point(6, 100)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox24.TabIndex = 64
        Me.PictureBox24.TabStop = False
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(26, 101)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(445, 40)
        Me.Label28.TabIndex = 64
        Me.Label28.Text = resources.GetString("Label28.Text")
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(109, 79)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(51, 13)
        Me.Label22.TabIndex = 63
        Me.Label22.Text = "minutes."
        '
        'ComboBox_minutes_sauvegarde
        '
        Me.ComboBox_minutes_sauvegarde.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ComboBox_minutes_sauvegarde.FormattingEnabled = True
        Me.ComboBox_minutes_sauvegarde.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox_minutes_sauvegarde.Items.AddRange(New Object() {"1", "2", "5", "10", "15", "30", "60"})
        Me.ComboBox_minutes_sauvegarde.Location = New System.Drawing.Point(46, 71)
        Me.ComboBox_minutes_sauvegarde.Name = "ComboBox_minutes_sauvegarde"
        Me.ComboBox_minutes_sauvegarde.Size = New System.Drawing.Size(57, 21)
        Me.ComboBox_minutes_sauvegarde.TabIndex = 61
        '
        'Label23
        '
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(43, 55)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(432, 13)
        Me.Label23.TabIndex = 62
        Me.Label23.Text = "Délais entre les sauvegardes automatiques. (En minutes)"
        '
        'CheckBox_sauvegarder
        '
        Me.CheckBox_sauvegarder.Checked = True
        Me.CheckBox_sauvegarder.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_sauvegarder.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.CheckBox_sauvegarder.Location = New System.Drawing.Point(46, 35)
        Me.CheckBox_sauvegarder.Name = "CheckBox_sauvegarder"
        Me.CheckBox_sauvegarder.Size = New System.Drawing.Size(397, 17)
        Me.CheckBox_sauvegarder.TabIndex = 60
        Me.CheckBox_sauvegarder.Text = "Activer la sauvegarde automatique."
        Me.CheckBox_sauvegarder.UseVisualStyleBackColor = True
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(34, 37)
        Me.PictureBox16.TabIndex = 59
        Me.PictureBox16.TabStop = False
        '
        'Label21
        '
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(43, 19)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(415, 13)
        Me.Label21.TabIndex = 53
        Me.Label21.Text = "Vous pouvez enregistrer votre travail automatiquement afin d'éviter les pertes."
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(489, 412)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "ZENRETIX Total Care"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.intuitive_ZENRETIX_Total_Care)
        Me.GroupBox6.Controls.Add(Me.PictureBox7)
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.GroupBox6.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(477, 69)
        Me.GroupBox6.TabIndex = 58
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Ecriture intuitive ZENRETIX Total Care™"
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(43, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(381, 27)
        Me.Label9.TabIndex = 59
        Me.Label9.Text = "Grâce à cette option, vos champs nom/prénom et adresse e-mail seront remplis autom" & _
    "atiquement par ZENRETIX Total Care™."
        '
        'intuitive_ZENRETIX_Total_Care
        '
        Me.intuitive_ZENRETIX_Total_Care.AutoSize = True
        Me.intuitive_ZENRETIX_Total_Care.Checked = True
        Me.intuitive_ZENRETIX_Total_Care.CheckState = System.Windows.Forms.CheckState.Checked
        Me.intuitive_ZENRETIX_Total_Care.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.intuitive_ZENRETIX_Total_Care.Location = New System.Drawing.Point(46, 49)
        Me.intuitive_ZENRETIX_Total_Care.Name = "intuitive_ZENRETIX_Total_Care"
        Me.intuitive_ZENRETIX_Total_Care.Size = New System.Drawing.Size(403, 17)
        Me.intuitive_ZENRETIX_Total_Care.TabIndex = 54
        Me.intuitive_ZENRETIX_Total_Care.Text = "Remplir automatiquement les champs avec votre nom/prénom et adresse e-mail."
        Me.intuitive_ZENRETIX_Total_Care.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(31, 36)
        Me.PictureBox7.TabIndex = 60
        Me.PictureBox7.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage5.Controls.Add(Me.GroupBox16)
        Me.TabPage5.Controls.Add(Me.GroupBox9)
        Me.TabPage5.Controls.Add(Me.GroupBox8)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(489, 412)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Système"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label25)
        Me.GroupBox16.Controls.Add(Me.PictureBox18)
        Me.GroupBox16.Controls.Add(Me.Button1)
        Me.GroupBox16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.GroupBox16.Location = New System.Drawing.Point(6, 71)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(477, 84)
        Me.GroupBox16.TabIndex = 61
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Restauration des paramétres d'origine"
        '
        'Label25
        '
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(43, 19)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(428, 34)
        Me.Label25.TabIndex = 58
        Me.Label25.Text = "En cliquant sur le bouton ci-dessous, l'application va revenir aux paramétres d'or" & _
    "igine." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cela n'affecte pas l'inscription à ZENRETIX TotalCare, ni la clé" & _
    " produit active."
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox18.TabIndex = 60
        Me.PictureBox18.TabStop = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label13)
        Me.GroupBox9.Controls.Add(Me.PictureBox11)
        Me.GroupBox9.Controls.Add(Me.ZENRETIX_SmartBoost)
        Me.GroupBox9.Location = New System.Drawing.Point(9, 179)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(477, 59)
        Me.GroupBox9.TabIndex = 61
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Performances ZENRETIX StartBoost™"
        Me.GroupBox9.Visible = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(43, 19)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(428, 13)
        Me.Label13.TabIndex = 58
        Me.Label13.Text = "Accèlerer le démarrage et le chargement de l'application."
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox11.TabIndex = 60
        Me.PictureBox11.TabStop = False
        '
        'ZENRETIX_SmartBoost
        '
        Me.ZENRETIX_SmartBoost.Checked = True
        Me.ZENRETIX_SmartBoost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ZENRETIX_SmartBoost.Location = New System.Drawing.Point(46, 35)
        Me.ZENRETIX_SmartBoost.Name = "ZENRETIX_SmartBoost"
        Me.ZENRETIX_SmartBoost.Size = New System.Drawing.Size(397, 17)
        Me.ZENRETIX_SmartBoost.TabIndex = 54
        Me.ZENRETIX_SmartBoost.Text = "Activer le ZENRETIX StartBoost™."
        Me.ZENRETIX_SmartBoost.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label12)
        Me.GroupBox8.Controls.Add(Me.PictureBox10)
        Me.GroupBox8.Controls.Add(Me.gestion_arrêts_non_planifiés)
        Me.GroupBox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.GroupBox8.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(477, 59)
        Me.GroupBox8.TabIndex = 58
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Gestion des arrêts non planifiés"
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(43, 19)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(428, 13)
        Me.Label12.TabIndex = 58
        Me.Label12.Text = "Gérer les incidents qui surviennent pendant l'utilisation de l'application."
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox10.TabIndex = 60
        Me.PictureBox10.TabStop = False
        '
        'gestion_arrêts_non_planifiés
        '
        Me.gestion_arrêts_non_planifiés.Checked = True
        Me.gestion_arrêts_non_planifiés.CheckState = System.Windows.Forms.CheckState.Checked
        Me.gestion_arrêts_non_planifiés.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.gestion_arrêts_non_planifiés.Location = New System.Drawing.Point(46, 35)
        Me.gestion_arrêts_non_planifiés.Name = "gestion_arrêts_non_planifiés"
        Me.gestion_arrêts_non_planifiés.Size = New System.Drawing.Size(397, 17)
        Me.gestion_arrêts_non_planifiés.TabIndex = 54
        Me.gestion_arrêts_non_planifiés.Text = "Activer la gestion des arrêts non planifiés."
        Me.gestion_arrêts_non_planifiés.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(19, 20)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(441, 17)
        Me.CheckBox1.TabIndex = 54
        Me.CheckBox1.Text = "Utiliser le navigateur internet integré ZENRETIX SmartNavigator pour visiter des pages " & _
    "internet."
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Aide_logo
        '
        Me.Aide_logo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Aide_logo.BackColor = System.Drawing.Color.Transparent
        Me.Aide_logo.Cursor = System.Windows.Forms.Cursors.Help
        Me.Aide_logo.Image = CType(resources.GetObject("Aide_logo.Image"), System.Drawing.Image)
        Me.Aide_logo.Location = New System.Drawing.Point(46, 13)
        Me.Aide_logo.Name = "Aide_logo"
        Me.Aide_logo.Size = New System.Drawing.Size(17, 17)
        Me.Aide_logo.TabIndex = 69
        Me.Aide_logo.TabStop = False
        Me.Aide_logo.Visible = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Options avancées"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(43, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(381, 13)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "Choisissez vos préférences de navigation internet."
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox9.TabIndex = 60
        Me.PictureBox9.TabStop = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(46, 35)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(397, 17)
        Me.CheckBox2.TabIndex = 54
        Me.CheckBox2.Text = "Utiliser le navigateur internet integré ZENRETIX SmartNavigator."
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripSeparator1, Me.ToolStripButton2, Me.ToolStripSeparator2, Me.ToolStripButton4, Me.ToolStripSeparator3, Me.ToolStripButton3, Me.ToolStripSeparator4, Me.ToolStripButton5, Me.ToolStripSeparator5, Me.ToolStripButton7, Me.ToolStripSeparator6, Me.ToolStripButton6})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(1, 11)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(112, 446)
        Me.ToolStrip1.TabIndex = 70
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButton1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(110, 51)
        Me.ToolStripButton1.Text = "Général"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(110, 6)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripButton2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(110, 51)
        Me.ToolStripButton2.Text = "Alertes"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(110, 6)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripButton4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(110, 51)
        Me.ToolStripButton4.Text = "Navigation"
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(110, 6)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripButton3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(110, 51)
        Me.ToolStripButton3.Text = "Personnalisation"
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(110, 6)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripButton5.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(110, 51)
        Me.ToolStripButton5.Text = "ZENRETIX ReportReader"
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(110, 6)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripButton7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(110, 51)
        Me.ToolStripButton7.Text = "ZENRETIX TotalCare"
        Me.ToolStripButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(110, 6)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStripButton6.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(110, 51)
        Me.ToolStripButton6.Text = "Système"
        Me.ToolStripButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Location = New System.Drawing.Point(120, -17)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(496, 22)
        Me.Panel1.TabIndex = 71
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.Aide_logo)
        Me.Panel2.Location = New System.Drawing.Point(1, 435)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(117, 34)
        Me.Panel2.TabIndex = 72
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Location = New System.Drawing.Point(615, -1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(21, 423)
        Me.Panel3.TabIndex = 73
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Location = New System.Drawing.Point(124, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(10, 423)
        Me.Panel4.TabIndex = 74
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(118, 413)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(509, 23)
        Me.Panel5.TabIndex = 75
        '
        'Options
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(635, 487)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Options"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Options avancées > Général"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.option_interval_timer.ResumeLayout(False)
        Me.option_interval_timer.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Aide_logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
