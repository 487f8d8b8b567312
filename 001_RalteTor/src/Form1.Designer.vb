Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KryptonSplitContainer1 = New ComponentFactory.Krypton.Toolkit.KryptonSplitContainer()
        Me.VNavPane1 = New VIBlend.WinForms.Controls.vNavPane()
        Me.VNavPaneItem1 = New VIBlend.WinForms.Controls.vNavPaneItem()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.VNavPaneItem7 = New VIBlend.WinForms.Controls.vNavPaneItem()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.VNavPaneItem2 = New VIBlend.WinForms.Controls.vNavPaneItem()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.VNavPaneItem3 = New VIBlend.WinForms.Controls.vNavPaneItem()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.VNavPaneItem6 = New VIBlend.WinForms.Controls.vNavPaneItem()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.VNavPaneItem4 = New VIBlend.WinForms.Controls.vNavPaneItem()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.VNavPaneItem5 = New VIBlend.WinForms.Controls.vNavPaneItem()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.VNavPaneItem9 = New VIBlend.WinForms.Controls.vNavPaneItem()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Start2 = New RalteTor.start()
        Me.UserInventur2 = New RalteTor.UserInventur()
        Me.Ucuebersicht2 = New RalteTor.ucuebersicht()
        Me.Uckundenverwaltung1 = New RalteTor.uckundenverwaltung()
        Me.Uckundenimport2 = New RalteTor.uckundenimport()
        Me.UCexport2 = New RalteTor.UCexport()
        Me.Uceinstellungen2 = New RalteTor.uceinstellungen()
        Me.Ucauftragzwei = New RalteTor.ucauftrag()
        Me.Ucartikelverwaltung2 = New RalteTor.ucartikelverwaltung()
        Me.Ucartikelimport2 = New RalteTor.ucartikelimport()
        Me.Ucallg2 = New RalteTor.ucallg()
        Me.Ucbackup1 = New RalteTor.ucbackup()
        Me.Uckalender2 = New RalteTor.uckalender()
        Me.Ucreparatur1 = New RalteTor.ucreparatur()
        Me.Ucreparaturauftraege1 = New RalteTor.ucreparaturauftraege()
        Me.Boneinstellungen1 = New RalteTor.boneinstellungen()
        Me.Benutzerverwaltung1 = New RalteTor.benutzerverwaltung()
        Me.UcPOSEinstellungen1 = New RalteTor.ucPOSEinstellungen()
        Me.UcPOS1 = New RalteTor.ucPOS()
        Me.Sperrbildschirm1 = New RalteTor.sperrbildschirm()
        Me.Ucauswertung1 = New RalteTor.ucauswertung()
        Me.Uconline1 = New RalteTor.uconline()
        Me.Ucartikelstatistik1 = New RalteTor.ucartikelstatistik()
        Me.Uclieferanten1 = New RalteTor.uclieferanten()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ManuellesDatenbankupdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirmaWechselnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnwendungshandbuchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FenstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IchHabeGespendetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatenbankÜberprüfenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProtokollierungEinschaltenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.BenutzerWechselnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslbluser = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslbldb = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar2 = New System.Windows.Forms.ToolStripProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TableAdapterManager1 = New RalteTor.dbDataSetTableAdapters.TableAdapterManager()
        Me.ItemPanel = New System.Windows.Forms.Panel()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.VNavPaneItem8 = New VIBlend.WinForms.Controls.vNavPaneItem()
        CType(Me.KryptonSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonSplitContainer1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonSplitContainer1.Panel1.SuspendLayout()
        CType(Me.KryptonSplitContainer1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonSplitContainer1.Panel2.SuspendLayout()
        Me.VNavPane1.SuspendLayout()
        Me.VNavPaneItem1.ItemPanel.SuspendLayout()
        Me.VNavPaneItem1.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VNavPaneItem7.ItemPanel.SuspendLayout()
        Me.VNavPaneItem7.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VNavPaneItem2.ItemPanel.SuspendLayout()
        Me.VNavPaneItem2.SuspendLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VNavPaneItem3.ItemPanel.SuspendLayout()
        Me.VNavPaneItem3.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VNavPaneItem6.ItemPanel.SuspendLayout()
        Me.VNavPaneItem6.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VNavPaneItem4.ItemPanel.SuspendLayout()
        Me.VNavPaneItem4.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VNavPaneItem5.ItemPanel.SuspendLayout()
        Me.VNavPaneItem5.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VNavPaneItem9.ItemPanel.SuspendLayout()
        Me.VNavPaneItem9.SuspendLayout()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VNavPaneItem8.ItemPanel.SuspendLayout()
        Me.VNavPaneItem8.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonSplitContainer1
        '
        Me.KryptonSplitContainer1.ContainerBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderForm
        Me.KryptonSplitContainer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.KryptonSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonSplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonSplitContainer1.Name = "KryptonSplitContainer1"
        '
        'KryptonSplitContainer1.Panel1
        '
        Me.KryptonSplitContainer1.Panel1.Controls.Add(Me.VNavPane1)
        '
        'KryptonSplitContainer1.Panel2
        '
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Start2)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.UserInventur2)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Ucuebersicht2)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Uckundenverwaltung1)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Uckundenimport2)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.UCexport2)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Uceinstellungen2)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Ucauftragzwei)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Ucartikelverwaltung2)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Ucartikelimport2)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Ucallg2)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Ucbackup1)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Uckalender2)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Ucreparatur1)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Ucreparaturauftraege1)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Boneinstellungen1)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Benutzerverwaltung1)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.UcPOSEinstellungen1)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.UcPOS1)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Sperrbildschirm1)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Ucauswertung1)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Uconline1)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Ucartikelstatistik1)
        Me.KryptonSplitContainer1.Panel2.Controls.Add(Me.Uclieferanten1)
        Me.KryptonSplitContainer1.Panel2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonSplitContainer1.SeparatorStyle = ComponentFactory.Krypton.Toolkit.SeparatorStyle.HighProfile
        Me.KryptonSplitContainer1.Size = New System.Drawing.Size(1173, 707)
        Me.KryptonSplitContainer1.SplitterDistance = 151
        Me.KryptonSplitContainer1.TabIndex = 0
        '
        'VNavPane1
        '
        Me.VNavPane1.Controls.Add(Me.VNavPaneItem1)
        Me.VNavPane1.Controls.Add(Me.VNavPaneItem7)
        Me.VNavPane1.Controls.Add(Me.VNavPaneItem2)
        Me.VNavPane1.Controls.Add(Me.VNavPaneItem3)
        Me.VNavPane1.Controls.Add(Me.VNavPaneItem6)
        Me.VNavPane1.Controls.Add(Me.VNavPaneItem4)
        Me.VNavPane1.Controls.Add(Me.VNavPaneItem5)
        Me.VNavPane1.Controls.Add(Me.VNavPaneItem9)
        Me.VNavPane1.Controls.Add(Me.VNavPaneItem8)
        Me.VNavPane1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VNavPane1.Items.Add(Me.VNavPaneItem1)
        Me.VNavPane1.Items.Add(Me.VNavPaneItem7)
        Me.VNavPane1.Items.Add(Me.VNavPaneItem2)
        Me.VNavPane1.Items.Add(Me.VNavPaneItem3)
        Me.VNavPane1.Items.Add(Me.VNavPaneItem6)
        Me.VNavPane1.Items.Add(Me.VNavPaneItem4)
        Me.VNavPane1.Items.Add(Me.VNavPaneItem5)
        Me.VNavPane1.Items.Add(Me.VNavPaneItem9)
        Me.VNavPane1.Items.Add(Me.VNavPaneItem8)
        Me.VNavPane1.Location = New System.Drawing.Point(0, 0)
        Me.VNavPane1.Name = "VNavPane1"
        Me.VNavPane1.Size = New System.Drawing.Size(151, 707)
        Me.VNavPane1.TabIndex = 0
        Me.VNavPane1.VIBlendTheme = CType(4, VIBlend.Utilities.VIBLEND_THEME)
        '
        'VNavPaneItem1
        '
        Me.VNavPaneItem1.BackColor = System.Drawing.Color.White
        Me.VNavPaneItem1.HeaderHeight = 40
        Me.VNavPaneItem1.HeaderText = "Auftragsbearbeitung"
        '
        'VNavPaneItem1.ItemPanel
        '
        Me.VNavPaneItem1.ItemPanel.AutoScroll = True
        Me.VNavPaneItem1.ItemPanel.Controls.Add(Me.PictureBox9)
        Me.VNavPaneItem1.ItemPanel.Controls.Add(Me.Label9)
        Me.VNavPaneItem1.ItemPanel.Controls.Add(Me.PictureBox6)
        Me.VNavPaneItem1.ItemPanel.Controls.Add(Me.Label6)
        Me.VNavPaneItem1.ItemPanel.Location = New System.Drawing.Point(1, 40)
        Me.VNavPaneItem1.ItemPanel.Name = "ItemPanel"
        Me.VNavPaneItem1.ItemPanel.Size = New System.Drawing.Size(149, 0)
        Me.VNavPaneItem1.ItemPanel.TabIndex = 1
        Me.VNavPaneItem1.Location = New System.Drawing.Point(0, 0)
        Me.VNavPaneItem1.Name = "VNavPaneItem1"
        Me.VNavPaneItem1.Size = New System.Drawing.Size(151, 40)
        Me.VNavPaneItem1.TabIndex = 0
        Me.VNavPaneItem1.Text = "VNavPaneItem1"
        Me.VNavPaneItem1.TooltipText = "Auftragsbearbeitung"
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.Copy
        Me.PictureBox9.Location = New System.Drawing.Point(5, 170)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(122, 139)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 6
        Me.PictureBox9.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(15, 312)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(108, 16)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Auftragsübersicht"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.Document_Write
        Me.PictureBox6.Location = New System.Drawing.Point(6, 14)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(122, 124)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 4
        Me.PictureBox6.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 141)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 16)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Auftrag schreiben"
        '
        'VNavPaneItem7
        '
        Me.VNavPaneItem7.BackColor = System.Drawing.Color.White
        Me.VNavPaneItem7.HeaderHeight = 40
        Me.VNavPaneItem7.HeaderText = "Reparaturauftrag"
        '
        'VNavPaneItem7.ItemPanel
        '
        Me.VNavPaneItem7.ItemPanel.AutoScroll = True
        Me.VNavPaneItem7.ItemPanel.Controls.Add(Me.PictureBox14)
        Me.VNavPaneItem7.ItemPanel.Controls.Add(Me.Label16)
        Me.VNavPaneItem7.ItemPanel.Controls.Add(Me.PictureBox13)
        Me.VNavPaneItem7.ItemPanel.Controls.Add(Me.Label15)
        Me.VNavPaneItem7.ItemPanel.Location = New System.Drawing.Point(1, 40)
        Me.VNavPaneItem7.ItemPanel.Name = "ItemPanel"
        Me.VNavPaneItem7.ItemPanel.Size = New System.Drawing.Size(149, 0)
        Me.VNavPaneItem7.ItemPanel.TabIndex = 1
        Me.VNavPaneItem7.Location = New System.Drawing.Point(0, 40)
        Me.VNavPaneItem7.Name = "VNavPaneItem7"
        Me.VNavPaneItem7.Size = New System.Drawing.Size(151, 40)
        Me.VNavPaneItem7.TabIndex = 6
        Me.VNavPaneItem7.Text = "VNavPaneItem7"
        Me.VNavPaneItem7.TooltipText = "Reparaturauftrag"
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.Copy
        Me.PictureBox14.Location = New System.Drawing.Point(16, 162)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(118, 118)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox14.TabIndex = 14
        Me.PictureBox14.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(14, 283)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(128, 16)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "vorhandene Aufträge"
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.Applications1
        Me.PictureBox13.Location = New System.Drawing.Point(17, 22)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(118, 108)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 12
        Me.PictureBox13.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(26, 133)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(103, 16)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "Auftrag erfassen"
        '
        'VNavPaneItem2
        '
        Me.VNavPaneItem2.BackColor = System.Drawing.Color.White
        Me.VNavPaneItem2.HeaderHeight = 40
        Me.VNavPaneItem2.HeaderText = "Kunden/Lieferanten"
        '
        'VNavPaneItem2.ItemPanel
        '
        Me.VNavPaneItem2.ItemPanel.AutoScroll = True
        Me.VNavPaneItem2.ItemPanel.Controls.Add(Me.PictureBox23)
        Me.VNavPaneItem2.ItemPanel.Controls.Add(Me.Label25)
        Me.VNavPaneItem2.ItemPanel.Controls.Add(Me.PictureBox1)
        Me.VNavPaneItem2.ItemPanel.Controls.Add(Me.Label1)
        Me.VNavPaneItem2.ItemPanel.Location = New System.Drawing.Point(1, 40)
        Me.VNavPaneItem2.ItemPanel.Name = "ItemPanel"
        Me.VNavPaneItem2.ItemPanel.Size = New System.Drawing.Size(149, 0)
        Me.VNavPaneItem2.ItemPanel.TabIndex = 1
        Me.VNavPaneItem2.Location = New System.Drawing.Point(0, 80)
        Me.VNavPaneItem2.Name = "VNavPaneItem2"
        Me.VNavPaneItem2.Size = New System.Drawing.Size(151, 40)
        Me.VNavPaneItem2.TabIndex = 1
        Me.VNavPaneItem2.Text = "VNavPaneItem2"
        Me.VNavPaneItem2.TooltipText = "Kunden/Lieferanten"
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = My.Resources.Resources._7__2_
        Me.PictureBox23.Location = New System.Drawing.Point(12, 176)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(128, 130)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox23.TabIndex = 4
        Me.PictureBox23.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(40, 309)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 16)
        Me.Label25.TabIndex = 5
        Me.Label25.Text = "Lieferanten"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.User_Group
        Me.PictureBox1.Location = New System.Drawing.Point(11, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 130)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(51, 153)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Kunden"
        '
        'VNavPaneItem3
        '
        Me.VNavPaneItem3.BackColor = System.Drawing.Color.White
        Me.VNavPaneItem3.HeaderHeight = 40
        Me.VNavPaneItem3.HeaderText = "Artikel"
        '
        'VNavPaneItem3.ItemPanel
        '
        Me.VNavPaneItem3.ItemPanel.AutoScroll = True
        Me.VNavPaneItem3.ItemPanel.Controls.Add(Me.PictureBox8)
        Me.VNavPaneItem3.ItemPanel.Controls.Add(Me.Label8)
        Me.VNavPaneItem3.ItemPanel.Controls.Add(Me.PictureBox2)
        Me.VNavPaneItem3.ItemPanel.Controls.Add(Me.Label2)
        Me.VNavPaneItem3.ItemPanel.Location = New System.Drawing.Point(1, 40)
        Me.VNavPaneItem3.ItemPanel.Name = "ItemPanel"
        Me.VNavPaneItem3.ItemPanel.Size = New System.Drawing.Size(149, 0)
        Me.VNavPaneItem3.ItemPanel.TabIndex = 1
        Me.VNavPaneItem3.Location = New System.Drawing.Point(0, 120)
        Me.VNavPaneItem3.Name = "VNavPaneItem3"
        Me.VNavPaneItem3.Size = New System.Drawing.Size(151, 40)
        Me.VNavPaneItem3.TabIndex = 2
        Me.VNavPaneItem3.Text = "VNavPaneItem3"
        Me.VNavPaneItem3.TooltipText = "Artikel"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.My_Documents
        Me.PictureBox8.Location = New System.Drawing.Point(11, 199)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(119, 128)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 6
        Me.PictureBox8.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(46, 341)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 16)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Inventur"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Barcode
        Me.PictureBox2.Location = New System.Drawing.Point(11, 22)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(119, 128)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 164)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Artikelverwaltung"
        '
        'VNavPaneItem6
        '
        Me.VNavPaneItem6.BackColor = System.Drawing.Color.White
        Me.VNavPaneItem6.HeaderHeight = 40
        Me.VNavPaneItem6.HeaderText = "Kalender"
        '
        'VNavPaneItem6.ItemPanel
        '
        Me.VNavPaneItem6.ItemPanel.AutoScroll = True
        Me.VNavPaneItem6.ItemPanel.Controls.Add(Me.Label12)
        Me.VNavPaneItem6.ItemPanel.Controls.Add(Me.PictureBox12)
        Me.VNavPaneItem6.ItemPanel.Location = New System.Drawing.Point(1, 40)
        Me.VNavPaneItem6.ItemPanel.Name = "ItemPanel"
        Me.VNavPaneItem6.ItemPanel.Size = New System.Drawing.Size(149, 0)
        Me.VNavPaneItem6.ItemPanel.TabIndex = 1
        Me.VNavPaneItem6.Location = New System.Drawing.Point(0, 160)
        Me.VNavPaneItem6.Name = "VNavPaneItem6"
        Me.VNavPaneItem6.Size = New System.Drawing.Size(151, 40)
        Me.VNavPaneItem6.TabIndex = 5
        Me.VNavPaneItem6.Text = "Kalender"
        Me.VNavPaneItem6.TooltipText = "Kalender"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(29, 153)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(98, 16)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Terminkalender"
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.iCal
        Me.PictureBox12.Location = New System.Drawing.Point(11, 22)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 5
        Me.PictureBox12.TabStop = False
        '
        'VNavPaneItem4
        '
        Me.VNavPaneItem4.BackColor = System.Drawing.Color.White
        Me.VNavPaneItem4.HeaderHeight = 40
        Me.VNavPaneItem4.HeaderText = "Import/Export"
        '
        'VNavPaneItem4.ItemPanel
        '
        Me.VNavPaneItem4.ItemPanel.AutoScroll = True
        Me.VNavPaneItem4.ItemPanel.Controls.Add(Me.PictureBox7)
        Me.VNavPaneItem4.ItemPanel.Controls.Add(Me.Label7)
        Me.VNavPaneItem4.ItemPanel.Controls.Add(Me.PictureBox4)
        Me.VNavPaneItem4.ItemPanel.Controls.Add(Me.Label4)
        Me.VNavPaneItem4.ItemPanel.Controls.Add(Me.PictureBox3)
        Me.VNavPaneItem4.ItemPanel.Controls.Add(Me.Label3)
        Me.VNavPaneItem4.ItemPanel.Location = New System.Drawing.Point(1, 40)
        Me.VNavPaneItem4.ItemPanel.Name = "ItemPanel"
        Me.VNavPaneItem4.ItemPanel.Size = New System.Drawing.Size(149, 0)
        Me.VNavPaneItem4.ItemPanel.TabIndex = 1
        Me.VNavPaneItem4.Location = New System.Drawing.Point(0, 200)
        Me.VNavPaneItem4.Name = "VNavPaneItem4"
        Me.VNavPaneItem4.Size = New System.Drawing.Size(151, 40)
        Me.VNavPaneItem4.TabIndex = 3
        Me.VNavPaneItem4.Text = "VNavPaneItem4"
        Me.VNavPaneItem4.TooltipText = "Import/Export"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.arrow_up_64
        Me.PictureBox7.Location = New System.Drawing.Point(11, 370)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(117, 128)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 10
        Me.PictureBox7.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(35, 501)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 16)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Datenexport"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.arrow_down_64
        Me.PictureBox4.Location = New System.Drawing.Point(11, 198)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(116, 128)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 8
        Me.PictureBox4.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 329)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 16)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Kundendatenimport"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.arrow_down_64
        Me.PictureBox3.Location = New System.Drawing.Point(11, 22)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(118, 128)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 6
        Me.PictureBox3.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 153)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Artikeldatenimport"
        '
        'VNavPaneItem5
        '
        Me.VNavPaneItem5.BackColor = System.Drawing.Color.White
        Me.VNavPaneItem5.HeaderHeight = 40
        Me.VNavPaneItem5.HeaderText = "Einstellungen"
        '
        'VNavPaneItem5.ItemPanel
        '
        Me.VNavPaneItem5.ItemPanel.AutoScroll = True
        Me.VNavPaneItem5.ItemPanel.Controls.Add(Me.Label22)
        Me.VNavPaneItem5.ItemPanel.Controls.Add(Me.PictureBox20)
        Me.VNavPaneItem5.ItemPanel.Controls.Add(Me.Label11)
        Me.VNavPaneItem5.ItemPanel.Controls.Add(Me.PictureBox11)
        Me.VNavPaneItem5.ItemPanel.Controls.Add(Me.PictureBox10)
        Me.VNavPaneItem5.ItemPanel.Controls.Add(Me.Label10)
        Me.VNavPaneItem5.ItemPanel.Controls.Add(Me.PictureBox5)
        Me.VNavPaneItem5.ItemPanel.Controls.Add(Me.Label5)
        Me.VNavPaneItem5.ItemPanel.Location = New System.Drawing.Point(1, 40)
        Me.VNavPaneItem5.ItemPanel.Name = "ItemPanel"
        Me.VNavPaneItem5.ItemPanel.Size = New System.Drawing.Size(149, 386)
        Me.VNavPaneItem5.ItemPanel.TabIndex = 1
        Me.VNavPaneItem5.Location = New System.Drawing.Point(0, 240)
        Me.VNavPaneItem5.Name = "VNavPaneItem5"
        Me.VNavPaneItem5.Size = New System.Drawing.Size(151, 427)
        Me.VNavPaneItem5.TabIndex = 4
        Me.VNavPaneItem5.Text = "VNavPaneItem5"
        Me.VNavPaneItem5.TooltipText = "Einstellungen"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(5, 547)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(121, 16)
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "Benutzerverwaltung"
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = My.Resources.Resources.Clients
        Me.PictureBox20.Location = New System.Drawing.Point(6, 438)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(112, 106)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox20.TabIndex = 16
        Me.PictureBox20.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(23, 405)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 16)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Datensicherung"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.icons_contained_002
        Me.PictureBox11.Location = New System.Drawing.Point(9, 296)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(112, 106)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 14
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.Bank_Check
        Me.PictureBox10.Location = New System.Drawing.Point(9, 146)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(112, 105)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 12
        Me.PictureBox10.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(28, 254)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 16)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "allgemeines"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.Files
        Me.PictureBox5.Location = New System.Drawing.Point(9, 4)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(113, 108)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 10
        Me.PictureBox5.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(23, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 16)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Stammdaten"
        '
        'VNavPaneItem9
        '
        Me.VNavPaneItem9.BackColor = System.Drawing.Color.White
        Me.VNavPaneItem9.HeaderHeight = 40
        Me.VNavPaneItem9.HeaderText = "Finanzzentrale"
        '
        'VNavPaneItem9.ItemPanel
        '
        Me.VNavPaneItem9.ItemPanel.AutoScroll = True
        Me.VNavPaneItem9.ItemPanel.Controls.Add(Me.PictureBox24)
        Me.VNavPaneItem9.ItemPanel.Controls.Add(Me.Label26)
        Me.VNavPaneItem9.ItemPanel.Controls.Add(Me.PictureBox22)
        Me.VNavPaneItem9.ItemPanel.Controls.Add(Me.Label24)
        Me.VNavPaneItem9.ItemPanel.Controls.Add(Me.PictureBox15)
        Me.VNavPaneItem9.ItemPanel.Controls.Add(Me.Label17)
        Me.VNavPaneItem9.ItemPanel.Controls.Add(Me.PictureBox21)
        Me.VNavPaneItem9.ItemPanel.Location = New System.Drawing.Point(1, 40)
        Me.VNavPaneItem9.ItemPanel.Name = "ItemPanel"
        Me.VNavPaneItem9.ItemPanel.Size = New System.Drawing.Size(149, 0)
        Me.VNavPaneItem9.ItemPanel.TabIndex = 1
        Me.VNavPaneItem9.Location = New System.Drawing.Point(0, 667)
        Me.VNavPaneItem9.Name = "VNavPaneItem9"
        Me.VNavPaneItem9.Size = New System.Drawing.Size(151, 40)
        Me.VNavPaneItem9.TabIndex = 8
        Me.VNavPaneItem9.Text = "VNavPaneItem9"
        Me.VNavPaneItem9.TooltipText = "Finanzzentrale"
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = My.Resources.Resources.Clipboard
        Me.PictureBox24.Location = New System.Drawing.Point(17, 269)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(105, 109)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox24.TabIndex = 12
        Me.PictureBox24.TabStop = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(2, 381)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(126, 32)
        Me.Label26.TabIndex = 13
        Me.Label26.Text = "Eingangsrechnungen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          erfassen"
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = My.Resources.Resources.icons_contained_001
        Me.PictureBox22.Location = New System.Drawing.Point(19, 134)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(107, 110)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox22.TabIndex = 8
        Me.PictureBox22.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(30, 247)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(87, 16)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "Artikelstatistik"
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = My.Resources.Resources.Numbers
        Me.PictureBox15.Location = New System.Drawing.Point(21, 2)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(101, 108)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox15.TabIndex = 6
        Me.PictureBox15.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(19, 113)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(112, 16)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "Finanzauswertung"
        '
        'Start2
        '
        Me.Start2.AutoScroll = True
        Me.Start2.AutoSize = True
        Me.Start2.BackColor = System.Drawing.Color.White
        Me.Start2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Start2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start2.Location = New System.Drawing.Point(0, 0)
        Me.Start2.Name = "Start2"
        Me.Start2.Size = New System.Drawing.Size(1017, 707)
        Me.Start2.TabIndex = 10
        '
        'UserInventur2
        '
        Me.UserInventur2.AutoScroll = True
        Me.UserInventur2.AutoSize = True
        Me.UserInventur2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserInventur2.Location = New System.Drawing.Point(0, 0)
        Me.UserInventur2.Name = "UserInventur2"
        Me.UserInventur2.Size = New System.Drawing.Size(1017, 707)
        Me.UserInventur2.TabIndex = 9
        Me.UserInventur2.Visible = False
        '
        'Ucuebersicht2
        '
        Me.Ucuebersicht2.AutoScroll = True
        Me.Ucuebersicht2.AutoSize = True
        Me.Ucuebersicht2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucuebersicht2.Location = New System.Drawing.Point(0, 0)
        Me.Ucuebersicht2.Name = "Ucuebersicht2"
        Me.Ucuebersicht2.Size = New System.Drawing.Size(1017, 707)
        Me.Ucuebersicht2.TabIndex = 8
        Me.Ucuebersicht2.Visible = False
        '
        'Uckundenverwaltung1
        '
        Me.Uckundenverwaltung1.AutoScroll = True
        Me.Uckundenverwaltung1.AutoSize = True
        Me.Uckundenverwaltung1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uckundenverwaltung1.Location = New System.Drawing.Point(0, 0)
        Me.Uckundenverwaltung1.Name = "Uckundenverwaltung1"
        Me.Uckundenverwaltung1.Size = New System.Drawing.Size(1017, 707)
        Me.Uckundenverwaltung1.TabIndex = 7
        Me.Uckundenverwaltung1.Visible = False
        '
        'Uckundenimport2
        '
        Me.Uckundenimport2.AutoScroll = True
        Me.Uckundenimport2.AutoSize = True
        Me.Uckundenimport2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uckundenimport2.Location = New System.Drawing.Point(0, 0)
        Me.Uckundenimport2.Name = "Uckundenimport2"
        Me.Uckundenimport2.Size = New System.Drawing.Size(1017, 707)
        Me.Uckundenimport2.TabIndex = 6
        Me.Uckundenimport2.Visible = False
        '
        'UCexport2
        '
        Me.UCexport2.AutoScroll = True
        Me.UCexport2.AutoSize = True
        Me.UCexport2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UCexport2.Location = New System.Drawing.Point(0, 0)
        Me.UCexport2.Name = "UCexport2"
        Me.UCexport2.Size = New System.Drawing.Size(1017, 707)
        Me.UCexport2.TabIndex = 5
        Me.UCexport2.Visible = False
        '
        'Uceinstellungen2
        '
        Me.Uceinstellungen2.AutoScroll = True
        Me.Uceinstellungen2.AutoSize = True
        Me.Uceinstellungen2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Uceinstellungen2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uceinstellungen2.Location = New System.Drawing.Point(0, 0)
        Me.Uceinstellungen2.Name = "Uceinstellungen2"
        Me.Uceinstellungen2.Size = New System.Drawing.Size(1017, 707)
        Me.Uceinstellungen2.TabIndex = 4
        Me.Uceinstellungen2.Visible = False
        '
        'Ucauftragzwei
        '
        Me.Ucauftragzwei.AutoScroll = True
        Me.Ucauftragzwei.AutoSize = True
        Me.Ucauftragzwei.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Ucauftragzwei.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucauftragzwei.Location = New System.Drawing.Point(0, 0)
        Me.Ucauftragzwei.Name = "Ucauftragzwei"
        Me.Ucauftragzwei.Size = New System.Drawing.Size(1017, 707)
        Me.Ucauftragzwei.TabIndex = 3
        Me.Ucauftragzwei.Visible = False
        '
        'Ucartikelverwaltung2
        '
        Me.Ucartikelverwaltung2.AutoScroll = True
        Me.Ucartikelverwaltung2.AutoSize = True
        Me.Ucartikelverwaltung2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucartikelverwaltung2.Location = New System.Drawing.Point(0, 0)
        Me.Ucartikelverwaltung2.MaximumSize = New System.Drawing.Size(2000, 1000)
        Me.Ucartikelverwaltung2.Name = "Ucartikelverwaltung2"
        Me.Ucartikelverwaltung2.Size = New System.Drawing.Size(1017, 707)
        Me.Ucartikelverwaltung2.TabIndex = 2
        Me.Ucartikelverwaltung2.Visible = False
        '
        'Ucartikelimport2
        '
        Me.Ucartikelimport2.AutoScroll = True
        Me.Ucartikelimport2.AutoSize = True
        Me.Ucartikelimport2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucartikelimport2.Location = New System.Drawing.Point(0, 0)
        Me.Ucartikelimport2.Name = "Ucartikelimport2"
        Me.Ucartikelimport2.Size = New System.Drawing.Size(1017, 707)
        Me.Ucartikelimport2.TabIndex = 1
        Me.Ucartikelimport2.Visible = False
        '
        'Ucallg2
        '
        Me.Ucallg2.AutoScroll = True
        Me.Ucallg2.AutoSize = True
        Me.Ucallg2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucallg2.Location = New System.Drawing.Point(0, 0)
        Me.Ucallg2.Name = "Ucallg2"
        Me.Ucallg2.Size = New System.Drawing.Size(1017, 707)
        Me.Ucallg2.TabIndex = 0
        Me.Ucallg2.Visible = False
        '
        'Ucbackup1
        '
        Me.Ucbackup1.AutoScroll = True
        Me.Ucbackup1.AutoSize = True
        Me.Ucbackup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucbackup1.Location = New System.Drawing.Point(0, 0)
        Me.Ucbackup1.Name = "Ucbackup1"
        Me.Ucbackup1.Size = New System.Drawing.Size(1017, 707)
        Me.Ucbackup1.TabIndex = 11
        Me.Ucbackup1.Visible = False
        '
        'Uckalender2
        '
        Me.Uckalender2.AutoScroll = True
        Me.Uckalender2.AutoSize = True
        Me.Uckalender2.BackColor = System.Drawing.Color.White
        Me.Uckalender2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uckalender2.Location = New System.Drawing.Point(0, 0)
        Me.Uckalender2.Name = "Uckalender2"
        Me.Uckalender2.Size = New System.Drawing.Size(1017, 707)
        Me.Uckalender2.TabIndex = 12
        Me.Uckalender2.Visible = False
        '
        'Ucreparatur1
        '
        Me.Ucreparatur1.AutoScroll = True
        Me.Ucreparatur1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucreparatur1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ucreparatur1.Location = New System.Drawing.Point(0, 0)
        Me.Ucreparatur1.Name = "Ucreparatur1"
        Me.Ucreparatur1.Size = New System.Drawing.Size(1017, 707)
        Me.Ucreparatur1.TabIndex = 13
        '
        'Ucreparaturauftraege1
        '
        Me.Ucreparaturauftraege1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucreparaturauftraege1.Location = New System.Drawing.Point(0, 0)
        Me.Ucreparaturauftraege1.Name = "Ucreparaturauftraege1"
        Me.Ucreparaturauftraege1.Size = New System.Drawing.Size(1017, 707)
        Me.Ucreparaturauftraege1.TabIndex = 14
        '
        'Boneinstellungen1
        '
        Me.Boneinstellungen1.AutoScroll = True
        Me.Boneinstellungen1.AutoSize = True
        Me.Boneinstellungen1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Boneinstellungen1.Location = New System.Drawing.Point(0, 0)
        Me.Boneinstellungen1.Name = "Boneinstellungen1"
        Me.Boneinstellungen1.Size = New System.Drawing.Size(1017, 707)
        Me.Boneinstellungen1.TabIndex = 18
        Me.Boneinstellungen1.Visible = False
        '
        'Benutzerverwaltung1
        '
        Me.Benutzerverwaltung1.AutoScroll = True
        Me.Benutzerverwaltung1.AutoSize = True
        Me.Benutzerverwaltung1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Benutzerverwaltung1.Location = New System.Drawing.Point(0, 0)
        Me.Benutzerverwaltung1.Name = "Benutzerverwaltung1"
        Me.Benutzerverwaltung1.Size = New System.Drawing.Size(1017, 707)
        Me.Benutzerverwaltung1.TabIndex = 19
        Me.Benutzerverwaltung1.Visible = False
        '
        'UcPOSEinstellungen1
        '
        Me.UcPOSEinstellungen1.AutoScroll = True
        Me.UcPOSEinstellungen1.AutoSize = True
        Me.UcPOSEinstellungen1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcPOSEinstellungen1.Location = New System.Drawing.Point(0, 0)
        Me.UcPOSEinstellungen1.Name = "UcPOSEinstellungen1"
        Me.UcPOSEinstellungen1.Size = New System.Drawing.Size(1017, 707)
        Me.UcPOSEinstellungen1.TabIndex = 17
        Me.UcPOSEinstellungen1.Visible = False
        '
        'UcPOS1
        '
        Me.UcPOS1.AutoScroll = True
        Me.UcPOS1.AutoSize = True
        Me.UcPOS1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcPOS1.Location = New System.Drawing.Point(0, 0)
        Me.UcPOS1.Name = "UcPOS1"
        Me.UcPOS1.Size = New System.Drawing.Size(1017, 707)
        Me.UcPOS1.TabIndex = 16
        Me.UcPOS1.Visible = False
        '
        'Sperrbildschirm1
        '
        Me.Sperrbildschirm1.AutoScroll = True
        Me.Sperrbildschirm1.AutoSize = True
        Me.Sperrbildschirm1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Sperrbildschirm1.Location = New System.Drawing.Point(0, 0)
        Me.Sperrbildschirm1.Name = "Sperrbildschirm1"
        Me.Sperrbildschirm1.Size = New System.Drawing.Size(1017, 707)
        Me.Sperrbildschirm1.TabIndex = 20
        Me.Sperrbildschirm1.Visible = False
        '
        'Ucauswertung1
        '
        Me.Ucauswertung1.AutoScroll = True
        Me.Ucauswertung1.AutoSize = True
        Me.Ucauswertung1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Ucauswertung1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucauswertung1.Location = New System.Drawing.Point(0, 0)
        Me.Ucauswertung1.Name = "Ucauswertung1"
        Me.Ucauswertung1.Size = New System.Drawing.Size(1017, 707)
        Me.Ucauswertung1.TabIndex = 15
        Me.Ucauswertung1.Visible = False
        '
        'Uconline1
        '
        Me.Uconline1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uconline1.Location = New System.Drawing.Point(0, 0)
        Me.Uconline1.Name = "Uconline1"
        Me.Uconline1.Size = New System.Drawing.Size(1017, 707)
        Me.Uconline1.TabIndex = 21
        Me.Uconline1.Visible = False
        '
        'Ucartikelstatistik1
        '
        Me.Ucartikelstatistik1.AutoScroll = True
        Me.Ucartikelstatistik1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucartikelstatistik1.Location = New System.Drawing.Point(0, 0)
        Me.Ucartikelstatistik1.Name = "Ucartikelstatistik1"
        Me.Ucartikelstatistik1.Size = New System.Drawing.Size(1017, 707)
        Me.Ucartikelstatistik1.TabIndex = 22
        Me.Ucartikelstatistik1.Visible = False
        '
        'Uclieferanten1
        '
        Me.Uclieferanten1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uclieferanten1.Location = New System.Drawing.Point(0, 0)
        Me.Uclieferanten1.Name = "Uclieferanten1"
        Me.Uclieferanten1.Size = New System.Drawing.Size(1017, 707)
        Me.Uclieferanten1.TabIndex = 23
        Me.Uclieferanten1.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripDropDownButton1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel4, Me.ToolStripDropDownButton2, Me.ToolStripStatusLabel5, Me.tsslbluser, Me.ToolStripStatusLabel3, Me.tslbldb, Me.ToolStripProgressBar2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 707)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(1173, 22)
        Me.StatusStrip1.TabIndex = 2
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(274, 17)
        Me.ToolStripStatusLabel1.Text = "Vielen Dank für die Benutzung von SYLERIX-Kasse!       "
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManuellesDatenbankupdateToolStripMenuItem, Me.FirmaWechselnToolStripMenuItem, Me.AnwendungshandbuchToolStripMenuItem, Me.FenstToolStripMenuItem, Me.IchHabeGespendetToolStripMenuItem, Me.DatenbankÜberprüfenToolStripMenuItem, Me.ProtokollierungEinschaltenToolStripMenuItem, Me.ToolStripMenuItem2})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(29, 20)
        Me.ToolStripDropDownButton1.Text = "ToolStripDropDownButton1"
        '
        'ManuellesDatenbankupdateToolStripMenuItem
        '
        Me.ManuellesDatenbankupdateToolStripMenuItem.Name = "ManuellesDatenbankupdateToolStripMenuItem"
        Me.ManuellesDatenbankupdateToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.ManuellesDatenbankupdateToolStripMenuItem.Text = "manuelles Datenbankupdate"
        '
        'FirmaWechselnToolStripMenuItem
        '
        Me.FirmaWechselnToolStripMenuItem.Name = "FirmaWechselnToolStripMenuItem"
        Me.FirmaWechselnToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.FirmaWechselnToolStripMenuItem.Text = "Firma wechseln/anlegen"
        '
        'AnwendungshandbuchToolStripMenuItem
        '
        Me.AnwendungshandbuchToolStripMenuItem.Name = "AnwendungshandbuchToolStripMenuItem"
        Me.AnwendungshandbuchToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.AnwendungshandbuchToolStripMenuItem.Text = "Anwendungshandbuch"
        '
        'FenstToolStripMenuItem
        '
        Me.FenstToolStripMenuItem.Name = "FenstToolStripMenuItem"
        Me.FenstToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.FenstToolStripMenuItem.Text = "Darstellungsprobleme?"
        '
        'IchHabeGespendetToolStripMenuItem
        '
        Me.IchHabeGespendetToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.IchHabeGespendetToolStripMenuItem.Name = "IchHabeGespendetToolStripMenuItem"
        Me.IchHabeGespendetToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.IchHabeGespendetToolStripMenuItem.Text = "Programm freischalten"
        '
        'DatenbankÜberprüfenToolStripMenuItem
        '
        Me.DatenbankÜberprüfenToolStripMenuItem.Name = "DatenbankÜberprüfenToolStripMenuItem"
        Me.DatenbankÜberprüfenToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.DatenbankÜberprüfenToolStripMenuItem.Text = "Datenbank überprüfen"
        '
        'ProtokollierungEinschaltenToolStripMenuItem
        '
        Me.ProtokollierungEinschaltenToolStripMenuItem.Name = "ProtokollierungEinschaltenToolStripMenuItem"
        Me.ProtokollierungEinschaltenToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.ProtokollierungEinschaltenToolStripMenuItem.Text = "Protokollierung einschalten"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem2.Text = "?"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(120, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(40, 17)
        Me.ToolStripStatusLabel4.Text = "       |   "
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BenutzerWechselnToolStripMenuItem})
        Me.ToolStripDropDownButton2.Image = My.Resources.Resources.Administrator_2
        Me.ToolStripDropDownButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(29, 20)
        Me.ToolStripDropDownButton2.Text = "ToolStripDropDownButton2"
        '
        'BenutzerWechselnToolStripMenuItem
        '
        Me.BenutzerWechselnToolStripMenuItem.Name = "BenutzerWechselnToolStripMenuItem"
        Me.BenutzerWechselnToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.BenutzerWechselnToolStripMenuItem.Text = "Benutzer wechseln"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(59, 17)
        Me.ToolStripStatusLabel5.Text = "Benutzer: "
        '
        'tsslbluser
        '
        Me.tsslbluser.Name = "tsslbluser"
        Me.tsslbluser.Size = New System.Drawing.Size(43, 17)
        Me.tsslbluser.Text = "Admin"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(25, 17)
        Me.ToolStripStatusLabel3.Text = "   |  "
        '
        'tslbldb
        '
        Me.tslbldb.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tslbldb.ForeColor = System.Drawing.Color.Green
        Me.tslbldb.Name = "tslbldb"
        Me.tslbldb.Size = New System.Drawing.Size(107, 17)
        Me.tslbldb.Text = "Datenbank OK  |     "
        '
        'ToolStripProgressBar2
        '
        Me.ToolStripProgressBar2.Name = "ToolStripProgressBar2"
        Me.ToolStripProgressBar2.Size = New System.Drawing.Size(100, 16)
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 300000
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(20, 153)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(109, 16)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Auftrag schreiben"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(20, 153)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(109, 16)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Auftrag schreiben"
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.angebotnr1TableAdapter = Nothing
        Me.TableAdapterManager1.angebotnr2TableAdapter = Nothing
        Me.TableAdapterManager1.angebotnrTableAdapter = Nothing
        Me.TableAdapterManager1.artikel1TableAdapter = Nothing
        Me.TableAdapterManager1.artikel2TableAdapter = Nothing
        Me.TableAdapterManager1.artikelTableAdapter = Nothing
        Me.TableAdapterManager1.auftrag1TableAdapter = Nothing
        Me.TableAdapterManager1.auftrag21TableAdapter = Nothing
        Me.TableAdapterManager1.auftrag2TableAdapter = Nothing
        Me.TableAdapterManager1.auftrag3TableAdapter = Nothing
        Me.TableAdapterManager1.auftragbezahltTableAdapter = Nothing
        Me.TableAdapterManager1.auftragsbestnr1TableAdapter = Nothing
        Me.TableAdapterManager1.auftragsbestnr2TableAdapter = Nothing
        Me.TableAdapterManager1.auftragsbestnrTableAdapter = Nothing
        Me.TableAdapterManager1.auftragTableAdapter = Nothing
        Me.TableAdapterManager1.auftragzwei1TableAdapter = Nothing
        Me.TableAdapterManager1.auftragzwei2TableAdapter = Nothing
        Me.TableAdapterManager1.auftragzweiTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.bestellnr1TableAdapter = Nothing
        Me.TableAdapterManager1.bestellnrTableAdapter = Nothing
        Me.TableAdapterManager1.bondruckTableAdapter = Nothing
        Me.TableAdapterManager1.Connection = Nothing
        Me.TableAdapterManager1.einheit1TableAdapter = Nothing
        Me.TableAdapterManager1.einheitTableAdapter = Nothing
        Me.TableAdapterManager1.einstellungen1TableAdapter = Nothing
        Me.TableAdapterManager1.einstellungen2TableAdapter = Nothing
        Me.TableAdapterManager1.einstellungenTableAdapter = Nothing
        Me.TableAdapterManager1.formular1TableAdapter = Nothing
        Me.TableAdapterManager1.formularangebot1TableAdapter = Nothing
        Me.TableAdapterManager1.formularangebotTableAdapter = Nothing
        Me.TableAdapterManager1.formularauftragsbestaetigung1TableAdapter = Nothing
        Me.TableAdapterManager1.formularauftragsbestaetigungTableAdapter = Nothing
        Me.TableAdapterManager1.formularbestellung1TableAdapter = Nothing
        Me.TableAdapterManager1.formularbestellungTableAdapter = Nothing
        Me.TableAdapterManager1.formulargutschrift1TableAdapter = Nothing
        Me.TableAdapterManager1.formulargutschriftTableAdapter = Nothing
        Me.TableAdapterManager1.formularkostenvoranschlag1TableAdapter = Nothing
        Me.TableAdapterManager1.formularkostenvoranschlagTableAdapter = Nothing
        Me.TableAdapterManager1.formularlieferschein1TableAdapter = Nothing
        Me.TableAdapterManager1.formularlieferscheinTableAdapter = Nothing
        Me.TableAdapterManager1.formularmahnung1TableAdapter = Nothing
        Me.TableAdapterManager1.formularmahnungTableAdapter = Nothing
        Me.TableAdapterManager1.formularTableAdapter = Nothing
        Me.TableAdapterManager1.gutschriftnr1TableAdapter = Nothing
        Me.TableAdapterManager1.gutschriftnr2TableAdapter = Nothing
        Me.TableAdapterManager1.gutschriftnrTableAdapter = Nothing
        Me.TableAdapterManager1.inventur1TableAdapter = Nothing
        Me.TableAdapterManager1.inventur2TableAdapter = Nothing
        Me.TableAdapterManager1.inventurTableAdapter = Nothing
        Me.TableAdapterManager1.kalender1TableAdapter = Nothing
        Me.TableAdapterManager1.kalenderTableAdapter = Nothing
        Me.TableAdapterManager1.kasselokalspeicherTableAdapter = Nothing
        Me.TableAdapterManager1.kasselokalTableAdapter = Nothing
        Me.TableAdapterManager1.kassenbestandTableAdapter = Nothing
        Me.TableAdapterManager1.kassenbonnummerTableAdapter = Nothing
        Me.TableAdapterManager1.kassenbuchTableAdapter = Nothing
        Me.TableAdapterManager1.kassiererTableAdapter = Nothing
        Me.TableAdapterManager1.kategorieTableAdapter = Nothing
        Me.TableAdapterManager1.kostenvoranschlag1TableAdapter = Nothing
        Me.TableAdapterManager1.kostenvoranschlagTableAdapter = Nothing
        Me.TableAdapterManager1.kunden1TableAdapter = Nothing
        Me.TableAdapterManager1.kunden2TableAdapter = Nothing
        Me.TableAdapterManager1.kundenTableAdapter = Nothing
        Me.TableAdapterManager1.lieferart1TableAdapter = Nothing
        Me.TableAdapterManager1.lieferart2TableAdapter = Nothing
        Me.TableAdapterManager1.lieferartTableAdapter = Nothing
        Me.TableAdapterManager1.lieferscheinnr1TableAdapter = Nothing
        Me.TableAdapterManager1.lieferscheinnr2TableAdapter = Nothing
        Me.TableAdapterManager1.lieferscheinnrTableAdapter = Nothing
        Me.TableAdapterManager1.mahnung1TableAdapter = Nothing
        Me.TableAdapterManager1.mahnungTableAdapter = Nothing
        Me.TableAdapterManager1.reparatur1TableAdapter = Nothing
        Me.TableAdapterManager1.reparaturauftrag1TableAdapter = Nothing
        Me.TableAdapterManager1.reparaturauftragTableAdapter = Nothing
        Me.TableAdapterManager1.reparaturstartTableAdapter = Nothing
        Me.TableAdapterManager1.reparaturTableAdapter = Nothing
        Me.TableAdapterManager1.rgnr1TableAdapter = Nothing
        Me.TableAdapterManager1.rgnr2TableAdapter = Nothing
        Me.TableAdapterManager1.rgnrTableAdapter = Nothing
        Me.TableAdapterManager1.smstextTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = RalteTor.dbDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.usersTableAdapter = Nothing
        Me.TableAdapterManager1.woerterbuchTableAdapter = Nothing
        Me.TableAdapterManager1.zahlungsbedingungen1TableAdapter = Nothing
        Me.TableAdapterManager1.zahlungsbedingungen2TableAdapter = Nothing
        Me.TableAdapterManager1.zahlungsbedingungenTableAdapter = Nothing
        '
        'ItemPanel
        '
        Me.ItemPanel.AutoScroll = True
        Me.ItemPanel.Location = New System.Drawing.Point(1, 40)
        Me.ItemPanel.Name = "ItemPanel"
        Me.ItemPanel.Size = New System.Drawing.Size(149, 0)
        Me.ItemPanel.TabIndex = 1
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = My.Resources.Resources._8__2_
        Me.PictureBox16.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox16.TabIndex = 7
        Me.PictureBox16.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(27, 133)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(0, 16)
        Me.Label18.TabIndex = 8
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resources._12__2_
        Me.PictureBox17.Location = New System.Drawing.Point(2, 162)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox17.TabIndex = 9
        Me.PictureBox17.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(11, 293)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(0, 16)
        Me.Label19.TabIndex = 10
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = My.Resources.Resources.Coinstack
        Me.PictureBox18.Location = New System.Drawing.Point(2, 330)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(124, 114)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox18.TabIndex = 11
        Me.PictureBox18.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(26, 445)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(0, 16)
        Me.Label20.TabIndex = 12
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = My.Resources.Resources.Preview
        Me.PictureBox19.Location = New System.Drawing.Point(2, 470)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(124, 114)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox19.TabIndex = 13
        Me.PictureBox19.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(11, 587)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(0, 16)
        Me.Label21.TabIndex = 14
        '
        'VNavPaneItem8
        '
        Me.VNavPaneItem8.BackColor = System.Drawing.Color.White
        Me.VNavPaneItem8.HeaderHeight = 40
        Me.VNavPaneItem8.HeaderText = "POS - Point of Sale"
        '
        'VNavPaneItem8.ItemPanel
        '
        Me.VNavPaneItem8.ItemPanel.AutoScroll = True
        Me.VNavPaneItem8.ItemPanel.Controls.Add(Me.Label21)
        Me.VNavPaneItem8.ItemPanel.Controls.Add(Me.PictureBox19)
        Me.VNavPaneItem8.ItemPanel.Controls.Add(Me.Label20)
        Me.VNavPaneItem8.ItemPanel.Controls.Add(Me.PictureBox18)
        Me.VNavPaneItem8.ItemPanel.Controls.Add(Me.Label19)
        Me.VNavPaneItem8.ItemPanel.Controls.Add(Me.PictureBox17)
        Me.VNavPaneItem8.ItemPanel.Controls.Add(Me.Label18)
        Me.VNavPaneItem8.ItemPanel.Controls.Add(Me.PictureBox16)
        Me.VNavPaneItem8.ItemPanel.Location = New System.Drawing.Point(1, 40)
        Me.VNavPaneItem8.ItemPanel.Name = "ItemPanel"
        Me.VNavPaneItem8.ItemPanel.Size = New System.Drawing.Size(149, 0)
        Me.VNavPaneItem8.ItemPanel.TabIndex = 1
        Me.VNavPaneItem8.Location = New System.Drawing.Point(0, 547)
        Me.VNavPaneItem8.Name = "VNavPaneItem8"
        Me.VNavPaneItem8.Size = New System.Drawing.Size(151, 40)
        Me.VNavPaneItem8.TabIndex = 7
        Me.VNavPaneItem8.Text = "VNavPaneItem8"
        Me.VNavPaneItem8.TooltipText = "POS - Point of Sale"
        Me.VNavPaneItem8.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1173, 729)
        Me.Controls.Add(Me.KryptonSplitContainer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SYLERIX Auftrag V4"
        CType(Me.KryptonSplitContainer1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonSplitContainer1.Panel1.ResumeLayout(False)
        CType(Me.KryptonSplitContainer1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonSplitContainer1.Panel2.ResumeLayout(False)
        Me.KryptonSplitContainer1.Panel2.PerformLayout()
        CType(Me.KryptonSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VNavPane1.ResumeLayout(False)
        Me.VNavPaneItem1.ItemPanel.ResumeLayout(False)
        Me.VNavPaneItem1.ItemPanel.PerformLayout()
        Me.VNavPaneItem1.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VNavPaneItem7.ItemPanel.ResumeLayout(False)
        Me.VNavPaneItem7.ItemPanel.PerformLayout()
        Me.VNavPaneItem7.ResumeLayout(False)
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VNavPaneItem2.ItemPanel.ResumeLayout(False)
        Me.VNavPaneItem2.ItemPanel.PerformLayout()
        Me.VNavPaneItem2.ResumeLayout(False)
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VNavPaneItem3.ItemPanel.ResumeLayout(False)
        Me.VNavPaneItem3.ItemPanel.PerformLayout()
        Me.VNavPaneItem3.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VNavPaneItem6.ItemPanel.ResumeLayout(False)
        Me.VNavPaneItem6.ItemPanel.PerformLayout()
        Me.VNavPaneItem6.ResumeLayout(False)
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VNavPaneItem4.ItemPanel.ResumeLayout(False)
        Me.VNavPaneItem4.ItemPanel.PerformLayout()
        Me.VNavPaneItem4.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VNavPaneItem5.ItemPanel.ResumeLayout(False)
        Me.VNavPaneItem5.ItemPanel.PerformLayout()
        Me.VNavPaneItem5.ResumeLayout(False)
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VNavPaneItem9.ItemPanel.ResumeLayout(False)
        Me.VNavPaneItem9.ItemPanel.PerformLayout()
        Me.VNavPaneItem9.ResumeLayout(False)
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VNavPaneItem8.ItemPanel.ResumeLayout(False)
        Me.VNavPaneItem8.ItemPanel.PerformLayout()
        Me.VNavPaneItem8.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
