Partial Class fenetre1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fenetre1))
		Me.TabControl1 = New System.Windows.Forms.TabControl
		Me.TabPage10 = New System.Windows.Forms.TabPage
		Me.avis = New System.Windows.Forms.TextBox
		Me.rétablir = New System.Windows.Forms.Button
		Me.PictureBox28 = New System.Windows.Forms.PictureBox
		Me.TabControl2 = New System.Windows.Forms.TabControl
		Me.TabPage11 = New System.Windows.Forms.TabPage
		Me.PictureBox26 = New System.Windows.Forms.PictureBox
		Me.TabPage12 = New System.Windows.Forms.TabPage
		Me.PictureBox27 = New System.Windows.Forms.PictureBox
		Me.PictureBox24 = New System.Windows.Forms.PictureBox
		Me.PictureBox23 = New System.Windows.Forms.PictureBox
		Me.PictureBox6 = New System.Windows.Forms.PictureBox
		Me.pubs_accueil = New System.Windows.Forms.PictureBox
		Me.PictureBox22 = New System.Windows.Forms.PictureBox
		Me.PictureBox21 = New System.Windows.Forms.PictureBox
		Me.PictureBox20 = New System.Windows.Forms.PictureBox
		Me.PictureBox19 = New System.Windows.Forms.PictureBox
		Me.PictureBox18 = New System.Windows.Forms.PictureBox
		Me.PictureBox17 = New System.Windows.Forms.PictureBox
		Me.PictureBox16 = New System.Windows.Forms.PictureBox
		Me.PictureBox15 = New System.Windows.Forms.PictureBox
		Me.cartemeteo_accueil = New System.Windows.Forms.PictureBox
		Me.votreadressemail = New System.Windows.Forms.TextBox
		Me.envoyer = New System.Windows.Forms.Button
		Me.TextBox2 = New System.Windows.Forms.TextBox
		Me.TextBox1 = New System.Windows.Forms.TextBox
		Me.PictureBox2 = New System.Windows.Forms.PictureBox
		Me.TabPage1 = New System.Windows.Forms.TabPage
		Me.webtexte1 = New System.Windows.Forms.Label
		Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
		Me.actualisation1 = New System.Windows.Forms.Button
		Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
		Me.TabPage2 = New System.Windows.Forms.TabPage
		Me.texteweb2 = New System.Windows.Forms.Label
		Me.texteweb3 = New System.Windows.Forms.Label
		Me.Webbrowser_image_3 = New System.Windows.Forms.PictureBox
		Me.Webbrowser_image_2 = New System.Windows.Forms.PictureBox
		Me.Webbrowser_image_1 = New System.Windows.Forms.PictureBox
		Me.ProgressBar3 = New System.Windows.Forms.ProgressBar
		Me.ProgressBar2 = New System.Windows.Forms.ProgressBar
		Me.actualisation3 = New System.Windows.Forms.Button
		Me.actualisation2 = New System.Windows.Forms.Button
		Me.WebBrowser3 = New System.Windows.Forms.WebBrowser
		Me.WebBrowser2 = New System.Windows.Forms.WebBrowser
		Me.TabPage3 = New System.Windows.Forms.TabPage
		Me.ProgressBar5 = New System.Windows.Forms.ProgressBar
		Me.ProgressBar4 = New System.Windows.Forms.ProgressBar
		Me.texteweb5 = New System.Windows.Forms.Label
		Me.texteweb4 = New System.Windows.Forms.Label
		Me.actualisation5 = New System.Windows.Forms.Button
		Me.actualisation4 = New System.Windows.Forms.Button
		Me.WebBrowser5 = New System.Windows.Forms.WebBrowser
		Me.WebBrowser4 = New System.Windows.Forms.WebBrowser
		Me.TabPage4 = New System.Windows.Forms.TabPage
		Me.ProgressBar7 = New System.Windows.Forms.ProgressBar
		Me.ProgressBar6 = New System.Windows.Forms.ProgressBar
		Me.texteweb7 = New System.Windows.Forms.Label
		Me.texteweb6 = New System.Windows.Forms.Label
		Me.actualisation7 = New System.Windows.Forms.Button
		Me.actualisation6 = New System.Windows.Forms.Button
		Me.WebBrowser7 = New System.Windows.Forms.WebBrowser
		Me.WebBrowser6 = New System.Windows.Forms.WebBrowser
		Me.TabPage5 = New System.Windows.Forms.TabPage
		Me.ProgressBar9 = New System.Windows.Forms.ProgressBar
		Me.ProgressBar8 = New System.Windows.Forms.ProgressBar
		Me.texteweb9 = New System.Windows.Forms.Label
		Me.texteweb8 = New System.Windows.Forms.Label
		Me.actualisation9 = New System.Windows.Forms.Button
		Me.actualisation8 = New System.Windows.Forms.Button
		Me.WebBrowser9 = New System.Windows.Forms.WebBrowser
		Me.WebBrowser8 = New System.Windows.Forms.WebBrowser
		Me.TabPage6 = New System.Windows.Forms.TabPage
		Me.webtexte10 = New System.Windows.Forms.Label
		Me.ProgressBar10 = New System.Windows.Forms.ProgressBar
		Me.actualisation10 = New System.Windows.Forms.Button
		Me.WebBrowser10 = New System.Windows.Forms.WebBrowser
		Me.TabPage7 = New System.Windows.Forms.TabPage
		Me.webtexte11 = New System.Windows.Forms.Label
		Me.ProgressBar11 = New System.Windows.Forms.ProgressBar
		Me.actualisation11 = New System.Windows.Forms.Button
		Me.WebBrowser11 = New System.Windows.Forms.WebBrowser
		Me.TabPage8 = New System.Windows.Forms.TabPage
		Me.webtexte13 = New System.Windows.Forms.Label
		Me.webtexte12 = New System.Windows.Forms.Label
		Me.ProgressBar13 = New System.Windows.Forms.ProgressBar
		Me.ProgressBar12 = New System.Windows.Forms.ProgressBar
		Me.actualisation13 = New System.Windows.Forms.Button
		Me.WebBrowser13 = New System.Windows.Forms.WebBrowser
		Me.actualisation12 = New System.Windows.Forms.Button
		Me.WebBrowser12 = New System.Windows.Forms.WebBrowser
		Me.TabPage9 = New System.Windows.Forms.TabPage
		Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
		Me.meteoconsult = New System.Windows.Forms.LinkLabel
		Me.pub_microsoft = New System.Windows.Forms.PictureBox
		Me.pub_dreamspark = New System.Windows.Forms.PictureBox
		Me.Pub_visualstudio2008 = New System.Windows.Forms.PictureBox
		Me.Avertissement_MS = New System.Windows.Forms.Label
		Me.PictureBox14 = New System.Windows.Forms.PictureBox
		Me.copyrighttext5 = New System.Windows.Forms.Label
		Me.copyrighttext3 = New System.Windows.Forms.Label
		Me.liens8 = New System.Windows.Forms.LinkLabel
		Me.liens6 = New System.Windows.Forms.LinkLabel
		Me.liens7 = New System.Windows.Forms.LinkLabel
		Me.liens2 = New System.Windows.Forms.LinkLabel
		Me.liens3 = New System.Windows.Forms.LinkLabel
		Me.liens4 = New System.Windows.Forms.LinkLabel
		Me.liens5 = New System.Windows.Forms.LinkLabel
		Me.liens1 = New System.Windows.Forms.LinkLabel
		Me.copyrighttext = New System.Windows.Forms.Label
		Me.PictureBox13 = New System.Windows.Forms.PictureBox
		Me.Copyright = New System.Windows.Forms.Label
		Me.about = New System.Windows.Forms.Button
		Me.PictureBox12 = New System.Windows.Forms.PictureBox
		Me.PictureBox11 = New System.Windows.Forms.PictureBox
		Me.PictureBox10 = New System.Windows.Forms.PictureBox
		Me.infos_produit2 = New System.Windows.Forms.Label
		Me.PictureBox9 = New System.Windows.Forms.PictureBox
		Me.infos_produit = New System.Windows.Forms.Label
		Me.PictureBox8 = New System.Windows.Forms.PictureBox
		Me.Apropos_contenu = New System.Windows.Forms.Label
		Me.Apropos_preambule = New System.Windows.Forms.Label
		Me.PictureBox7 = New System.Windows.Forms.PictureBox
		Me.version_produit = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.PictureBox3 = New System.Windows.Forms.PictureBox
		Me.previsions = New System.Windows.Forms.Label
		Me.PictureBox4 = New System.Windows.Forms.PictureBox
		Me.Observations = New System.Windows.Forms.Label
		Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
		Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.AccueilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.RéatualiserToutesLesPagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
		Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.PrévenirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.EnvoyerUnMailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.DepuisLaMessagerieParDéfautToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
		Me.DepuisHotmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.DepuisOutlookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.DepuisWindowsLiveMailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.EditerUnRapportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.AffichagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.BarreDoutilsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.HorlogeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
		Me.InformationsDaffichagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.OutilsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.RechercherLesMisesÀJourDisponiblesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ReporterUnBugToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
		Me.TéléchargerLaVersionPocketPCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
		Me.TesterVotreConnexionInternetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.OptionsAvancéesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ConsulterLaideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
		Me.ÀProposDeCeLogicielToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.ConsulterNotreSiteWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
		Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
		Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
		Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
		Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
		Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
		Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
		Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
		Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
		Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.heure = New System.Windows.Forms.Label
		Me.heure_picture = New System.Windows.Forms.PictureBox
		Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
		Me.temps_actualisation = New System.Windows.Forms.Timer(Me.components)
		Me.Label2 = New System.Windows.Forms.Label
		Me.miseajour_auto = New System.Windows.Forms.PictureBox
		Me.miseajour_manuel = New System.Windows.Forms.PictureBox
		Me.TabControl1.SuspendLayout()
		Me.TabPage10.SuspendLayout()
		CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabControl2.SuspendLayout()
		Me.TabPage11.SuspendLayout()
		CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPage12.SuspendLayout()
		CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pubs_accueil, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cartemeteo_accueil, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPage1.SuspendLayout()
		Me.TabPage2.SuspendLayout()
		CType(Me.Webbrowser_image_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Webbrowser_image_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Webbrowser_image_1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPage3.SuspendLayout()
		Me.TabPage4.SuspendLayout()
		Me.TabPage5.SuspendLayout()
		Me.TabPage6.SuspendLayout()
		Me.TabPage7.SuspendLayout()
		Me.TabPage8.SuspendLayout()
		Me.TabPage9.SuspendLayout()
		CType(Me.pub_microsoft, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pub_dreamspark, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Pub_visualstudio2008, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.MenuStrip1.SuspendLayout()
		Me.ToolStrip1.SuspendLayout()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.heure_picture, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.miseajour_auto, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.miseajour_manuel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'TabControl1
		'
		Me.TabControl1.Controls.Add(Me.TabPage10)
		Me.TabControl1.Controls.Add(Me.TabPage1)
		Me.TabControl1.Controls.Add(Me.TabPage2)
		Me.TabControl1.Controls.Add(Me.TabPage3)
		Me.TabControl1.Controls.Add(Me.TabPage4)
		Me.TabControl1.Controls.Add(Me.TabPage5)
		Me.TabControl1.Controls.Add(Me.TabPage6)
		Me.TabControl1.Controls.Add(Me.TabPage7)
		Me.TabControl1.Controls.Add(Me.TabPage8)
		Me.TabControl1.Controls.Add(Me.TabPage9)
		Me.TabControl1.HotTrack = True
		Me.TabControl1.Location = New System.Drawing.Point(11, 74)
		Me.TabControl1.Multiline = True
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedIndex = 0
		Me.TabControl1.Size = New System.Drawing.Size(1401, 748)
		Me.TabControl1.TabIndex = 2
		'
		'TabPage10
		'
		Me.TabPage10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(70, Byte), Integer))
		Me.TabPage10.Controls.Add(Me.avis)
		Me.TabPage10.Controls.Add(Me.rétablir)
		Me.TabPage10.Controls.Add(Me.PictureBox28)
		Me.TabPage10.Controls.Add(Me.TabControl2)
		Me.TabPage10.Controls.Add(Me.PictureBox24)
		Me.TabPage10.Controls.Add(Me.PictureBox23)
		Me.TabPage10.Controls.Add(Me.PictureBox6)
		Me.TabPage10.Controls.Add(Me.pubs_accueil)
		Me.TabPage10.Controls.Add(Me.PictureBox22)
		Me.TabPage10.Controls.Add(Me.PictureBox21)
		Me.TabPage10.Controls.Add(Me.PictureBox20)
		Me.TabPage10.Controls.Add(Me.PictureBox19)
		Me.TabPage10.Controls.Add(Me.PictureBox18)
		Me.TabPage10.Controls.Add(Me.PictureBox17)
		Me.TabPage10.Controls.Add(Me.PictureBox16)
		Me.TabPage10.Controls.Add(Me.PictureBox15)
		Me.TabPage10.Controls.Add(Me.cartemeteo_accueil)
		Me.TabPage10.Controls.Add(Me.votreadressemail)
		Me.TabPage10.Controls.Add(Me.envoyer)
		Me.TabPage10.Controls.Add(Me.TextBox2)
		Me.TabPage10.Controls.Add(Me.TextBox1)
		Me.TabPage10.Controls.Add(Me.PictureBox2)
		Me.TabPage10.Location = New System.Drawing.Point(4, 22)
		Me.TabPage10.Name = "TabPage10"
		Me.TabPage10.Size = New System.Drawing.Size(1393, 722)
		Me.TabPage10.TabIndex = 0
		Me.TabPage10.Text = "Accueil"
		Me.TabPage10.UseVisualStyleBackColor = True
		'
		'avis
		'
		Me.avis.Location = New System.Drawing.Point(58, 462)
		Me.avis.Multiline = True
		Me.avis.Name = "avis"
		Me.avis.Size = New System.Drawing.Size(268, 46)
		Me.avis.TabIndex = 47
		'
		'rétablir
		'
		Me.rétablir.Location = New System.Drawing.Point(332, 485)
		Me.rétablir.Name = "rétablir"
		Me.rétablir.Size = New System.Drawing.Size(137, 23)
		Me.rétablir.TabIndex = 46
		Me.rétablir.Text = "Rétablir"
		Me.rétablir.UseVisualStyleBackColor = True
		'
		'PictureBox28
		'
		Me.PictureBox28.BackColor = System.Drawing.Color.White
		Me.PictureBox28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox28.Image = CType(resources.GetObject("PictureBox28.Image"), System.Drawing.Image)
		Me.PictureBox28.Location = New System.Drawing.Point(319, 321)
		Me.PictureBox28.Name = "PictureBox28"
		Me.PictureBox28.Size = New System.Drawing.Size(154, 14)
		Me.PictureBox28.TabIndex = 45
		Me.PictureBox28.TabStop = False
		'
		'TabControl2
		'
		Me.TabControl2.Controls.Add(Me.TabPage11)
		Me.TabControl2.Controls.Add(Me.TabPage12)
		Me.TabControl2.Location = New System.Drawing.Point(627, 240)
		Me.TabControl2.Name = "TabControl2"
		Me.TabControl2.SelectedIndex = 0
		Me.TabControl2.Size = New System.Drawing.Size(331, 350)
		Me.TabControl2.TabIndex = 44
		'
		'TabPage11
		'
		Me.TabPage11.Controls.Add(Me.PictureBox26)
		Me.TabPage11.Location = New System.Drawing.Point(4, 22)
		Me.TabPage11.Name = "TabPage11"
		Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage11.Size = New System.Drawing.Size(323, 324)
		Me.TabPage11.TabIndex = 0
		Me.TabPage11.Text = "Prévisions pour aujourd'hui [24h]"
		Me.TabPage11.UseVisualStyleBackColor = True
		'
		'PictureBox26
		'
        Me.PictureBox26.BackgroundImage = CType(resources.GetObject("PictureBox26.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox26.ErrorImage = CType(resources.GetObject("PictureBox26.ErrorImage"), System.Drawing.Image)
		Me.PictureBox26.ImageLocation = "http://meteodirect.meteoconsult.fr/carte/md_france24h.gif.php"
        Me.PictureBox26.InitialImage = CType(resources.GetObject("PictureBox26.InitialImage"), System.Drawing.Image)
		Me.PictureBox26.Location = New System.Drawing.Point(1, 1)
		Me.PictureBox26.Name = "PictureBox26"
		Me.PictureBox26.Size = New System.Drawing.Size(321, 321)
		Me.PictureBox26.TabIndex = 0
		Me.PictureBox26.TabStop = False
		'
		'TabPage12
		'
		Me.TabPage12.Controls.Add(Me.PictureBox27)
		Me.TabPage12.Location = New System.Drawing.Point(4, 22)
		Me.TabPage12.Name = "TabPage12"
		Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage12.Size = New System.Drawing.Size(323, 324)
		Me.TabPage12.TabIndex = 1
		Me.TabPage12.Text = "Prévisions pour demain [48h]"
		Me.TabPage12.UseVisualStyleBackColor = True
		'
		'PictureBox27
		'
        Me.PictureBox27.BackgroundImage = CType(resources.GetObject("PictureBox27.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox27.ErrorImage = CType(resources.GetObject("PictureBox27.ErrorImage"), System.Drawing.Image)
		Me.PictureBox27.ImageLocation = "http://www.meteoconsult.fr/image/meteodirect/md_france48h.gif"
        Me.PictureBox27.InitialImage = CType(resources.GetObject("PictureBox27.InitialImage"), System.Drawing.Image)
		Me.PictureBox27.Location = New System.Drawing.Point(1, 1)
		Me.PictureBox27.Name = "PictureBox27"
		Me.PictureBox27.Size = New System.Drawing.Size(321, 321)
		Me.PictureBox27.TabIndex = 1
		Me.PictureBox27.TabStop = False
		'
		'PictureBox24
		'
		Me.PictureBox24.BackColor = System.Drawing.Color.White
		Me.PictureBox24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
		Me.PictureBox24.Location = New System.Drawing.Point(332, 261)
		Me.PictureBox24.Name = "PictureBox24"
		Me.PictureBox24.Size = New System.Drawing.Size(141, 14)
		Me.PictureBox24.TabIndex = 42
		Me.PictureBox24.TabStop = False
		'
		'PictureBox23
		'
		Me.PictureBox23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
		Me.PictureBox23.Location = New System.Drawing.Point(804, 590)
		Me.PictureBox23.Name = "PictureBox23"
		Me.PictureBox23.Size = New System.Drawing.Size(153, 14)
		Me.PictureBox23.TabIndex = 41
		Me.PictureBox23.TabStop = False
		'
		'PictureBox6
		'
		Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
		Me.PictureBox6.Location = New System.Drawing.Point(804, 604)
		Me.PictureBox6.Name = "PictureBox6"
		Me.PictureBox6.Size = New System.Drawing.Size(145, 14)
		Me.PictureBox6.TabIndex = 40
		Me.PictureBox6.TabStop = False
		'
		'pubs_accueil
		'
        Me.pubs_accueil.BackgroundImage = CType(resources.GetObject("pubs_accueil.BackgroundImage"), System.Drawing.Image)
		Me.pubs_accueil.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pubs_accueil.ErrorImage = CType(resources.GetObject("pubs_accueil.ErrorImage"), System.Drawing.Image)
		Me.pubs_accueil.ImageLocation = "http://www.editeur.example/synchronisation_versions3/pubs_home.png"
        Me.pubs_accueil.InitialImage = CType(resources.GetObject("pubs_accueil.InitialImage"), System.Drawing.Image)
		Me.pubs_accueil.Location = New System.Drawing.Point(58, 588)
		Me.pubs_accueil.Name = "pubs_accueil"
		Me.pubs_accueil.Size = New System.Drawing.Size(411, 49)
		Me.pubs_accueil.TabIndex = 38
		Me.pubs_accueil.TabStop = False
		'
		'PictureBox22
		'
		Me.PictureBox22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
		Me.PictureBox22.Location = New System.Drawing.Point(1232, 532)
		Me.PictureBox22.Name = "PictureBox22"
		Me.PictureBox22.Size = New System.Drawing.Size(79, 13)
		Me.PictureBox22.TabIndex = 37
		Me.PictureBox22.TabStop = False
		'
		'PictureBox21
		'
		Me.PictureBox21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
		Me.PictureBox21.Location = New System.Drawing.Point(1311, 532)
		Me.PictureBox21.Name = "PictureBox21"
		Me.PictureBox21.Size = New System.Drawing.Size(79, 13)
		Me.PictureBox21.TabIndex = 36
		Me.PictureBox21.TabStop = False
		'
		'PictureBox20
		'
		Me.PictureBox20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
		Me.PictureBox20.Location = New System.Drawing.Point(1311, 594)
		Me.PictureBox20.Name = "PictureBox20"
		Me.PictureBox20.Size = New System.Drawing.Size(79, 13)
		Me.PictureBox20.TabIndex = 35
		Me.PictureBox20.TabStop = False
		'
		'PictureBox19
		'
		Me.PictureBox19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
		Me.PictureBox19.Location = New System.Drawing.Point(1232, 468)
		Me.PictureBox19.Name = "PictureBox19"
		Me.PictureBox19.Size = New System.Drawing.Size(79, 13)
		Me.PictureBox19.TabIndex = 34
		Me.PictureBox19.TabStop = False
		'
		'PictureBox18
		'
		Me.PictureBox18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
		Me.PictureBox18.Location = New System.Drawing.Point(1311, 468)
		Me.PictureBox18.Name = "PictureBox18"
		Me.PictureBox18.Size = New System.Drawing.Size(79, 13)
		Me.PictureBox18.TabIndex = 33
		Me.PictureBox18.TabStop = False
		'
		'PictureBox17
		'
		Me.PictureBox17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
		Me.PictureBox17.Location = New System.Drawing.Point(1311, 404)
		Me.PictureBox17.Name = "PictureBox17"
		Me.PictureBox17.Size = New System.Drawing.Size(79, 13)
		Me.PictureBox17.TabIndex = 32
		Me.PictureBox17.TabStop = False
		'
		'PictureBox16
		'
		Me.PictureBox16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
		Me.PictureBox16.Location = New System.Drawing.Point(1311, 340)
		Me.PictureBox16.Name = "PictureBox16"
		Me.PictureBox16.Size = New System.Drawing.Size(79, 13)
		Me.PictureBox16.TabIndex = 31
		Me.PictureBox16.TabStop = False
		'
		'PictureBox15
		'
		Me.PictureBox15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
		Me.PictureBox15.Location = New System.Drawing.Point(1311, 276)
		Me.PictureBox15.Name = "PictureBox15"
		Me.PictureBox15.Size = New System.Drawing.Size(79, 13)
		Me.PictureBox15.TabIndex = 30
		Me.PictureBox15.TabStop = False
		'
		'cartemeteo_accueil
		'
        Me.cartemeteo_accueil.BackgroundImage = CType(resources.GetObject("cartemeteo_accueil.BackgroundImage"), System.Drawing.Image)
        Me.cartemeteo_accueil.ErrorImage = CType(resources.GetObject("cartemeteo_accueil.ErrorImage"), System.Drawing.Image)
		Me.cartemeteo_accueil.ImageLocation = "http://www.meteoconsult.fr/carte/md_france24h.gif.php"
        Me.cartemeteo_accueil.InitialImage = CType(resources.GetObject("cartemeteo_accueil.InitialImage"), System.Drawing.Image)
		Me.cartemeteo_accueil.Location = New System.Drawing.Point(627, 240)
		Me.cartemeteo_accueil.Name = "cartemeteo_accueil"
		Me.cartemeteo_accueil.Size = New System.Drawing.Size(320, 321)
		Me.cartemeteo_accueil.TabIndex = 18
		Me.cartemeteo_accueil.TabStop = False
		'
		'votreadressemail
		'
		Me.votreadressemail.Location = New System.Drawing.Point(207, 436)
		Me.votreadressemail.Name = "votreadressemail"
		Me.votreadressemail.Size = New System.Drawing.Size(119, 20)
		Me.votreadressemail.TabIndex = 16
		'
		'envoyer
		'
		Me.envoyer.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.envoyer.Image = CType(resources.GetObject("envoyer.Image"), System.Drawing.Image)
		Me.envoyer.Location = New System.Drawing.Point(332, 436)
		Me.envoyer.Name = "envoyer"
		Me.envoyer.Size = New System.Drawing.Size(137, 45)
		Me.envoyer.TabIndex = 15
		Me.envoyer.Text = "Envoyer votre avis"
		Me.envoyer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.envoyer.UseVisualStyleBackColor = True
		'
		'TextBox2
		'
		Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox2.Location = New System.Drawing.Point(84, 293)
		Me.TextBox2.Multiline = True
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.ReadOnly = True
		Me.TextBox2.Size = New System.Drawing.Size(395, 26)
		Me.TextBox2.TabIndex = 13
		'
		'TextBox1
		'
		Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox1.Location = New System.Drawing.Point(84, 233)
		Me.TextBox1.Multiline = True
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.ReadOnly = True
		Me.TextBox1.Size = New System.Drawing.Size(395, 26)
		Me.TextBox1.TabIndex = 12
		'
		'PictureBox2
		'
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
		Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
		Me.PictureBox2.Name = "PictureBox2"
		Me.PictureBox2.Size = New System.Drawing.Size(1390, 719)
		Me.PictureBox2.TabIndex = 0
		Me.PictureBox2.TabStop = False
		'
		'TabPage1
		'
		Me.TabPage1.Controls.Add(Me.webtexte1)
		Me.TabPage1.Controls.Add(Me.ProgressBar1)
		Me.TabPage1.Controls.Add(Me.actualisation1)
		Me.TabPage1.Controls.Add(Me.WebBrowser1)
		Me.TabPage1.Location = New System.Drawing.Point(4, 22)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage1.Size = New System.Drawing.Size(1393, 722)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "Bulletin de vigilance"
		Me.TabPage1.UseVisualStyleBackColor = True
		'
		'webtexte1
		'
		Me.webtexte1.AutoSize = True
		Me.webtexte1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.webtexte1.ForeColor = System.Drawing.SystemColors.HotTrack
		Me.webtexte1.Location = New System.Drawing.Point(10, 10)
		Me.webtexte1.Name = "webtexte1"
		Me.webtexte1.Size = New System.Drawing.Size(362, 13)
		Me.webtexte1.TabIndex = 23
		Me.webtexte1.Text = "> Bulletin de vigilance Météo France pour la journée et la nuit."
		'
		'ProgressBar1
		'
		Me.ProgressBar1.Location = New System.Drawing.Point(1269, 693)
		Me.ProgressBar1.Name = "ProgressBar1"
		Me.ProgressBar1.Size = New System.Drawing.Size(100, 23)
		Me.ProgressBar1.TabIndex = 16
		Me.ProgressBar1.UseWaitCursor = True
		'
		'actualisation1
		'
		Me.actualisation1.Location = New System.Drawing.Point(1274, 5)
		Me.actualisation1.Name = "actualisation1"
		Me.actualisation1.Size = New System.Drawing.Size(116, 23)
		Me.actualisation1.TabIndex = 15
		Me.actualisation1.Text = "Réactualiser la page"
		Me.actualisation1.UseVisualStyleBackColor = True
		'
		'WebBrowser1
		'
		Me.WebBrowser1.Location = New System.Drawing.Point(3, 34)
		Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
		Me.WebBrowser1.Name = "WebBrowser1"
		Me.WebBrowser1.ScriptErrorsSuppressed = True
		Me.WebBrowser1.Size = New System.Drawing.Size(1387, 685)
		Me.WebBrowser1.TabIndex = 0
		Me.WebBrowser1.Url = New System.Uri("http://france.meteofrance.com/vigilance/Accueil", System.UriKind.Absolute)
		'
		'TabPage2
		'
		Me.TabPage2.Controls.Add(Me.texteweb2)
		Me.TabPage2.Controls.Add(Me.texteweb3)
		Me.TabPage2.Controls.Add(Me.Webbrowser_image_3)
		Me.TabPage2.Controls.Add(Me.Webbrowser_image_2)
		Me.TabPage2.Controls.Add(Me.Webbrowser_image_1)
		Me.TabPage2.Controls.Add(Me.ProgressBar3)
		Me.TabPage2.Controls.Add(Me.ProgressBar2)
		Me.TabPage2.Controls.Add(Me.actualisation3)
		Me.TabPage2.Controls.Add(Me.actualisation2)
		Me.TabPage2.Controls.Add(Me.WebBrowser3)
		Me.TabPage2.Controls.Add(Me.WebBrowser2)
		Me.TabPage2.Location = New System.Drawing.Point(4, 22)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage2.Size = New System.Drawing.Size(1393, 722)
		Me.TabPage2.TabIndex = 1
		Me.TabPage2.Text = "Prévisions de phénomènes dangereux"
		Me.TabPage2.UseVisualStyleBackColor = True
		'
		'texteweb2
		'
		Me.texteweb2.AutoSize = True
		Me.texteweb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.texteweb2.ForeColor = System.Drawing.SystemColors.HotTrack
		Me.texteweb2.Location = New System.Drawing.Point(10, 10)
		Me.texteweb2.Name = "texteweb2"
		Me.texteweb2.Size = New System.Drawing.Size(426, 13)
		Me.texteweb2.TabIndex = 21
		Me.texteweb2.Text = "> Carte de prévision générale de phénomènes atmosphèriques dangereux."
		'
		'texteweb3
		'
		Me.texteweb3.AutoSize = True
		Me.texteweb3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.texteweb3.ForeColor = System.Drawing.SystemColors.HotTrack
		Me.texteweb3.Location = New System.Drawing.Point(704, 10)
		Me.texteweb3.Name = "texteweb3"
		Me.texteweb3.Size = New System.Drawing.Size(489, 13)
		Me.texteweb3.TabIndex = 20
		Me.texteweb3.Text = "> Carte de prévision de risque de formation d'orage, de tornade et de chute de grê" & _
			"le."
		'
		'Webbrowser_image_3
		'
        Me.Webbrowser_image_3.ErrorImage = CType(resources.GetObject("Webbrowser_image_3.ErrorImage"), System.Drawing.Image)
		Me.Webbrowser_image_3.ImageLocation = "http://www.keraunos.org/prevision-grele-risque-france-keraunos.png"
        Me.Webbrowser_image_3.InitialImage = CType(resources.GetObject("Webbrowser_image_3.InitialImage"), System.Drawing.Image)
		Me.Webbrowser_image_3.Location = New System.Drawing.Point(1044, 477)
		Me.Webbrowser_image_3.Name = "Webbrowser_image_3"
		Me.Webbrowser_image_3.Size = New System.Drawing.Size(244, 239)
		Me.Webbrowser_image_3.TabIndex = 19
		Me.Webbrowser_image_3.TabStop = False
		'
		'Webbrowser_image_2
		'
        Me.Webbrowser_image_2.ErrorImage = CType(resources.GetObject("Webbrowser_image_2.ErrorImage"), System.Drawing.Image)
		Me.Webbrowser_image_2.ImageLocation = "http://www.keraunos.org/prevision-tornade-risque-france-keraunos.png"
        Me.Webbrowser_image_2.InitialImage = CType(resources.GetObject("Webbrowser_image_2.InitialImage"), System.Drawing.Image)
		Me.Webbrowser_image_2.Location = New System.Drawing.Point(803, 477)
		Me.Webbrowser_image_2.Name = "Webbrowser_image_2"
		Me.Webbrowser_image_2.Size = New System.Drawing.Size(244, 239)
		Me.Webbrowser_image_2.TabIndex = 18
		Me.Webbrowser_image_2.TabStop = False
		'
		'Webbrowser_image_1
		'
        Me.Webbrowser_image_1.ErrorImage = CType(resources.GetObject("Webbrowser_image_1.ErrorImage"), System.Drawing.Image)
		Me.Webbrowser_image_1.ImageLocation = "http://www.keraunos.org/prevision-orages-tornades-keraunos.png"
        Me.Webbrowser_image_1.InitialImage = CType(resources.GetObject("Webbrowser_image_1.InitialImage"), System.Drawing.Image)
		Me.Webbrowser_image_1.Location = New System.Drawing.Point(707, 34)
		Me.Webbrowser_image_1.Name = "Webbrowser_image_1"
		Me.Webbrowser_image_1.Size = New System.Drawing.Size(673, 439)
		Me.Webbrowser_image_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.Webbrowser_image_1.TabIndex = 17
		Me.Webbrowser_image_1.TabStop = False
		'
		'ProgressBar3
		'
		Me.ProgressBar3.Location = New System.Drawing.Point(1269, 693)
		Me.ProgressBar3.Name = "ProgressBar3"
		Me.ProgressBar3.Size = New System.Drawing.Size(100, 23)
		Me.ProgressBar3.TabIndex = 16
		Me.ProgressBar3.UseWaitCursor = True
		'
		'ProgressBar2
		'
		Me.ProgressBar2.Location = New System.Drawing.Point(575, 693)
		Me.ProgressBar2.Name = "ProgressBar2"
		Me.ProgressBar2.Size = New System.Drawing.Size(100, 23)
		Me.ProgressBar2.TabIndex = 15
		Me.ProgressBar2.UseWaitCursor = True
		'
		'actualisation3
		'
		Me.actualisation3.Location = New System.Drawing.Point(1274, 5)
		Me.actualisation3.Name = "actualisation3"
		Me.actualisation3.Size = New System.Drawing.Size(116, 23)
		Me.actualisation3.TabIndex = 14
		Me.actualisation3.Text = "Réactualiser la page"
		Me.actualisation3.UseVisualStyleBackColor = True
		'
		'actualisation2
		'
		Me.actualisation2.Location = New System.Drawing.Point(579, 5)
		Me.actualisation2.Name = "actualisation2"
		Me.actualisation2.Size = New System.Drawing.Size(116, 23)
		Me.actualisation2.TabIndex = 13
		Me.actualisation2.Text = "Réactualiser la page"
		Me.actualisation2.UseVisualStyleBackColor = True
		'
		'WebBrowser3
		'
		Me.WebBrowser3.Location = New System.Drawing.Point(697, 34)
		Me.WebBrowser3.MinimumSize = New System.Drawing.Size(20, 20)
		Me.WebBrowser3.Name = "WebBrowser3"
		Me.WebBrowser3.ScrollBarsEnabled = False
		Me.WebBrowser3.Size = New System.Drawing.Size(693, 685)
		Me.WebBrowser3.TabIndex = 2
		Me.WebBrowser3.Url = New System.Uri("", System.UriKind.Relative)
		'
		'WebBrowser2
		'
		Me.WebBrowser2.Location = New System.Drawing.Point(3, 34)
		Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
		Me.WebBrowser2.Name = "WebBrowser2"
		Me.WebBrowser2.Size = New System.Drawing.Size(693, 685)
		Me.WebBrowser2.TabIndex = 1
		Me.WebBrowser2.Url = New System.Uri("http://meteoalerte.com/france/france.gif?1243239615", System.UriKind.Absolute)
		'
		'TabPage3
		'
		Me.TabPage3.Controls.Add(Me.ProgressBar5)
		Me.TabPage3.Controls.Add(Me.ProgressBar4)
		Me.TabPage3.Controls.Add(Me.texteweb5)
		Me.TabPage3.Controls.Add(Me.texteweb4)
		Me.TabPage3.Controls.Add(Me.actualisation5)
		Me.TabPage3.Controls.Add(Me.actualisation4)
		Me.TabPage3.Controls.Add(Me.WebBrowser5)
		Me.TabPage3.Controls.Add(Me.WebBrowser4)
		Me.TabPage3.Location = New System.Drawing.Point(4, 22)
		Me.TabPage3.Name = "TabPage3"
		Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage3.Size = New System.Drawing.Size(1393, 722)
		Me.TabPage3.TabIndex = 2
		Me.TabPage3.Text = "Détection de cellules orageuses"
		Me.TabPage3.UseVisualStyleBackColor = True
		'
		'ProgressBar5
		'
		Me.ProgressBar5.Location = New System.Drawing.Point(1269, 693)
		Me.ProgressBar5.Name = "ProgressBar5"
		Me.ProgressBar5.Size = New System.Drawing.Size(100, 23)
		Me.ProgressBar5.TabIndex = 19
		Me.ProgressBar5.UseWaitCursor = True
		'
		'ProgressBar4
		'
		Me.ProgressBar4.Location = New System.Drawing.Point(575, 693)
		Me.ProgressBar4.Name = "ProgressBar4"
		Me.ProgressBar4.Size = New System.Drawing.Size(100, 23)
		Me.ProgressBar4.TabIndex = 18
		Me.ProgressBar4.UseWaitCursor = True
		'
		'texteweb5
		'
		Me.texteweb5.AutoSize = True
		Me.texteweb5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.texteweb5.ForeColor = System.Drawing.SystemColors.HotTrack
		Me.texteweb5.Location = New System.Drawing.Point(704, 10)
		Me.texteweb5.Name = "texteweb5"
		Me.texteweb5.Size = New System.Drawing.Size(357, 13)
		Me.texteweb5.TabIndex = 17
		Me.texteweb5.Text = "> Carte radar des précipitations liées à une activité orageuse."
		'
		'texteweb4
		'
		Me.texteweb4.AutoSize = True
		Me.texteweb4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.texteweb4.ForeColor = System.Drawing.SystemColors.HotTrack
		Me.texteweb4.Location = New System.Drawing.Point(10, 10)
		Me.texteweb4.Name = "texteweb4"
		Me.texteweb4.Size = New System.Drawing.Size(379, 13)
		Me.texteweb4.TabIndex = 16
		Me.texteweb4.Text = "> Carte de formation des foyers orageux et de cellules orageuses."
		'
		'actualisation5
		'
		Me.actualisation5.Location = New System.Drawing.Point(1274, 5)
		Me.actualisation5.Name = "actualisation5"
		Me.actualisation5.Size = New System.Drawing.Size(116, 23)
		Me.actualisation5.TabIndex = 15
		Me.actualisation5.Text = "Réactualiser la page"
		Me.actualisation5.UseVisualStyleBackColor = True
		'
		'actualisation4
		'
		Me.actualisation4.Location = New System.Drawing.Point(579, 5)
		Me.actualisation4.Name = "actualisation4"
		Me.actualisation4.Size = New System.Drawing.Size(116, 23)
		Me.actualisation4.TabIndex = 14
		Me.actualisation4.Text = "Réactualiser la page"
		Me.actualisation4.UseVisualStyleBackColor = True
		'
		'WebBrowser5
		'
		Me.WebBrowser5.Location = New System.Drawing.Point(697, 34)
		Me.WebBrowser5.MinimumSize = New System.Drawing.Size(20, 20)
		Me.WebBrowser5.Name = "WebBrowser5"
		Me.WebBrowser5.ScrollBarsEnabled = False
		Me.WebBrowser5.Size = New System.Drawing.Size(693, 685)
		Me.WebBrowser5.TabIndex = 3
		Me.WebBrowser5.Url = New System.Uri("http://www.meteorologic.net/map/radar/10_petit.gif", System.UriKind.Absolute)
		'
		'WebBrowser4
		'
		Me.WebBrowser4.Location = New System.Drawing.Point(3, 34)
		Me.WebBrowser4.MinimumSize = New System.Drawing.Size(20, 20)
		Me.WebBrowser4.Name = "WebBrowser4"
		Me.WebBrowser4.ScrollBarsEnabled = False
		Me.WebBrowser4.Size = New System.Drawing.Size(693, 685)
		Me.WebBrowser4.TabIndex = 2
		Me.WebBrowser4.Url = New System.Uri("http://www.meteorologic.net/map/radar/10orage_petit.gif", System.UriKind.Absolute)
		'
		'TabPage4
		'
		Me.TabPage4.Controls.Add(Me.ProgressBar7)
		Me.TabPage4.Controls.Add(Me.ProgressBar6)
		Me.TabPage4.Controls.Add(Me.texteweb7)
		Me.TabPage4.Controls.Add(Me.texteweb6)
		Me.TabPage4.Controls.Add(Me.actualisation7)
		Me.TabPage4.Controls.Add(Me.actualisation6)
		Me.TabPage4.Controls.Add(Me.WebBrowser7)
		Me.TabPage4.Controls.Add(Me.WebBrowser6)
		Me.TabPage4.Location = New System.Drawing.Point(4, 22)
		Me.TabPage4.Name = "TabPage4"
		Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage4.Size = New System.Drawing.Size(1393, 722)
		Me.TabPage4.TabIndex = 3
		Me.TabPage4.Text = "Radar impacts de foudre"
		Me.TabPage4.UseVisualStyleBackColor = True
		'
		'ProgressBar7
		'
		Me.ProgressBar7.Location = New System.Drawing.Point(1269, 693)
		Me.ProgressBar7.Name = "ProgressBar7"
		Me.ProgressBar7.Size = New System.Drawing.Size(100, 23)
		Me.ProgressBar7.TabIndex = 20
		'
		'ProgressBar6
		'
		Me.ProgressBar6.Location = New System.Drawing.Point(575, 693)
		Me.ProgressBar6.Name = "ProgressBar6"
		Me.ProgressBar6.Size = New System.Drawing.Size(100, 23)
		Me.ProgressBar6.TabIndex = 19
		'
		'texteweb7
		'
		Me.texteweb7.AutoSize = True
		Me.texteweb7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.texteweb7.ForeColor = System.Drawing.SystemColors.HotTrack
		Me.texteweb7.Location = New System.Drawing.Point(704, 10)
		Me.texteweb7.Name = "texteweb7"
		Me.texteweb7.Size = New System.Drawing.Size(529, 13)
		Me.texteweb7.TabIndex = 18
		Me.texteweb7.Text = "> Image fixe des densités d'impacts de foudre en France au cours des 15 dernières " & _
			"minutes."
		'
		'texteweb6
		'
		Me.texteweb6.AutoSize = True
		Me.texteweb6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.texteweb6.ForeColor = System.Drawing.SystemColors.HotTrack
		Me.texteweb6.Location = New System.Drawing.Point(10, 10)
		Me.texteweb6.Name = "texteweb6"
		Me.texteweb6.Size = New System.Drawing.Size(468, 13)
		Me.texteweb6.TabIndex = 17
		Me.texteweb6.Text = "> Image fixe des impacts de foudre en France au cours des 15 dernières minutes."
		'
		'actualisation7
		'
		Me.actualisation7.Location = New System.Drawing.Point(1274, 5)
		Me.actualisation7.Name = "actualisation7"
		Me.actualisation7.Size = New System.Drawing.Size(116, 23)
		Me.actualisation7.TabIndex = 16
		Me.actualisation7.Text = "Réactualiser la page"
		Me.actualisation7.UseVisualStyleBackColor = True
		'
		'actualisation6
		'
		Me.actualisation6.Location = New System.Drawing.Point(579, 5)
		Me.actualisation6.Name = "actualisation6"
		Me.actualisation6.Size = New System.Drawing.Size(116, 23)
		Me.actualisation6.TabIndex = 15
		Me.actualisation6.Text = "Réactualiser la page"
		Me.actualisation6.UseVisualStyleBackColor = True
		'
		'WebBrowser7
		'
		Me.WebBrowser7.Location = New System.Drawing.Point(697, 34)
		Me.WebBrowser7.MinimumSize = New System.Drawing.Size(20, 20)
		Me.WebBrowser7.Name = "WebBrowser7"
		Me.WebBrowser7.Size = New System.Drawing.Size(693, 685)
		Me.WebBrowser7.TabIndex = 4
		Me.WebBrowser7.Url = New System.Uri("http://meteocentre.com/lightning/eurfr_freq_zeus.gif", System.UriKind.Absolute)
		'
		'WebBrowser6
		'
		Me.WebBrowser6.Location = New System.Drawing.Point(3, 34)
		Me.WebBrowser6.MinimumSize = New System.Drawing.Size(20, 20)
		Me.WebBrowser6.Name = "WebBrowser6"
		Me.WebBrowser6.Size = New System.Drawing.Size(693, 685)
		Me.WebBrowser6.TabIndex = 3
		Me.WebBrowser6.Url = New System.Uri("http://meteocentre.com/lightning/foudrefr_zeus.gif", System.UriKind.Absolute)
		'
		'TabPage5
		'
		Me.TabPage5.Controls.Add(Me.ProgressBar9)
		Me.TabPage5.Controls.Add(Me.ProgressBar8)
		Me.TabPage5.Controls.Add(Me.texteweb9)
		Me.TabPage5.Controls.Add(Me.texteweb8)
		Me.TabPage5.Controls.Add(Me.actualisation9)
		Me.TabPage5.Controls.Add(Me.actualisation8)
		Me.TabPage5.Controls.Add(Me.WebBrowser9)
		Me.TabPage5.Controls.Add(Me.WebBrowser8)
		Me.TabPage5.Location = New System.Drawing.Point(4, 22)
		Me.TabPage5.Name = "TabPage5"
		Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage5.Size = New System.Drawing.Size(1393, 722)
		Me.TabPage5.TabIndex = 4
		Me.TabPage5.Text = "Animations radar impacts de foudre"
		Me.TabPage5.UseVisualStyleBackColor = True
		'
		'ProgressBar9
		'
		Me.ProgressBar9.Location = New System.Drawing.Point(1269, 693)
		Me.ProgressBar9.Name = "ProgressBar9"
		Me.ProgressBar9.Size = New System.Drawing.Size(100, 23)
		Me.ProgressBar9.TabIndex = 21
		'
		'ProgressBar8
		'
		Me.ProgressBar8.Location = New System.Drawing.Point(575, 693)
		Me.ProgressBar8.Name = "ProgressBar8"
		Me.ProgressBar8.Size = New System.Drawing.Size(100, 23)
		Me.ProgressBar8.TabIndex = 20
		'
		'texteweb9
		'
		Me.texteweb9.AutoSize = True
		Me.texteweb9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.texteweb9.ForeColor = System.Drawing.SystemColors.HotTrack
		Me.texteweb9.Location = New System.Drawing.Point(704, 10)
		Me.texteweb9.Name = "texteweb9"
		Me.texteweb9.Size = New System.Drawing.Size(452, 13)
		Me.texteweb9.TabIndex = 19
		Me.texteweb9.Text = "> Animation d'impacts de foudre en Europe au cours des 15 dernières minutes."
		'
		'texteweb8
		'
		Me.texteweb8.AutoSize = True
		Me.texteweb8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.texteweb8.ForeColor = System.Drawing.SystemColors.HotTrack
		Me.texteweb8.Location = New System.Drawing.Point(10, 10)
		Me.texteweb8.Name = "texteweb8"
		Me.texteweb8.Size = New System.Drawing.Size(465, 13)
		Me.texteweb8.TabIndex = 18
		Me.texteweb8.Text = "> Animation des impacts de foudre en France au cours des 15 dernières minutes."
		'
		'actualisation9
		'
		Me.actualisation9.Location = New System.Drawing.Point(1274, 5)
		Me.actualisation9.Name = "actualisation9"
		Me.actualisation9.Size = New System.Drawing.Size(116, 23)
		Me.actualisation9.TabIndex = 17
		Me.actualisation9.Text = "Réactualiser la page"
		Me.actualisation9.UseVisualStyleBackColor = True
		'
		'actualisation8
		'
		Me.actualisation8.Location = New System.Drawing.Point(579, 5)
		Me.actualisation8.Name = "actualisation8"
		Me.actualisation8.Size = New System.Drawing.Size(116, 23)
		Me.actualisation8.TabIndex = 16
		Me.actualisation8.Text = "Réactualiser la page"
		Me.actualisation8.UseVisualStyleBackColor = True
		'
		'WebBrowser9
		'
		Me.WebBrowser9.Location = New System.Drawing.Point(697, 34)
		Me.WebBrowser9.MinimumSize = New System.Drawing.Size(20, 20)
		Me.WebBrowser9.Name = "WebBrowser9"
		Me.WebBrowser9.Size = New System.Drawing.Size(693, 685)
		Me.WebBrowser9.TabIndex = 4
		Me.WebBrowser9.Url = New System.Uri("http://meteocentre.com/animate.php?lang=fr&zero=1&satdir=/lightning/eur_anim/&satn" & _
				"ame=eur_zeus&satext=gif&num=48&src=48&title=SFUK%20EUR%20Animation", System.UriKind.Absolute)
		'
		'WebBrowser8
		'
		Me.WebBrowser8.Location = New System.Drawing.Point(3, 34)
		Me.WebBrowser8.MinimumSize = New System.Drawing.Size(20, 20)
		Me.WebBrowser8.Name = "WebBrowser8"
		Me.WebBrowser8.Size = New System.Drawing.Size(693, 685)
		Me.WebBrowser8.TabIndex = 3
		Me.WebBrowser8.Url = New System.Uri("http://meteocentre.com/animate.php?lang=fr&zero=1&satdir=/lightning/fr_anim/&satna" & _
				"me=foudrefr_zeus&satext=gif&num=48&src=48&title=ZEUS%20FR%20Animation", System.UriKind.Absolute)
		'
		'TabPage6
		'
		Me.TabPage6.Controls.Add(Me.webtexte10)
		Me.TabPage6.Controls.Add(Me.ProgressBar10)
		Me.TabPage6.Controls.Add(Me.actualisation10)
		Me.TabPage6.Controls.Add(Me.WebBrowser10)
		Me.TabPage6.Location = New System.Drawing.Point(4, 22)
		Me.TabPage6.Name = "TabPage6"
		Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage6.Size = New System.Drawing.Size(1393, 722)
		Me.TabPage6.TabIndex = 5
		Me.TabPage6.Text = "Image satellite fixe EUROPE"
		Me.TabPage6.UseVisualStyleBackColor = True
		'
		'webtexte10
		'
		Me.webtexte10.AutoSize = True
		Me.webtexte10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.webtexte10.ForeColor = System.Drawing.SystemColors.HotTrack
		Me.webtexte10.Location = New System.Drawing.Point(10, 10)
		Me.webtexte10.Name = "webtexte10"
		Me.webtexte10.Size = New System.Drawing.Size(233, 13)
		Me.webtexte10.TabIndex = 23
		Me.webtexte10.Text = "> Image satellite infrarouge de l'Europe."
		'
		'ProgressBar10
		'
		Me.ProgressBar10.Location = New System.Drawing.Point(1269, 693)
		Me.ProgressBar10.Name = "ProgressBar10"
		Me.ProgressBar10.Size = New System.Drawing.Size(100, 23)
		Me.ProgressBar10.TabIndex = 20
		'
		'actualisation10
		'
		Me.actualisation10.Location = New System.Drawing.Point(1274, 5)
		Me.actualisation10.Name = "actualisation10"
		Me.actualisation10.Size = New System.Drawing.Size(116, 23)
		Me.actualisation10.TabIndex = 17
		Me.actualisation10.Text = "Réactualiser la page"
		Me.actualisation10.UseVisualStyleBackColor = True
		'
		'WebBrowser10
		'
		Me.WebBrowser10.Location = New System.Drawing.Point(3, 34)
		Me.WebBrowser10.MinimumSize = New System.Drawing.Size(20, 20)
		Me.WebBrowser10.Name = "WebBrowser10"
		Me.WebBrowser10.Size = New System.Drawing.Size(1387, 685)
		Me.WebBrowser10.TabIndex = 0
		Me.WebBrowser10.Url = New System.Uri("http://www.wetterzentrale.de/pics/D2u.jpg", System.UriKind.Absolute)
		'
		'TabPage7
		'
		Me.TabPage7.Controls.Add(Me.webtexte11)
		Me.TabPage7.Controls.Add(Me.ProgressBar11)
		Me.TabPage7.Controls.Add(Me.actualisation11)
		Me.TabPage7.Controls.Add(Me.WebBrowser11)
		Me.TabPage7.Location = New System.Drawing.Point(4, 22)
		Me.TabPage7.Name = "TabPage7"
		Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage7.Size = New System.Drawing.Size(1393, 722)
		Me.TabPage7.TabIndex = 6
		Me.TabPage7.Text = "Image satellite fixe FRANCE"
		Me.TabPage7.UseVisualStyleBackColor = True
		'
		'webtexte11
		'
		Me.webtexte11.AutoSize = True
		Me.webtexte11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.webtexte11.ForeColor = System.Drawing.SystemColors.HotTrack
		Me.webtexte11.Location = New System.Drawing.Point(10, 10)
		Me.webtexte11.Name = "webtexte11"
		Me.webtexte11.Size = New System.Drawing.Size(219, 13)
		Me.webtexte11.TabIndex = 23
		Me.webtexte11.Text = "> Image satellite visible de la France."
		'
		'ProgressBar11
		'
		Me.ProgressBar11.Location = New System.Drawing.Point(1269, 693)
		Me.ProgressBar11.Name = "ProgressBar11"
		Me.ProgressBar11.Size = New System.Drawing.Size(100, 23)
		Me.ProgressBar11.TabIndex = 20
		'
		'actualisation11
		'
		Me.actualisation11.Location = New System.Drawing.Point(1274, 5)
		Me.actualisation11.Name = "actualisation11"
		Me.actualisation11.Size = New System.Drawing.Size(116, 23)
		Me.actualisation11.TabIndex = 17
		Me.actualisation11.Text = "Réactualiser la page"
		Me.actualisation11.UseVisualStyleBackColor = True
		'
		'WebBrowser11
		'
		Me.WebBrowser11.Location = New System.Drawing.Point(3, 34)
		Me.WebBrowser11.MinimumSize = New System.Drawing.Size(20, 20)
		Me.WebBrowser11.Name = "WebBrowser11"
		Me.WebBrowser11.Size = New System.Drawing.Size(1387, 685)
		Me.WebBrowser11.TabIndex = 0
		Me.WebBrowser11.Url = New System.Uri("ftp://taurus.caf.dlr.de/put/wetterbilder/France/image1.jpg", System.UriKind.Absolute)
		'
		'TabPage8
		'
		Me.TabPage8.Controls.Add(Me.webtexte13)
		Me.TabPage8.Controls.Add(Me.webtexte12)
		Me.TabPage8.Controls.Add(Me.ProgressBar13)
		Me.TabPage8.Controls.Add(Me.ProgressBar12)
		Me.TabPage8.Controls.Add(Me.actualisation13)
		Me.TabPage8.Controls.Add(Me.WebBrowser13)
		Me.TabPage8.Controls.Add(Me.actualisation12)
		Me.TabPage8.Controls.Add(Me.WebBrowser12)
		Me.TabPage8.Location = New System.Drawing.Point(4, 22)
		Me.TabPage8.Name = "TabPage8"
		Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage8.Size = New System.Drawing.Size(1393, 722)
		Me.TabPage8.TabIndex = 7
		Me.TabPage8.Text = "Images satellites animées FR/EU"
		Me.TabPage8.UseVisualStyleBackColor = True
		'
		'webtexte13
		'
		Me.webtexte13.AutoSize = True
		Me.webtexte13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.webtexte13.ForeColor = System.Drawing.SystemColors.HotTrack
		Me.webtexte13.Location = New System.Drawing.Point(704, 10)
		Me.webtexte13.Name = "webtexte13"
		Me.webtexte13.Size = New System.Drawing.Size(431, 13)
		Me.webtexte13.TabIndex = 23
		Me.webtexte13.Text = "> Animation satellite visible de l'Europe au cours des 30 dernières minutes."
		'
		'webtexte12
		'
		Me.webtexte12.AutoSize = True
		Me.webtexte12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.webtexte12.ForeColor = System.Drawing.SystemColors.HotTrack
		Me.webtexte12.Location = New System.Drawing.Point(10, 10)
		Me.webtexte12.Name = "webtexte12"
		Me.webtexte12.Size = New System.Drawing.Size(438, 13)
		Me.webtexte12.TabIndex = 22
		Me.webtexte12.Text = "> Animation satellite visible de la France au cours des 15 dernières minutes."
		'
		'ProgressBar13
		'
		Me.ProgressBar13.Location = New System.Drawing.Point(1269, 693)
		Me.ProgressBar13.Name = "ProgressBar13"
		Me.ProgressBar13.Size = New System.Drawing.Size(100, 23)
		Me.ProgressBar13.TabIndex = 21
		'
		'ProgressBar12
		'
		Me.ProgressBar12.Location = New System.Drawing.Point(575, 693)
		Me.ProgressBar12.Name = "ProgressBar12"
		Me.ProgressBar12.Size = New System.Drawing.Size(100, 23)
		Me.ProgressBar12.TabIndex = 20
		'
		'actualisation13
		'
		Me.actualisation13.Location = New System.Drawing.Point(1274, 5)
		Me.actualisation13.Name = "actualisation13"
		Me.actualisation13.Size = New System.Drawing.Size(116, 23)
		Me.actualisation13.TabIndex = 19
		Me.actualisation13.Text = "Réactualiser la page"
		Me.actualisation13.UseVisualStyleBackColor = True
		'
		'WebBrowser13
		'
		Me.WebBrowser13.Location = New System.Drawing.Point(697, 34)
		Me.WebBrowser13.MinimumSize = New System.Drawing.Size(20, 20)
		Me.WebBrowser13.Name = "WebBrowser13"
		Me.WebBrowser13.Size = New System.Drawing.Size(693, 685)
		Me.WebBrowser13.TabIndex = 18
		Me.WebBrowser13.Url = New System.Uri("http://www.sat24.com/image.ashx?country=eu&type=zoom&sat=vis&format=640x480001001", System.UriKind.Absolute)
		'
		'actualisation12
		'
		Me.actualisation12.Location = New System.Drawing.Point(579, 5)
		Me.actualisation12.Name = "actualisation12"
		Me.actualisation12.Size = New System.Drawing.Size(116, 23)
		Me.actualisation12.TabIndex = 17
		Me.actualisation12.Text = "Réactualiser la page"
		Me.actualisation12.UseVisualStyleBackColor = True
		'
		'WebBrowser12
		'
		Me.WebBrowser12.Location = New System.Drawing.Point(3, 34)
		Me.WebBrowser12.MinimumSize = New System.Drawing.Size(20, 20)
		Me.WebBrowser12.Name = "WebBrowser12"
		Me.WebBrowser12.Size = New System.Drawing.Size(693, 685)
		Me.WebBrowser12.TabIndex = 0
		Me.WebBrowser12.Url = New System.Uri("http://www.meteociel.fr/accueil/sat24.gif", System.UriKind.Absolute)
		'
		'TabPage9
		'
        Me.TabPage9.BackgroundImage = CType(resources.GetObject("TabPage9.BackgroundImage"), System.Drawing.Image)
		Me.TabPage9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.TabPage9.Controls.Add(Me.LinkLabel2)
		Me.TabPage9.Controls.Add(Me.meteoconsult)
		Me.TabPage9.Controls.Add(Me.pub_microsoft)
		Me.TabPage9.Controls.Add(Me.pub_dreamspark)
		Me.TabPage9.Controls.Add(Me.Pub_visualstudio2008)
		Me.TabPage9.Controls.Add(Me.Avertissement_MS)
		Me.TabPage9.Controls.Add(Me.PictureBox14)
		Me.TabPage9.Controls.Add(Me.copyrighttext5)
		Me.TabPage9.Controls.Add(Me.copyrighttext3)
		Me.TabPage9.Controls.Add(Me.liens8)
		Me.TabPage9.Controls.Add(Me.liens6)
		Me.TabPage9.Controls.Add(Me.liens7)
		Me.TabPage9.Controls.Add(Me.liens2)
		Me.TabPage9.Controls.Add(Me.liens3)
		Me.TabPage9.Controls.Add(Me.liens4)
		Me.TabPage9.Controls.Add(Me.liens5)
		Me.TabPage9.Controls.Add(Me.liens1)
		Me.TabPage9.Controls.Add(Me.copyrighttext)
		Me.TabPage9.Controls.Add(Me.PictureBox13)
		Me.TabPage9.Controls.Add(Me.Copyright)
		Me.TabPage9.Controls.Add(Me.about)
		Me.TabPage9.Controls.Add(Me.PictureBox12)
		Me.TabPage9.Controls.Add(Me.PictureBox11)
		Me.TabPage9.Controls.Add(Me.PictureBox10)
		Me.TabPage9.Controls.Add(Me.infos_produit2)
		Me.TabPage9.Controls.Add(Me.PictureBox9)
		Me.TabPage9.Controls.Add(Me.infos_produit)
		Me.TabPage9.Controls.Add(Me.PictureBox8)
		Me.TabPage9.Controls.Add(Me.Apropos_contenu)
		Me.TabPage9.Controls.Add(Me.Apropos_preambule)
		Me.TabPage9.Controls.Add(Me.PictureBox7)
		Me.TabPage9.Controls.Add(Me.version_produit)
		Me.TabPage9.Location = New System.Drawing.Point(4, 22)
		Me.TabPage9.Name = "TabPage9"
		Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage9.Size = New System.Drawing.Size(1393, 722)
		Me.TabPage9.TabIndex = 8
		Me.TabPage9.Text = "À propos de ce logiciel"
		Me.TabPage9.UseVisualStyleBackColor = True
		'
		'LinkLabel2
		'
		Me.LinkLabel2.AutoSize = True
		Me.LinkLabel2.Location = New System.Drawing.Point(185, 328)
		Me.LinkLabel2.Name = "LinkLabel2"
		Me.LinkLabel2.Size = New System.Drawing.Size(88, 13)
		Me.LinkLabel2.TabIndex = 43
		Me.LinkLabel2.TabStop = True
		Me.LinkLabel2.Text = "www.meteociel.fr"
		'
		'meteoconsult
		'
		Me.meteoconsult.AutoSize = True
		Me.meteoconsult.Location = New System.Drawing.Point(48, 432)
		Me.meteoconsult.Name = "meteoconsult"
		Me.meteoconsult.Size = New System.Drawing.Size(106, 13)
		Me.meteoconsult.TabIndex = 39
		Me.meteoconsult.TabStop = True
		Me.meteoconsult.Text = "www.meteoconsult.fr"
		'
		'pub_microsoft
		'
        Me.pub_microsoft.Image = CType(resources.GetObject("pub_microsoft.Image"), System.Drawing.Image)
		Me.pub_microsoft.Location = New System.Drawing.Point(579, 559)
		Me.pub_microsoft.Name = "pub_microsoft"
		Me.pub_microsoft.Size = New System.Drawing.Size(102, 16)
		Me.pub_microsoft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.pub_microsoft.TabIndex = 38
		Me.pub_microsoft.TabStop = False
		'
		'pub_dreamspark
		'
        Me.pub_dreamspark.Image = CType(resources.GetObject("pub_dreamspark.Image"), System.Drawing.Image)
		Me.pub_dreamspark.Location = New System.Drawing.Point(315, 534)
		Me.pub_dreamspark.Name = "pub_dreamspark"
		Me.pub_dreamspark.Size = New System.Drawing.Size(220, 76)
		Me.pub_dreamspark.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.pub_dreamspark.TabIndex = 37
		Me.pub_dreamspark.TabStop = False
		'
		'Pub_visualstudio2008
		'
        Me.Pub_visualstudio2008.Image = CType(resources.GetObject("Pub_visualstudio2008.Image"), System.Drawing.Image)
		Me.Pub_visualstudio2008.Location = New System.Drawing.Point(48, 534)
		Me.Pub_visualstudio2008.Name = "Pub_visualstudio2008"
		Me.Pub_visualstudio2008.Size = New System.Drawing.Size(241, 76)
		Me.Pub_visualstudio2008.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.Pub_visualstudio2008.TabIndex = 36
		Me.Pub_visualstudio2008.TabStop = False
		'
		'Avertissement_MS
		'
		Me.Avertissement_MS.AutoSize = True
		Me.Avertissement_MS.Location = New System.Drawing.Point(45, 477)
		Me.Avertissement_MS.Name = "Avertissement_MS"
		Me.Avertissement_MS.Size = New System.Drawing.Size(1299, 52)
		Me.Avertissement_MS.TabIndex = 35
        Me.Avertissement_MS.Text = resources.GetString("Avertissement_MS.Text")
		'
		'PictureBox14
		'
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
		Me.PictureBox14.Location = New System.Drawing.Point(24, 635)
		Me.PictureBox14.Name = "PictureBox14"
		Me.PictureBox14.Size = New System.Drawing.Size(19, 20)
		Me.PictureBox14.TabIndex = 12
		Me.PictureBox14.TabStop = False
		'
		'copyrighttext5
		'
		Me.copyrighttext5.AutoSize = True
		Me.copyrighttext5.Location = New System.Drawing.Point(45, 637)
		Me.copyrighttext5.Name = "copyrighttext5"
		Me.copyrighttext5.Size = New System.Drawing.Size(856, 52)
		Me.copyrighttext5.TabIndex = 33
        Me.copyrighttext5.Text = resources.GetString("copyrighttext5.Text")
		'
		'copyrighttext3
		'
		Me.copyrighttext3.AutoSize = True
		Me.copyrighttext3.Location = New System.Drawing.Point(45, 450)
		Me.copyrighttext3.Name = "copyrighttext3"
		Me.copyrighttext3.Size = New System.Drawing.Size(682, 13)
		Me.copyrighttext3.TabIndex = 31
		Me.copyrighttext3.Text = "Il se peut que certaines cartes appartiennent à d'autres sites que ceux listés ci" & _
			"-dessus. Éditions Exemple et Paul MARTIN, remercie leurs auteurs."
		'
		'liens8
		'
		Me.liens8.AutoSize = True
		Me.liens8.Location = New System.Drawing.Point(48, 419)
		Me.liens8.Name = "liens8"
		Me.liens8.Size = New System.Drawing.Size(83, 13)
		Me.liens8.TabIndex = 30
		Me.liens8.TabStop = True
		Me.liens8.Text = "www.sat24.com"
		'
		'liens6
		'
		Me.liens6.AutoSize = True
		Me.liens6.Location = New System.Drawing.Point(48, 393)
		Me.liens6.Name = "liens6"
		Me.liens6.Size = New System.Drawing.Size(100, 13)
		Me.liens6.TabIndex = 29
		Me.liens6.TabStop = True
		Me.liens6.Text = "www.eumetsat.com"
		'
		'liens7
		'
		Me.liens7.AutoSize = True
		Me.liens7.Location = New System.Drawing.Point(48, 406)
		Me.liens7.Name = "liens7"
		Me.liens7.Size = New System.Drawing.Size(81, 13)
		Me.liens7.TabIndex = 28
		Me.liens7.TabStop = True
		Me.liens7.Text = "www.noaa.com"
		'
		'liens2
		'
		Me.liens2.AutoSize = True
		Me.liens2.Location = New System.Drawing.Point(48, 341)
		Me.liens2.Name = "liens2"
		Me.liens2.Size = New System.Drawing.Size(96, 13)
		Me.liens2.TabIndex = 27
		Me.liens2.TabStop = True
		Me.liens2.Text = "www.keraunos.org"
		'
		'liens3
		'
		Me.liens3.AutoSize = True
		Me.liens3.Location = New System.Drawing.Point(48, 354)
		Me.liens3.Name = "liens3"
		Me.liens3.Size = New System.Drawing.Size(112, 13)
		Me.liens3.TabIndex = 26
		Me.liens3.TabStop = True
		Me.liens3.Text = "www.meteoalerte.com"
		'
		'liens4
		'
		Me.liens4.AutoSize = True
		Me.liens4.Location = New System.Drawing.Point(48, 367)
		Me.liens4.Name = "liens4"
		Me.liens4.Size = New System.Drawing.Size(112, 13)
		Me.liens4.TabIndex = 25
		Me.liens4.TabStop = True
		Me.liens4.Text = "www.meteorologic.net"
		'
		'liens5
		'
		Me.liens5.AutoSize = True
		Me.liens5.Location = New System.Drawing.Point(48, 380)
		Me.liens5.Name = "liens5"
		Me.liens5.Size = New System.Drawing.Size(116, 13)
		Me.liens5.TabIndex = 24
		Me.liens5.TabStop = True
		Me.liens5.Text = "www.meteocentre.com"
		'
		'liens1
		'
		Me.liens1.AutoSize = True
		Me.liens1.Location = New System.Drawing.Point(48, 328)
		Me.liens1.Name = "liens1"
		Me.liens1.Size = New System.Drawing.Size(102, 13)
		Me.liens1.TabIndex = 23
		Me.liens1.TabStop = True
		Me.liens1.Text = "www.meteofrance.fr"
		'
		'copyrighttext
		'
		Me.copyrighttext.AutoSize = True
		Me.copyrighttext.Location = New System.Drawing.Point(45, 298)
		Me.copyrighttext.Name = "copyrighttext"
		Me.copyrighttext.Size = New System.Drawing.Size(1288, 26)
		Me.copyrighttext.TabIndex = 21
        Me.copyrighttext.Text = resources.GetString("copyrighttext.Text")
		'
		'PictureBox13
		'
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
		Me.PictureBox13.Location = New System.Drawing.Point(16, 259)
		Me.PictureBox13.Name = "PictureBox13"
		Me.PictureBox13.Size = New System.Drawing.Size(27, 29)
		Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.PictureBox13.TabIndex = 20
		Me.PictureBox13.TabStop = False
		'
		'Copyright
		'
		Me.Copyright.AutoSize = True
		Me.Copyright.Location = New System.Drawing.Point(45, 269)
		Me.Copyright.Name = "Copyright"
		Me.Copyright.Size = New System.Drawing.Size(356, 13)
		Me.Copyright.TabIndex = 19
		Me.Copyright.Text = "COPYRIGHT DU PRODUIT ET INFORMATIONS COMPLEMENTAIRES:"
		'
		'about
		'
		Me.about.Location = New System.Drawing.Point(216, 55)
		Me.about.Name = "about"
		Me.about.Size = New System.Drawing.Size(115, 23)
		Me.about.TabIndex = 18
		Me.about.Text = "À propos de..."
		Me.about.UseVisualStyleBackColor = True
		'
		'PictureBox12
		'
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
		Me.PictureBox12.Location = New System.Drawing.Point(13, 241)
		Me.PictureBox12.Name = "PictureBox12"
		Me.PictureBox12.Size = New System.Drawing.Size(378, 12)
		Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.PictureBox12.TabIndex = 17
		Me.PictureBox12.TabStop = False
		'
		'PictureBox11
		'
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
		Me.PictureBox11.Location = New System.Drawing.Point(13, 92)
		Me.PictureBox11.Name = "PictureBox11"
		Me.PictureBox11.Size = New System.Drawing.Size(378, 12)
		Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.PictureBox11.TabIndex = 16
		Me.PictureBox11.TabStop = False
		'
		'PictureBox10
		'
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
		Me.PictureBox10.Location = New System.Drawing.Point(13, 176)
		Me.PictureBox10.Name = "PictureBox10"
		Me.PictureBox10.Size = New System.Drawing.Size(378, 12)
		Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.PictureBox10.TabIndex = 12
		Me.PictureBox10.TabStop = False
		'
		'infos_produit2
		'
		Me.infos_produit2.AutoSize = True
		Me.infos_produit2.Location = New System.Drawing.Point(45, 141)
		Me.infos_produit2.Name = "infos_produit2"
		Me.infos_produit2.Size = New System.Drawing.Size(317, 13)
		Me.infos_produit2.TabIndex = 15
		Me.infos_produit2.Text = "Éditions Exemple Surveillance météorologique 3 FAMILIALE EDITION" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		'PictureBox9
		'
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
		Me.PictureBox9.Location = New System.Drawing.Point(16, 106)
		Me.PictureBox9.Name = "PictureBox9"
		Me.PictureBox9.Size = New System.Drawing.Size(27, 27)
		Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.PictureBox9.TabIndex = 14
		Me.PictureBox9.TabStop = False
		'
		'infos_produit
		'
		Me.infos_produit.AutoSize = True
		Me.infos_produit.Location = New System.Drawing.Point(45, 114)
		Me.infos_produit.Name = "infos_produit"
		Me.infos_produit.Size = New System.Drawing.Size(193, 13)
		Me.infos_produit.TabIndex = 13
		Me.infos_produit.Text = "INFORMATIONS PRODUIT DE BASE:"
		'
		'PictureBox8
		'
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
		Me.PictureBox8.Location = New System.Drawing.Point(16, 199)
		Me.PictureBox8.Name = "PictureBox8"
		Me.PictureBox8.Size = New System.Drawing.Size(27, 29)
		Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.PictureBox8.TabIndex = 12
		Me.PictureBox8.TabStop = False
		'
		'Apropos_contenu
		'
		Me.Apropos_contenu.AutoSize = True
		Me.Apropos_contenu.Location = New System.Drawing.Point(45, 208)
		Me.Apropos_contenu.Name = "Apropos_contenu"
		Me.Apropos_contenu.Size = New System.Drawing.Size(247, 13)
		Me.Apropos_contenu.TabIndex = 11
		Me.Apropos_contenu.Text = "Ce logiciel à été développé par: PAUL MARTIN"
		'
		'Apropos_preambule
		'
		Me.Apropos_preambule.AutoSize = True
		Me.Apropos_preambule.Location = New System.Drawing.Point(64, 32)
		Me.Apropos_preambule.Name = "Apropos_preambule"
		Me.Apropos_preambule.Size = New System.Drawing.Size(122, 26)
		Me.Apropos_preambule.TabIndex = 10
		Me.Apropos_preambule.Text = "Ce logiciel, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "est une idée originale de"
		'
		'PictureBox7
		'
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
		Me.PictureBox7.Location = New System.Drawing.Point(188, 19)
		Me.PictureBox7.Name = "PictureBox7"
		Me.PictureBox7.Size = New System.Drawing.Size(172, 50)
		Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.PictureBox7.TabIndex = 9
		Me.PictureBox7.TabStop = False
		'
		'version_produit
		'
		Me.version_produit.AutoSize = True
		Me.version_produit.Location = New System.Drawing.Point(299, 154)
		Me.version_produit.Name = "version_produit"
		Me.version_produit.Size = New System.Drawing.Size(63, 13)
		Me.version_produit.TabIndex = 8
		Me.version_produit.Text = "Version: 3.8"
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.OrangeRed
		Me.Label1.Location = New System.Drawing.Point(1215, 55)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(0, 13)
		Me.Label1.TabIndex = 5
		'
		'PictureBox3
		'
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
		Me.PictureBox3.Location = New System.Drawing.Point(60, 54)
		Me.PictureBox3.Name = "PictureBox3"
		Me.PictureBox3.Size = New System.Drawing.Size(19, 19)
		Me.PictureBox3.TabIndex = 6
		Me.PictureBox3.TabStop = False
		'
		'previsions
		'
		Me.previsions.AutoSize = True
		Me.previsions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.previsions.ForeColor = System.Drawing.SystemColors.ControlText
		Me.previsions.Location = New System.Drawing.Point(79, 58)
		Me.previsions.Name = "previsions"
		Me.previsions.Size = New System.Drawing.Size(58, 13)
		Me.previsions.TabIndex = 7
		Me.previsions.Text = "Prévisions:"
		'
		'PictureBox4
		'
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
		Me.PictureBox4.Location = New System.Drawing.Point(358, 54)
		Me.PictureBox4.Name = "PictureBox4"
		Me.PictureBox4.Size = New System.Drawing.Size(19, 19)
		Me.PictureBox4.TabIndex = 9
		Me.PictureBox4.TabStop = False
		'
		'Observations
		'
		Me.Observations.AutoSize = True
		Me.Observations.Location = New System.Drawing.Point(377, 58)
		Me.Observations.Name = "Observations"
		Me.Observations.Size = New System.Drawing.Size(72, 13)
		Me.Observations.TabIndex = 8
		Me.Observations.Text = "Observations:"
		'
		'MenuStrip1
		'
        Me.MenuStrip1.BackgroundImage = CType(resources.GetObject("MenuStrip1.BackgroundImage"), System.Drawing.Image)
		Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.PrévenirToolStripMenuItem, Me.AffichagesToolStripMenuItem, Me.OutilsToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.AideToolStripMenuItem})
		Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
		Me.MenuStrip1.Name = "MenuStrip1"
		Me.MenuStrip1.Size = New System.Drawing.Size(1424, 24)
		Me.MenuStrip1.TabIndex = 10
		Me.MenuStrip1.Text = "MenuStrip1"
		'
		'FichierToolStripMenuItem
		'
		Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccueilToolStripMenuItem, Me.RéatualiserToutesLesPagesToolStripMenuItem, Me.ToolStripSeparator3, Me.QuitterToolStripMenuItem})
		Me.FichierToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
		Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
		Me.FichierToolStripMenuItem.Text = "&Fichier"
		'
		'AccueilToolStripMenuItem
		'
        Me.AccueilToolStripMenuItem.Image = CType(resources.GetObject("AccueilToolStripMenuItem.Image"), System.Drawing.Image)
		Me.AccueilToolStripMenuItem.Name = "AccueilToolStripMenuItem"
		Me.AccueilToolStripMenuItem.Size = New System.Drawing.Size(313, 22)
		Me.AccueilToolStripMenuItem.Text = "Accueil ZENRETIX"
		'
		'RéatualiserToutesLesPagesToolStripMenuItem
		'
		Me.RéatualiserToutesLesPagesToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.RéatualiserToutesLesPagesToolStripMenuItem.Image = CType(resources.GetObject("RéatualiserToutesLesPagesToolStripMenuItem.Image"), System.Drawing.Image)
		Me.RéatualiserToutesLesPagesToolStripMenuItem.Name = "RéatualiserToutesLesPagesToolStripMenuItem"
		Me.RéatualiserToutesLesPagesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
		Me.RéatualiserToutesLesPagesToolStripMenuItem.Size = New System.Drawing.Size(313, 22)
		Me.RéatualiserToutesLesPagesToolStripMenuItem.Text = "Réactualiser les données téléchargées"
		'
		'ToolStripSeparator3
		'
		Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
		Me.ToolStripSeparator3.Size = New System.Drawing.Size(310, 6)
		'
		'QuitterToolStripMenuItem
		'
		Me.QuitterToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
		Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
		Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(313, 22)
		Me.QuitterToolStripMenuItem.Text = "Quitter"
		'
		'PrévenirToolStripMenuItem
		'
		Me.PrévenirToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnvoyerUnMailToolStripMenuItem, Me.EditerUnRapportToolStripMenuItem})
		Me.PrévenirToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PrévenirToolStripMenuItem.Name = "PrévenirToolStripMenuItem"
		Me.PrévenirToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
		Me.PrévenirToolStripMenuItem.Text = "&Alerter"
		'
		'EnvoyerUnMailToolStripMenuItem
		'
		Me.EnvoyerUnMailToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DepuisLaMessagerieParDéfautToolStripMenuItem, Me.ToolStripSeparator6, Me.DepuisHotmailToolStripMenuItem, Me.DepuisOutlookToolStripMenuItem, Me.DepuisWindowsLiveMailToolStripMenuItem})
        Me.EnvoyerUnMailToolStripMenuItem.Image = CType(resources.GetObject("EnvoyerUnMailToolStripMenuItem.Image"), System.Drawing.Image)
		Me.EnvoyerUnMailToolStripMenuItem.Name = "EnvoyerUnMailToolStripMenuItem"
		Me.EnvoyerUnMailToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
		Me.EnvoyerUnMailToolStripMenuItem.Text = "Envoyer un mail"
		'
		'DepuisLaMessagerieParDéfautToolStripMenuItem
		'
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem.Image = CType(resources.GetObject("DepuisLaMessagerieParDéfautToolStripMenuItem.Image"), System.Drawing.Image)
		Me.DepuisLaMessagerieParDéfautToolStripMenuItem.Name = "DepuisLaMessagerieParDéfautToolStripMenuItem"
		Me.DepuisLaMessagerieParDéfautToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
		Me.DepuisLaMessagerieParDéfautToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
		Me.DepuisLaMessagerieParDéfautToolStripMenuItem.Text = "Depuis la messagerie par défaut..."
		'
		'ToolStripSeparator6
		'
		Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
		Me.ToolStripSeparator6.Size = New System.Drawing.Size(287, 6)
		'
		'DepuisHotmailToolStripMenuItem
		'
        Me.DepuisHotmailToolStripMenuItem.Image = CType(resources.GetObject("DepuisHotmailToolStripMenuItem.Image"), System.Drawing.Image)
		Me.DepuisHotmailToolStripMenuItem.Name = "DepuisHotmailToolStripMenuItem"
		Me.DepuisHotmailToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
		Me.DepuisHotmailToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
		Me.DepuisHotmailToolStripMenuItem.Text = "Depuis Hotmail... (Internet)"
		'
		'DepuisOutlookToolStripMenuItem
		'
        Me.DepuisOutlookToolStripMenuItem.Image = CType(resources.GetObject("DepuisOutlookToolStripMenuItem.Image"), System.Drawing.Image)
		Me.DepuisOutlookToolStripMenuItem.Name = "DepuisOutlookToolStripMenuItem"
		Me.DepuisOutlookToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
		Me.DepuisOutlookToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
		Me.DepuisOutlookToolStripMenuItem.Text = "Depuis Office Outlook..."
		'
		'DepuisWindowsLiveMailToolStripMenuItem
		'
        Me.DepuisWindowsLiveMailToolStripMenuItem.Image = CType(resources.GetObject("DepuisWindowsLiveMailToolStripMenuItem.Image"), System.Drawing.Image)
		Me.DepuisWindowsLiveMailToolStripMenuItem.Name = "DepuisWindowsLiveMailToolStripMenuItem"
		Me.DepuisWindowsLiveMailToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
		Me.DepuisWindowsLiveMailToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
		Me.DepuisWindowsLiveMailToolStripMenuItem.Text = "Depuis Windows Live Mail..."
		'
		'EditerUnRapportToolStripMenuItem
		'
        Me.EditerUnRapportToolStripMenuItem.Image = CType(resources.GetObject("EditerUnRapportToolStripMenuItem.Image"), System.Drawing.Image)
		Me.EditerUnRapportToolStripMenuItem.Name = "EditerUnRapportToolStripMenuItem"
		Me.EditerUnRapportToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
		Me.EditerUnRapportToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
		Me.EditerUnRapportToolStripMenuItem.Text = "Editer un rapport"
		'
		'AffichagesToolStripMenuItem
		'
		Me.AffichagesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BarreDoutilsToolStripMenuItem, Me.HorlogeToolStripMenuItem, Me.ToolStripSeparator8, Me.InformationsDaffichagesToolStripMenuItem})
		Me.AffichagesToolStripMenuItem.Name = "AffichagesToolStripMenuItem"
		Me.AffichagesToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
		Me.AffichagesToolStripMenuItem.Text = "A&ffichage"
		'
		'BarreDoutilsToolStripMenuItem
		'
		Me.BarreDoutilsToolStripMenuItem.Checked = True
		Me.BarreDoutilsToolStripMenuItem.CheckOnClick = True
		Me.BarreDoutilsToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
		Me.BarreDoutilsToolStripMenuItem.Name = "BarreDoutilsToolStripMenuItem"
		Me.BarreDoutilsToolStripMenuItem.Size = New System.Drawing.Size(281, 22)
		Me.BarreDoutilsToolStripMenuItem.Text = "Barre d'outils"
		'
		'HorlogeToolStripMenuItem
		'
		Me.HorlogeToolStripMenuItem.Checked = True
		Me.HorlogeToolStripMenuItem.CheckOnClick = True
		Me.HorlogeToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
		Me.HorlogeToolStripMenuItem.Name = "HorlogeToolStripMenuItem"
		Me.HorlogeToolStripMenuItem.Size = New System.Drawing.Size(281, 22)
		Me.HorlogeToolStripMenuItem.Text = "Horloge"
		'
		'ToolStripSeparator8
		'
		Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
		Me.ToolStripSeparator8.Size = New System.Drawing.Size(278, 6)
		'
		'InformationsDaffichagesToolStripMenuItem
		'
		Me.InformationsDaffichagesToolStripMenuItem.Checked = True
		Me.InformationsDaffichagesToolStripMenuItem.CheckOnClick = True
		Me.InformationsDaffichagesToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
		Me.InformationsDaffichagesToolStripMenuItem.Name = "InformationsDaffichagesToolStripMenuItem"
		Me.InformationsDaffichagesToolStripMenuItem.Size = New System.Drawing.Size(281, 22)
		Me.InformationsDaffichagesToolStripMenuItem.Text = "Informations d'affichages (Temporaire)"
		'
		'OutilsToolStripMenuItem
		'
		Me.OutilsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RechercherLesMisesÀJourDisponiblesToolStripMenuItem, Me.ReporterUnBugToolStripMenuItem1, Me.ToolStripSeparator9, Me.TéléchargerLaVersionPocketPCToolStripMenuItem, Me.ToolStripSeparator5, Me.TesterVotreConnexionInternetToolStripMenuItem})
		Me.OutilsToolStripMenuItem.Name = "OutilsToolStripMenuItem"
		Me.OutilsToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
		Me.OutilsToolStripMenuItem.Text = "O&utils"
		'
		'RechercherLesMisesÀJourDisponiblesToolStripMenuItem
		'
        Me.RechercherLesMisesÀJourDisponiblesToolStripMenuItem.Image = CType(resources.GetObject("RechercherLesMisesÀJourDisponiblesToolStripMenuItem.Image"), System.Drawing.Image)
		Me.RechercherLesMisesÀJourDisponiblesToolStripMenuItem.Name = "RechercherLesMisesÀJourDisponiblesToolStripMenuItem"
		Me.RechercherLesMisesÀJourDisponiblesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
		Me.RechercherLesMisesÀJourDisponiblesToolStripMenuItem.Size = New System.Drawing.Size(284, 22)
		Me.RechercherLesMisesÀJourDisponiblesToolStripMenuItem.Text = "Rechercher une mise à jour..."
		'
		'ReporterUnBugToolStripMenuItem1
		'
        Me.ReporterUnBugToolStripMenuItem1.Image = CType(resources.GetObject("ReporterUnBugToolStripMenuItem1.Image"), System.Drawing.Image)
		Me.ReporterUnBugToolStripMenuItem1.Name = "ReporterUnBugToolStripMenuItem1"
		Me.ReporterUnBugToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
		Me.ReporterUnBugToolStripMenuItem1.Size = New System.Drawing.Size(284, 22)
		Me.ReporterUnBugToolStripMenuItem1.Text = "Reporter un bug..."
		'
		'ToolStripSeparator9
		'
		Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
		Me.ToolStripSeparator9.Size = New System.Drawing.Size(281, 6)
		'
		'TéléchargerLaVersionPocketPCToolStripMenuItem
		'
        Me.TéléchargerLaVersionPocketPCToolStripMenuItem.Image = CType(resources.GetObject("TéléchargerLaVersionPocketPCToolStripMenuItem.Image"), System.Drawing.Image)
		Me.TéléchargerLaVersionPocketPCToolStripMenuItem.Name = "TéléchargerLaVersionPocketPCToolStripMenuItem"
		Me.TéléchargerLaVersionPocketPCToolStripMenuItem.Size = New System.Drawing.Size(284, 22)
		Me.TéléchargerLaVersionPocketPCToolStripMenuItem.Text = "Télécharger la version Pocket PC..."
		'
		'ToolStripSeparator5
		'
		Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
		Me.ToolStripSeparator5.Size = New System.Drawing.Size(281, 6)
		'
		'TesterVotreConnexionInternetToolStripMenuItem
		'
        Me.TesterVotreConnexionInternetToolStripMenuItem.Image = CType(resources.GetObject("TesterVotreConnexionInternetToolStripMenuItem.Image"), System.Drawing.Image)
		Me.TesterVotreConnexionInternetToolStripMenuItem.Name = "TesterVotreConnexionInternetToolStripMenuItem"
		Me.TesterVotreConnexionInternetToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
		Me.TesterVotreConnexionInternetToolStripMenuItem.Size = New System.Drawing.Size(284, 22)
		Me.TesterVotreConnexionInternetToolStripMenuItem.Text = "Tester votre connexion internet..."
		'
		'OptionsToolStripMenuItem
		'
		Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsAvancéesToolStripMenuItem})
		Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
		Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
		Me.OptionsToolStripMenuItem.Text = "Options"
		'
		'OptionsAvancéesToolStripMenuItem
		'
        Me.OptionsAvancéesToolStripMenuItem.Image = CType(resources.GetObject("OptionsAvancéesToolStripMenuItem.Image"), System.Drawing.Image)
		Me.OptionsAvancéesToolStripMenuItem.Name = "OptionsAvancéesToolStripMenuItem"
		Me.OptionsAvancéesToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
		Me.OptionsAvancéesToolStripMenuItem.Text = "Options avancées..."
		'
		'AideToolStripMenuItem
		'
		Me.AideToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConsulterLaideToolStripMenuItem, Me.ToolStripSeparator4, Me.ÀProposDeCeLogicielToolStripMenuItem1, Me.ConsulterNotreSiteWebToolStripMenuItem})
		Me.AideToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
		Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
		Me.AideToolStripMenuItem.Size = New System.Drawing.Size(24, 20)
		Me.AideToolStripMenuItem.Text = "&?"
		'
		'ConsulterLaideToolStripMenuItem
		'
        Me.ConsulterLaideToolStripMenuItem.Image = CType(resources.GetObject("ConsulterLaideToolStripMenuItem.Image"), System.Drawing.Image)
		Me.ConsulterLaideToolStripMenuItem.Name = "ConsulterLaideToolStripMenuItem"
		Me.ConsulterLaideToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
		Me.ConsulterLaideToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
		Me.ConsulterLaideToolStripMenuItem.Text = "Aide"
		'
		'ToolStripSeparator4
		'
		Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
		Me.ToolStripSeparator4.Size = New System.Drawing.Size(200, 6)
		'
		'ÀProposDeCeLogicielToolStripMenuItem1
		'
        Me.ÀProposDeCeLogicielToolStripMenuItem1.Image = CType(resources.GetObject("ÀProposDeCeLogicielToolStripMenuItem1.Image"), System.Drawing.Image)
		Me.ÀProposDeCeLogicielToolStripMenuItem1.Name = "ÀProposDeCeLogicielToolStripMenuItem1"
		Me.ÀProposDeCeLogicielToolStripMenuItem1.Size = New System.Drawing.Size(203, 22)
		Me.ÀProposDeCeLogicielToolStripMenuItem1.Text = "À propos de ce logiciel..."
		'
		'ConsulterNotreSiteWebToolStripMenuItem
		'
		Me.ConsulterNotreSiteWebToolStripMenuItem.Name = "ConsulterNotreSiteWebToolStripMenuItem"
		Me.ConsulterNotreSiteWebToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
		Me.ConsulterNotreSiteWebToolStripMenuItem.Text = "Visiter notre site web"
		'
		'ToolStrip1
		'
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
		Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton6, Me.ToolStripSeparator7, Me.ToolStripButton1, Me.ToolStripSeparator1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton4})
		Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
		Me.ToolStrip1.Name = "ToolStrip1"
		Me.ToolStrip1.Size = New System.Drawing.Size(1424, 25)
		Me.ToolStrip1.TabIndex = 11
		Me.ToolStrip1.Text = "ToolStrip1"
		'
		'ToolStripButton6
		'
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
		Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.ToolStripButton6.Name = "ToolStripButton6"
		Me.ToolStripButton6.Size = New System.Drawing.Size(69, 22)
		Me.ToolStripButton6.Text = "Accueil "
		'
		'ToolStripSeparator7
		'
		Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
		Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
		'
		'ToolStripButton1
		'
		Me.ToolStripButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
		Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.ToolStripButton1.Name = "ToolStripButton1"
		Me.ToolStripButton1.Size = New System.Drawing.Size(224, 22)
		Me.ToolStripButton1.Text = "Réactualiser les données téléchargées"
		'
		'ToolStripSeparator1
		'
		Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
		Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
		'
		'ToolStripButton2
		'
		Me.ToolStripButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
		Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.ToolStripButton2.Name = "ToolStripButton2"
		Me.ToolStripButton2.Size = New System.Drawing.Size(117, 22)
		Me.ToolStripButton2.Text = "Alerter par mail..."
		'
		'ToolStripButton3
		'
		Me.ToolStripButton3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
		Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.ToolStripButton3.Name = "ToolStripButton3"
		Me.ToolStripButton3.Size = New System.Drawing.Size(125, 22)
		Me.ToolStripButton3.Text = "Editer un rapport..."
		'
		'ToolStripSeparator2
		'
		Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
		Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
		'
		'ToolStripButton5
		'
		Me.ToolStripButton5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
		Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.ToolStripButton5.Name = "ToolStripButton5"
		Me.ToolStripButton5.Size = New System.Drawing.Size(122, 22)
		Me.ToolStripButton5.Text = "Reporter un bug..."
		'
		'ToolStripButton4
		'
		Me.ToolStripButton4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
		Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.ToolStripButton4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
		Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.ToolStripButton4.Name = "ToolStripButton4"
		Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
		Me.ToolStripButton4.Text = "Aide"
		'
		'PictureBox1
		'
		Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(29, 54)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(19, 19)
		Me.PictureBox1.TabIndex = 13
		Me.PictureBox1.TabStop = False
		'
		'Timer1
		'
		Me.Timer1.Enabled = True
		'
		'heure
		'
		Me.heure.AutoSize = True
		Me.heure.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.heure.ForeColor = System.Drawing.SystemColors.HotTrack
		Me.heure.Location = New System.Drawing.Point(1311, 27)
		Me.heure.Name = "heure"
		Me.heure.Size = New System.Drawing.Size(81, 20)
		Me.heure.TabIndex = 14
		Me.heure.Text = "15:15:15"
		'
		'heure_picture
		'
		Me.heure_picture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.heure_picture.Image = CType(resources.GetObject("heure_picture.Image"), System.Drawing.Image)
		Me.heure_picture.Location = New System.Drawing.Point(1297, 29)
		Me.heure_picture.Name = "heure_picture"
		Me.heure_picture.Size = New System.Drawing.Size(19, 18)
		Me.heure_picture.TabIndex = 15
		Me.heure_picture.TabStop = False
		'
		'Timer2
		'
		Me.Timer2.Enabled = true
		Me.Timer2.Interval = 900000
		'
		'temps_actualisation
		'
		Me.temps_actualisation.Enabled = True
		Me.temps_actualisation.Interval = 5000
		'
		'Label2
		'
		Me.Label2.AutoSize = true
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.OrangeRed
		Me.Label2.Location = New System.Drawing.Point(1115, 55)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(0, 13)
		Me.Label2.TabIndex = 16
		'
		'miseajour_auto
		'
		Me.miseajour_auto.Cursor = System.Windows.Forms.Cursors.Default
        Me.miseajour_auto.Image = CType(resources.GetObject("miseajour_auto.Image"), System.Drawing.Image)
		Me.miseajour_auto.Location = New System.Drawing.Point(1100, 53)
		Me.miseajour_auto.Name = "miseajour_auto"
		Me.miseajour_auto.Size = New System.Drawing.Size(19, 18)
		Me.miseajour_auto.TabIndex = 17
		Me.miseajour_auto.TabStop = False
		Me.miseajour_auto.Visible = False
		'
		'miseajour_manuel
		'
		Me.miseajour_manuel.Cursor = System.Windows.Forms.Cursors.Default
        Me.miseajour_manuel.Image = CType(resources.GetObject("miseajour_manuel.Image"), System.Drawing.Image)
		Me.miseajour_manuel.Location = New System.Drawing.Point(1200, 53)
		Me.miseajour_manuel.Name = "miseajour_manuel"
		Me.miseajour_manuel.Size = New System.Drawing.Size(19, 18)
		Me.miseajour_manuel.TabIndex = 18
		Me.miseajour_manuel.TabStop = False
		Me.miseajour_manuel.Visible = False
		'
		'fenetre1
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.AutoScroll = True
		Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
		Me.ClientSize = New System.Drawing.Size(1424, 834)
		Me.Controls.Add(Me.miseajour_manuel)
		Me.Controls.Add(Me.miseajour_auto)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.heure_picture)
		Me.Controls.Add(Me.heure)
		Me.Controls.Add(Me.PictureBox1)
		Me.Controls.Add(Me.ToolStrip1)
		Me.Controls.Add(Me.Observations)
		Me.Controls.Add(Me.PictureBox4)
		Me.Controls.Add(Me.previsions)
		Me.Controls.Add(Me.PictureBox3)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.TabControl1)
		Me.Controls.Add(Me.MenuStrip1)
		Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MainMenuStrip = Me.MenuStrip1
		Me.Name = "fenetre1"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "ZENRETIX Surveillance météorologique 3 Familiale Edition"
		Me.TabControl1.ResumeLayout(false)
		Me.TabPage10.ResumeLayout(false)
		Me.TabPage10.PerformLayout
		CType(Me.PictureBox28,System.ComponentModel.ISupportInitialize).EndInit
		Me.TabControl2.ResumeLayout(false)
		Me.TabPage11.ResumeLayout(false)
		CType(Me.PictureBox26,System.ComponentModel.ISupportInitialize).EndInit
		Me.TabPage12.ResumeLayout(false)
		CType(Me.PictureBox27,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox24,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox23,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox6,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pubs_accueil,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox22,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox21,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox20,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox19,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox18,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox17,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox16,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox15,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.cartemeteo_accueil,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox2,System.ComponentModel.ISupportInitialize).EndInit
		Me.TabPage1.ResumeLayout(false)
		Me.TabPage1.PerformLayout
		Me.TabPage2.ResumeLayout(false)
		Me.TabPage2.PerformLayout
		CType(Me.Webbrowser_image_3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Webbrowser_image_2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Webbrowser_image_1,System.ComponentModel.ISupportInitialize).EndInit
		Me.TabPage3.ResumeLayout(false)
		Me.TabPage3.PerformLayout
		Me.TabPage4.ResumeLayout(false)
		Me.TabPage4.PerformLayout
		Me.TabPage5.ResumeLayout(false)
		Me.TabPage5.PerformLayout
		Me.TabPage6.ResumeLayout(false)
		Me.TabPage6.PerformLayout
		Me.TabPage7.ResumeLayout(false)
		Me.TabPage7.PerformLayout
		Me.TabPage8.ResumeLayout(false)
		Me.TabPage8.PerformLayout
		Me.TabPage9.ResumeLayout(false)
		Me.TabPage9.PerformLayout
		CType(Me.pub_microsoft,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pub_dreamspark,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Pub_visualstudio2008,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox14,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox13,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox12,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox11,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox10,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox9,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox8,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox7,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PictureBox4,System.ComponentModel.ISupportInitialize).EndInit
		Me.MenuStrip1.ResumeLayout(false)
		Me.MenuStrip1.PerformLayout
		Me.ToolStrip1.ResumeLayout(false)
		Me.ToolStrip1.PerformLayout
		CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.heure_picture,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.miseajour_auto,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.miseajour_manuel,System.ComponentModel.ISupportInitialize).EndInit
		Me.ResumeLayout(false)
		Me.PerformLayout

End Sub
End Class
