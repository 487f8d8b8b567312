Partial Class ucPOS
    Inherits System.Windows.Forms.UserControl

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.tbgeld = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tbbeschreibung = New System.Windows.Forms.TextBox()
        Me.tbartikel = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbanzahl = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblartikelnummer = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblmwst = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblbrutto = New System.Windows.Forms.TextBox()
        Me.lblsteuer1 = New System.Windows.Forms.TextBox()
        Me.lblsteuer2 = New System.Windows.Forms.TextBox()
        Me.lblsteuer3 = New System.Windows.Forms.TextBox()
        Me.lblnetto = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.pntastatur = New System.Windows.Forms.Panel()
        Me.btnkomma = New System.Windows.Forms.Button()
        Me.btn0 = New System.Windows.Forms.Button()
        Me.btn9 = New System.Windows.Forms.Button()
        Me.btn8 = New System.Windows.Forms.Button()
        Me.btn7 = New System.Windows.Forms.Button()
        Me.btn6 = New System.Windows.Forms.Button()
        Me.btn5 = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.btnpm = New System.Windows.Forms.Button()
        Me.dgv2 = New System.Windows.Forms.DataGridView()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cbrabatt = New System.Windows.Forms.ComboBox()
        Me.cbrabattmanuell = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtikelDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtikelnummerDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BeschreibungDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuergruppeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreisgruppeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieferantennummerDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BildDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EKPreisDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WarenbestandDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtikelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtikelnummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BeschreibungDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuergruppeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreisgruppeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieferantennummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BildDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EKPreisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WarenbestandDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.steuer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.artikelid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.steuergesamt1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.steuergesamt2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.steuergesamt3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.beschreibung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rabatt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbartnr = New System.Windows.Forms.TextBox()
        Me.lblartikelid = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblkassierer = New System.Windows.Forms.Label()
        Me.lblkassierername = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbldrucker = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.tbrückgeld = New System.Windows.Forms.TextBox()
        Me.tbkundengeld = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.lblkasseaufdate = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.lblbestand = New System.Windows.Forms.Label()
        Me.lblek = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.globalerartikelfilter = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ArtikelDataGridView = New System.Windows.Forms.DataGridView()
        Me.ArtikelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbDataSet = New RalteTor.dbDataSet()
        Me.ArtikelTableAdapter = New RalteTor.dbDataSetTableAdapters.artikelTableAdapter()
        Me.cbausgabe = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblanzartikel = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cbdebug = New System.Windows.Forms.CheckBox()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.pntastatur.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.ArtikelDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.TabIndex = 1
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ListView1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.tbartnr)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label24)
        Me.SplitContainer1.Panel1.Controls.Add(Me.globalerartikelfilter)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label25)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblanzartikel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.pntastatur)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.dgv2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ListView2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label8)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblkassierer)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblkassierername)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label11)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbldrucker)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label16)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblkasseaufdate)
        Me.SplitContainer1.Panel2.Controls.Add(Me.cbdebug)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label27)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label12)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblnetto)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label13)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblsteuer1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblsteuer2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label10)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblsteuer3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblbrutto)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button12)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1017, 707)
        Me.SplitContainer1.SplitterDistance = 470
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Warengruppen"
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView1.HideSelection = False
        Me.ListView1.MultiSelect = False
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.LargeImageList = Me.ImageList1
        Me.ListView1.Location = New System.Drawing.Point(6, 26)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(458, 150)
        Me.ListView1.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 187)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "EAN / Art.-Nr.:"
        '
        'tbartnr
        '
        Me.tbartnr.Location = New System.Drawing.Point(95, 184)
        Me.tbartnr.Name = "tbartnr"
        Me.tbartnr.Size = New System.Drawing.Size(155, 20)
        Me.tbartnr.TabIndex = 3
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(260, 187)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Suche:"
        '
        'globalerartikelfilter
        '
        Me.globalerartikelfilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.globalerartikelfilter.Location = New System.Drawing.Point(305, 184)
        Me.globalerartikelfilter.Name = "globalerartikelfilter"
        Me.globalerartikelfilter.Size = New System.Drawing.Size(159, 20)
        Me.globalerartikelfilter.TabIndex = 4
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 211)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "Artikel:"
        '
        'lblanzartikel
        '
        Me.lblanzartikel.AutoSize = True
        Me.lblanzartikel.Location = New System.Drawing.Point(50, 211)
        Me.lblanzartikel.Name = "lblanzartikel"
        Me.lblanzartikel.Text = "0"
        '
        'pntastatur
        '
        Me.pntastatur.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pntastatur.BackColor = System.Drawing.Color.Gainsboro
        Me.pntastatur.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pntastatur.Controls.Add(Me.btn7)
        Me.pntastatur.Controls.Add(Me.btn8)
        Me.pntastatur.Controls.Add(Me.btn9)
        Me.pntastatur.Controls.Add(Me.Button3)
        Me.pntastatur.Controls.Add(Me.btn4)
        Me.pntastatur.Controls.Add(Me.btn5)
        Me.pntastatur.Controls.Add(Me.btn6)
        Me.pntastatur.Controls.Add(Me.Button13)
        Me.pntastatur.Controls.Add(Me.btn1)
        Me.pntastatur.Controls.Add(Me.btn2)
        Me.pntastatur.Controls.Add(Me.btn3)
        Me.pntastatur.Controls.Add(Me.btnpm)
        Me.pntastatur.Controls.Add(Me.btn0)
        Me.pntastatur.Controls.Add(Me.btnkomma)
        Me.pntastatur.Controls.Add(Me.Button4)
        Me.pntastatur.Location = New System.Drawing.Point(6, 470)
        Me.pntastatur.Name = "pntastatur"
        Me.pntastatur.Size = New System.Drawing.Size(296, 230)
        Me.pntastatur.TabIndex = 5
        Me.pntastatur.Visible = False
        '
        'btn7
        '
        Me.btn7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.UseVisualStyleBackColor = True
        Me.btn7.Location = New System.Drawing.Point(3, 3)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(68, 52)
        Me.btn7.TabIndex = 6
        Me.btn7.Text = "7"
        '
        'btn8
        '
        Me.btn8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.UseVisualStyleBackColor = True
        Me.btn8.Location = New System.Drawing.Point(75, 3)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(68, 52)
        Me.btn8.TabIndex = 7
        Me.btn8.Text = "8"
        '
        'btn9
        '
        Me.btn9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.UseVisualStyleBackColor = True
        Me.btn9.Location = New System.Drawing.Point(147, 3)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(68, 52)
        Me.btn9.TabIndex = 8
        Me.btn9.Text = "9"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Location = New System.Drawing.Point(219, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(68, 52)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "<-"
        '
        'btn4
        '
        Me.btn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.UseVisualStyleBackColor = True
        Me.btn4.Location = New System.Drawing.Point(3, 59)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(68, 52)
        Me.btn4.TabIndex = 10
        Me.btn4.Text = "4"
        '
        'btn5
        '
        Me.btn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.UseVisualStyleBackColor = True
        Me.btn5.Location = New System.Drawing.Point(75, 59)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(68, 52)
        Me.btn5.TabIndex = 11
        Me.btn5.Text = "5"
        '
        'btn6
        '
        Me.btn6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.UseVisualStyleBackColor = True
        Me.btn6.Location = New System.Drawing.Point(147, 59)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(68, 52)
        Me.btn6.TabIndex = 12
        Me.btn6.Text = "6"
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.UseVisualStyleBackColor = True
        Me.Button13.Location = New System.Drawing.Point(219, 59)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(68, 52)
        Me.Button13.TabIndex = 13
        Me.Button13.Text = "C"
        '
        'btn1
        '
        Me.btn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.UseVisualStyleBackColor = True
        Me.btn1.Location = New System.Drawing.Point(3, 115)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(68, 52)
        Me.btn1.TabIndex = 14
        Me.btn1.Text = "1"
        '
        'btn2
        '
        Me.btn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.UseVisualStyleBackColor = True
        Me.btn2.Location = New System.Drawing.Point(75, 115)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(68, 52)
        Me.btn2.TabIndex = 15
        Me.btn2.Text = "2"
        '
        'btn3
        '
        Me.btn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.UseVisualStyleBackColor = True
        Me.btn3.Location = New System.Drawing.Point(147, 115)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(68, 52)
        Me.btn3.TabIndex = 16
        Me.btn3.Text = "3"
        '
        'btnpm
        '
        Me.btnpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnpm.UseVisualStyleBackColor = True
        Me.btnpm.Location = New System.Drawing.Point(219, 115)
        Me.btnpm.Name = "btnpm"
        Me.btnpm.Size = New System.Drawing.Size(68, 52)
        Me.btnpm.TabIndex = 17
        Me.btnpm.Text = "+/-"
        '
        'btn0
        '
        Me.btn0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.UseVisualStyleBackColor = True
        Me.btn0.Location = New System.Drawing.Point(3, 171)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(140, 52)
        Me.btn0.TabIndex = 18
        Me.btn0.Text = "0"
        '
        'btnkomma
        '
        Me.btnkomma.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnkomma.UseVisualStyleBackColor = True
        Me.btnkomma.Location = New System.Drawing.Point(147, 171)
        Me.btnkomma.Name = "btnkomma"
        Me.btnkomma.Size = New System.Drawing.Size(68, 52)
        Me.btnkomma.TabIndex = 19
        Me.btnkomma.Text = ","
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Location = New System.Drawing.Point(219, 171)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(68, 52)
        Me.Button4.TabIndex = 20
        Me.Button4.Text = "X"
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Controls.Add(Me.ArtikelDataGridView)
        Me.Panel4.Location = New System.Drawing.Point(6, 230)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(458, 470)
        Me.Panel4.TabIndex = 21
        Me.Panel4.Visible = False
        '
        'ArtikelDataGridView
        '
        Me.ArtikelDataGridView.AllowUserToAddRows = False
        Me.ArtikelDataGridView.AllowUserToDeleteRows = False
        Me.ArtikelDataGridView.AutoGenerateColumns = False
        Me.ArtikelDataGridView.ReadOnly = True
        Me.ArtikelDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ArtikelDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ArtikelDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.ArtikelDataGridViewTextBoxColumn, Me.ArtikelnummerDataGridViewTextBoxColumn, Me.BeschreibungDataGridViewTextBoxColumn, Me.SteuergruppeDataGridViewTextBoxColumn, Me.PreisgruppeDataGridViewTextBoxColumn, Me.LieferantennummerDataGridViewTextBoxColumn, Me.BildDataGridViewTextBoxColumn, Me.EKPreisDataGridViewTextBoxColumn, Me.WarenbestandDataGridViewTextBoxColumn})
        Me.ArtikelDataGridView.DataSource = Me.ArtikelBindingSource
        Me.ArtikelDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ArtikelDataGridView.Name = "ArtikelDataGridView"
        Me.ArtikelDataGridView.TabIndex = 22
        '
        'dgv2
        '
        Me.dgv2.AllowUserToAddRows = False
        Me.dgv2.AllowUserToDeleteRows = False
        Me.dgv2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgv2.ReadOnly = True
        Me.dgv2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.ArtikelDataGridViewTextBoxColumn1, Me.ArtikelnummerDataGridViewTextBoxColumn1, Me.BeschreibungDataGridViewTextBoxColumn1, Me.SteuergruppeDataGridViewTextBoxColumn1, Me.PreisgruppeDataGridViewTextBoxColumn1, Me.LieferantennummerDataGridViewTextBoxColumn1, Me.BildDataGridViewTextBoxColumn1, Me.EKPreisDataGridViewTextBoxColumn1, Me.WarenbestandDataGridViewTextBoxColumn1})
        Me.dgv2.Location = New System.Drawing.Point(6, 230)
        Me.dgv2.Name = "dgv2"
        Me.dgv2.Size = New System.Drawing.Size(458, 470)
        Me.dgv2.TabIndex = 23
        Me.dgv2.Visible = False
        '
        'ListView2
        '
        Me.ListView2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView2.FullRowSelect = True
        Me.ListView2.HideSelection = False
        Me.ListView2.MultiSelect = False
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.ListView2.LargeImageList = Me.ImageList2
        Me.ListView2.Location = New System.Drawing.Point(6, 230)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(458, 470)
        Me.ListView2.TabIndex = 24
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Kassierer:"
        '
        'lblkassierer
        '
        Me.lblkassierer.ForeColor = System.Drawing.Color.Gray
        Me.lblkassierer.AutoSize = True
        Me.lblkassierer.Location = New System.Drawing.Point(70, 8)
        Me.lblkassierer.Name = "lblkassierer"
        Me.lblkassierer.Text = ""
        '
        'lblkassierername
        '
        Me.lblkassierername.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblkassierername.AutoSize = True
        Me.lblkassierername.Location = New System.Drawing.Point(95, 8)
        Me.lblkassierername.Name = "lblkassierername"
        Me.lblkassierername.Text = ""
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Bondrucker:"
        '
        'lbldrucker
        '
        Me.lbldrucker.AutoSize = True
        Me.lbldrucker.Location = New System.Drawing.Point(80, 28)
        Me.lbldrucker.Name = "lbldrucker"
        Me.lbldrucker.Text = ""
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Kasse geöffnet:"
        '
        'lblkasseaufdate
        '
        Me.lblkasseaufdate.AutoSize = True
        Me.lblkasseaufdate.Location = New System.Drawing.Point(95, 48)
        Me.lblkasseaufdate.Name = "lblkasseaufdate"
        Me.lblkasseaufdate.Text = ""
        '
        'cbdebug
        '
        Me.cbdebug.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbdebug.AutoSize = True
        Me.cbdebug.UseVisualStyleBackColor = True
        Me.cbdebug.Location = New System.Drawing.Point(300, 6)
        Me.cbdebug.Name = "cbdebug"
        Me.cbdebug.TabIndex = 25
        Me.cbdebug.Text = "Kassiervorgang anzeigen"
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Location = New System.Drawing.Point(473, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(64, 44)
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(466, 50)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "Kasse öffnen"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Honeydew
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.tbkundengeld)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.tbrückgeld)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.Button8)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Location = New System.Drawing.Point(6, 70)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(531, 160)
        Me.Panel2.TabIndex = 26
        Me.Panel2.Visible = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 13)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Gegeben:"
        '
        'tbkundengeld
        '
        Me.tbkundengeld.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbkundengeld.Location = New System.Drawing.Point(100, 8)
        Me.tbkundengeld.Name = "tbkundengeld"
        Me.tbkundengeld.Size = New System.Drawing.Size(160, 26)
        Me.tbkundengeld.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 49)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Rückgeld:"
        '
        'tbrückgeld
        '
        Me.tbrückgeld.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbrückgeld.Location = New System.Drawing.Point(100, 44)
        Me.tbrückgeld.Name = "tbrückgeld"
        Me.tbrückgeld.Size = New System.Drawing.Size(160, 26)
        Me.tbrückgeld.TabIndex = 28
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.PaleGreen
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.UseVisualStyleBackColor = False
        Me.Button5.Location = New System.Drawing.Point(280, 6)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(118, 64)
        Me.Button5.TabIndex = 29
        Me.Button5.Text = "Bar"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.Location = New System.Drawing.Point(404, 6)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(118, 64)
        Me.Button7.TabIndex = 30
        Me.Button7.Text = "EC-Karte"
        '
        'Button8
        '
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Location = New System.Drawing.Point(280, 80)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(118, 32)
        Me.Button8.TabIndex = 31
        Me.Button8.Text = "zurück"
        '
        'Button6
        '
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Location = New System.Drawing.Point(404, 80)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(118, 32)
        Me.Button6.TabIndex = 32
        Me.Button6.Text = "Bon verwerfen"
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.LightYellow
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.TextBox1)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.TextBox2)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.TextBox3)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.ComboBox1)
        Me.Panel3.Controls.Add(Me.Label29)
        Me.Panel3.Controls.Add(Me.cbrabattmanuell)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.cbausgabe)
        Me.Panel3.Controls.Add(Me.Button11)
        Me.Panel3.Controls.Add(Me.Button10)
        Me.Panel3.Location = New System.Drawing.Point(6, 70)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(531, 160)
        Me.Panel3.TabIndex = 33
        Me.Panel3.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Text:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(80, 7)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(440, 20)
        Me.TextBox1.TabIndex = 34
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 36)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Anzahl:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(80, 33)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(60, 20)
        Me.TextBox2.TabIndex = 35
        Me.TextBox2.Text = "1"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(150, 36)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Betrag:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(200, 33)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(90, 20)
        Me.TextBox3.TabIndex = 36
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(300, 36)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "MwSt %:"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(355, 33)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox1.TabIndex = 37
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(8, 62)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "Rabatt %:"
        '
        'cbrabattmanuell
        '
        Me.cbrabattmanuell.FormattingEnabled = True
        Me.cbrabattmanuell.Items.AddRange(New Object() {"0", "5", "10", "15", "20", "25", "50"})
        Me.cbrabattmanuell.Location = New System.Drawing.Point(80, 59)
        Me.cbrabattmanuell.Name = "cbrabattmanuell"
        Me.cbrabattmanuell.Size = New System.Drawing.Size(60, 21)
        Me.cbrabattmanuell.TabIndex = 38
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(150, 62)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Summe:"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(200, 62)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = ""
        '
        'cbausgabe
        '
        Me.cbausgabe.AutoSize = True
        Me.cbausgabe.UseVisualStyleBackColor = True
        Me.cbausgabe.Location = New System.Drawing.Point(300, 61)
        Me.cbausgabe.Name = "cbausgabe"
        Me.cbausgabe.TabIndex = 39
        Me.cbausgabe.Text = "Ausgabe (Geld aus der Kasse)"
        Me.cbausgabe.Visible = False
        '
        'Button11
        '
        Me.Button11.UseVisualStyleBackColor = True
        Me.Button11.Location = New System.Drawing.Point(300, 112)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(108, 40)
        Me.Button11.TabIndex = 40
        Me.Button11.Text = "übernehmen"
        '
        'Button10
        '
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Location = New System.Drawing.Point(414, 112)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(108, 40)
        Me.Button10.TabIndex = 41
        Me.Button10.Text = "abbrechen"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.tbartikel)
        Me.Panel1.Controls.Add(Me.tbbeschreibung)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lblartikelnummer)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.lblartikelid)
        Me.Panel1.Controls.Add(Me.lblmwst)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.tbgeld)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.tbanzahl)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.cbrabatt)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.lblek)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.lblbestand)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Location = New System.Drawing.Point(6, 70)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(531, 160)
        Me.Panel1.TabIndex = 42
        '
        'PictureBox1
        '
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(110, 110)
        '
        'tbartikel
        '
        Me.tbartikel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbartikel.Location = New System.Drawing.Point(120, 3)
        Me.tbartikel.Name = "tbartikel"
        Me.tbartikel.Size = New System.Drawing.Size(405, 20)
        Me.tbartikel.TabIndex = 43
        '
        'tbbeschreibung
        '
        Me.tbbeschreibung.Multiline = True
        Me.tbbeschreibung.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbbeschreibung.Location = New System.Drawing.Point(120, 26)
        Me.tbbeschreibung.Name = "tbbeschreibung"
        Me.tbbeschreibung.Size = New System.Drawing.Size(405, 40)
        Me.tbbeschreibung.TabIndex = 44
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(120, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Art.-Nr.:"
        '
        'lblartikelnummer
        '
        Me.lblartikelnummer.AutoSize = True
        Me.lblartikelnummer.Location = New System.Drawing.Point(170, 72)
        Me.lblartikelnummer.Name = "lblartikelnummer"
        Me.lblartikelnummer.Text = ""
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(330, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "ID:"
        '
        'lblartikelid
        '
        Me.lblartikelid.ForeColor = System.Drawing.Color.Gray
        Me.lblartikelid.AutoSize = True
        Me.lblartikelid.Location = New System.Drawing.Point(352, 72)
        Me.lblartikelid.Name = "lblartikelid"
        Me.lblartikelid.Text = ""
        '
        'lblmwst
        '
        Me.lblmwst.ForeColor = System.Drawing.Color.Gray
        Me.lblmwst.AutoSize = True
        Me.lblmwst.Location = New System.Drawing.Point(420, 72)
        Me.lblmwst.Name = "lblmwst"
        Me.lblmwst.Text = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(120, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Preis:"
        Me.Label5.Visible = False
        '
        'tbgeld
        '
        Me.tbgeld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbgeld.Location = New System.Drawing.Point(160, 94)
        Me.tbgeld.Name = "tbgeld"
        Me.tbgeld.Size = New System.Drawing.Size(85, 20)
        Me.tbgeld.TabIndex = 45
        Me.tbgeld.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(255, 97)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Anzahl:"
        Me.Label7.Visible = False
        '
        'tbanzahl
        '
        Me.tbanzahl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbanzahl.Location = New System.Drawing.Point(302, 94)
        Me.tbanzahl.Name = "tbanzahl"
        Me.tbanzahl.Size = New System.Drawing.Size(50, 20)
        Me.tbanzahl.TabIndex = 46
        Me.tbanzahl.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(362, 97)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "Rabatt %:"
        Me.Label28.Visible = False
        '
        'cbrabatt
        '
        Me.cbrabatt.FormattingEnabled = True
        Me.cbrabatt.Items.AddRange(New Object() {"0", "5", "10", "15", "20", "25", "50"})
        Me.cbrabatt.Location = New System.Drawing.Point(420, 94)
        Me.cbrabatt.Name = "cbrabatt"
        Me.cbrabatt.Size = New System.Drawing.Size(60, 21)
        Me.cbrabatt.TabIndex = 47
        Me.cbrabatt.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(120, 126)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "EK:"
        Me.Label23.Visible = False
        '
        'lblek
        '
        Me.lblek.AutoSize = True
        Me.lblek.Location = New System.Drawing.Point(145, 126)
        Me.lblek.Name = "lblek"
        Me.lblek.Text = ""
        Me.lblek.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(220, 126)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Bestand:"
        Me.Label26.Visible = False
        '
        'lblbestand
        '
        Me.lblbestand.AutoSize = True
        Me.lblbestand.Location = New System.Drawing.Point(270, 126)
        Me.lblbestand.Name = "lblbestand"
        Me.lblbestand.Text = ""
        Me.lblbestand.Visible = False
        '
        'Button1
        '
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(385, 120)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(140, 34)
        Me.Button1.TabIndex = 48
        Me.Button1.Text = "hinzufügen"
        Me.Button1.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.btn, Me.Column6, Me.steuer, Me.artikelid, Me.steuergesamt1, Me.steuergesamt2, Me.steuergesamt3, Me.beschreibung, Me.rabatt})
        Me.DataGridView1.Location = New System.Drawing.Point(6, 236)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(531, 270)
        Me.DataGridView1.TabIndex = 49
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(305, 515)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Netto:"
        '
        'lblnetto
        '
        Me.lblnetto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblnetto.ReadOnly = True
        Me.lblnetto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblnetto.Location = New System.Drawing.Point(380, 512)
        Me.lblnetto.Name = "lblnetto"
        Me.lblnetto.Size = New System.Drawing.Size(157, 20)
        Me.lblnetto.TabIndex = 50
        Me.lblnetto.Text = "0"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(305, 538)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Steuer:"
        Me.Label13.Visible = False
        '
        'lblsteuer1
        '
        Me.lblsteuer1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblsteuer1.ReadOnly = True
        Me.lblsteuer1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblsteuer1.Location = New System.Drawing.Point(380, 535)
        Me.lblsteuer1.Name = "lblsteuer1"
        Me.lblsteuer1.Size = New System.Drawing.Size(157, 20)
        Me.lblsteuer1.TabIndex = 51
        Me.lblsteuer1.Text = "0"
        Me.lblsteuer1.Visible = False
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(305, 561)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Steuer:"
        Me.Label9.Visible = False
        '
        'lblsteuer2
        '
        Me.lblsteuer2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblsteuer2.ReadOnly = True
        Me.lblsteuer2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblsteuer2.Location = New System.Drawing.Point(380, 558)
        Me.lblsteuer2.Name = "lblsteuer2"
        Me.lblsteuer2.Size = New System.Drawing.Size(157, 20)
        Me.lblsteuer2.TabIndex = 52
        Me.lblsteuer2.Text = "0"
        Me.lblsteuer2.Visible = False
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(305, 584)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Steuer:"
        Me.Label10.Visible = False
        '
        'lblsteuer3
        '
        Me.lblsteuer3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblsteuer3.ReadOnly = True
        Me.lblsteuer3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblsteuer3.Location = New System.Drawing.Point(380, 581)
        Me.lblsteuer3.Name = "lblsteuer3"
        Me.lblsteuer3.Size = New System.Drawing.Size(157, 20)
        Me.lblsteuer3.TabIndex = 53
        Me.lblsteuer3.Text = "0"
        Me.lblsteuer3.Visible = False
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(262, 611)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Gesamt:"
        '
        'lblbrutto
        '
        Me.lblbrutto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblbrutto.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbrutto.ReadOnly = True
        Me.lblbrutto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblbrutto.Location = New System.Drawing.Point(380, 606)
        Me.lblbrutto.Name = "lblbrutto"
        Me.lblbrutto.Size = New System.Drawing.Size(157, 29)
        Me.lblbrutto.TabIndex = 54
        Me.lblbrutto.Text = "0"
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.Location = New System.Drawing.Point(6, 512)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(150, 40)
        Me.Button9.TabIndex = 55
        Me.Button9.Text = "freier Betrag / Ausgabe"
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button12.UseVisualStyleBackColor = True
        Me.Button12.Enabled = False
        Me.Button12.Location = New System.Drawing.Point(6, 558)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(150, 40)
        Me.Button12.TabIndex = 56
        Me.Button12.Text = "Bon als Rechnung"
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.PaleGreen
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(6, 645)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(531, 55)
        Me.Button2.TabIndex = 57
        Me.Button2.Text = "Bezahlen"
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Artikel"
        Me.ColumnHeader1.Width = 200
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Preis"
        Me.ColumnHeader2.Width = 70
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Artikelnummer"
        Me.ColumnHeader3.Width = 100
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Bestand"
        Me.ColumnHeader4.Width = 60
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ArtikelDataGridViewTextBoxColumn
        '
        Me.ArtikelDataGridViewTextBoxColumn.DataPropertyName = "Artikel"
        Me.ArtikelDataGridViewTextBoxColumn.HeaderText = "Artikel"
        Me.ArtikelDataGridViewTextBoxColumn.Name = "ArtikelDataGridViewTextBoxColumn"
        Me.ArtikelDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ArtikelnummerDataGridViewTextBoxColumn
        '
        Me.ArtikelnummerDataGridViewTextBoxColumn.DataPropertyName = "Artikelnummer"
        Me.ArtikelnummerDataGridViewTextBoxColumn.HeaderText = "Artikelnummer"
        Me.ArtikelnummerDataGridViewTextBoxColumn.Name = "ArtikelnummerDataGridViewTextBoxColumn"
        Me.ArtikelnummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BeschreibungDataGridViewTextBoxColumn
        '
        Me.BeschreibungDataGridViewTextBoxColumn.DataPropertyName = "Beschreibung"
        Me.BeschreibungDataGridViewTextBoxColumn.HeaderText = "Beschreibung"
        Me.BeschreibungDataGridViewTextBoxColumn.Name = "BeschreibungDataGridViewTextBoxColumn"
        Me.BeschreibungDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SteuergruppeDataGridViewTextBoxColumn
        '
        Me.SteuergruppeDataGridViewTextBoxColumn.DataPropertyName = "Steuergruppe"
        Me.SteuergruppeDataGridViewTextBoxColumn.HeaderText = "Steuergruppe"
        Me.SteuergruppeDataGridViewTextBoxColumn.Name = "SteuergruppeDataGridViewTextBoxColumn"
        Me.SteuergruppeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PreisgruppeDataGridViewTextBoxColumn
        '
        Me.PreisgruppeDataGridViewTextBoxColumn.DataPropertyName = "Preisgruppe"
        Me.PreisgruppeDataGridViewTextBoxColumn.HeaderText = "Preisgruppe"
        Me.PreisgruppeDataGridViewTextBoxColumn.Name = "PreisgruppeDataGridViewTextBoxColumn"
        Me.PreisgruppeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LieferantennummerDataGridViewTextBoxColumn
        '
        Me.LieferantennummerDataGridViewTextBoxColumn.DataPropertyName = "Lieferantennummer"
        Me.LieferantennummerDataGridViewTextBoxColumn.HeaderText = "Lieferantennummer"
        Me.LieferantennummerDataGridViewTextBoxColumn.Name = "LieferantennummerDataGridViewTextBoxColumn"
        Me.LieferantennummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BildDataGridViewTextBoxColumn
        '
        Me.BildDataGridViewTextBoxColumn.DataPropertyName = "Bild"
        Me.BildDataGridViewTextBoxColumn.HeaderText = "Bild"
        Me.BildDataGridViewTextBoxColumn.Name = "BildDataGridViewTextBoxColumn"
        Me.BildDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EKPreisDataGridViewTextBoxColumn
        '
        Me.EKPreisDataGridViewTextBoxColumn.DataPropertyName = "EKPreis"
        Me.EKPreisDataGridViewTextBoxColumn.HeaderText = "EKPreis"
        Me.EKPreisDataGridViewTextBoxColumn.Name = "EKPreisDataGridViewTextBoxColumn"
        Me.EKPreisDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WarenbestandDataGridViewTextBoxColumn
        '
        Me.WarenbestandDataGridViewTextBoxColumn.DataPropertyName = "Warenbestand"
        Me.WarenbestandDataGridViewTextBoxColumn.HeaderText = "Warenbestand"
        Me.WarenbestandDataGridViewTextBoxColumn.Name = "WarenbestandDataGridViewTextBoxColumn"
        Me.WarenbestandDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ArtikelDataGridViewTextBoxColumn1
        '
        Me.ArtikelDataGridViewTextBoxColumn1.DataPropertyName = "Artikel"
        Me.ArtikelDataGridViewTextBoxColumn1.HeaderText = "Artikel"
        Me.ArtikelDataGridViewTextBoxColumn1.Name = "ArtikelDataGridViewTextBoxColumn1"
        Me.ArtikelDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ArtikelnummerDataGridViewTextBoxColumn1
        '
        Me.ArtikelnummerDataGridViewTextBoxColumn1.DataPropertyName = "Artikelnummer"
        Me.ArtikelnummerDataGridViewTextBoxColumn1.HeaderText = "Artikelnummer"
        Me.ArtikelnummerDataGridViewTextBoxColumn1.Name = "ArtikelnummerDataGridViewTextBoxColumn1"
        Me.ArtikelnummerDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'BeschreibungDataGridViewTextBoxColumn1
        '
        Me.BeschreibungDataGridViewTextBoxColumn1.DataPropertyName = "Beschreibung"
        Me.BeschreibungDataGridViewTextBoxColumn1.HeaderText = "Beschreibung"
        Me.BeschreibungDataGridViewTextBoxColumn1.Name = "BeschreibungDataGridViewTextBoxColumn1"
        Me.BeschreibungDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'SteuergruppeDataGridViewTextBoxColumn1
        '
        Me.SteuergruppeDataGridViewTextBoxColumn1.DataPropertyName = "Steuergruppe"
        Me.SteuergruppeDataGridViewTextBoxColumn1.HeaderText = "Steuergruppe"
        Me.SteuergruppeDataGridViewTextBoxColumn1.Name = "SteuergruppeDataGridViewTextBoxColumn1"
        Me.SteuergruppeDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PreisgruppeDataGridViewTextBoxColumn1
        '
        Me.PreisgruppeDataGridViewTextBoxColumn1.DataPropertyName = "Preisgruppe"
        Me.PreisgruppeDataGridViewTextBoxColumn1.HeaderText = "Preisgruppe"
        Me.PreisgruppeDataGridViewTextBoxColumn1.Name = "PreisgruppeDataGridViewTextBoxColumn1"
        Me.PreisgruppeDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'LieferantennummerDataGridViewTextBoxColumn1
        '
        Me.LieferantennummerDataGridViewTextBoxColumn1.DataPropertyName = "Lieferantennummer"
        Me.LieferantennummerDataGridViewTextBoxColumn1.HeaderText = "Lieferantennummer"
        Me.LieferantennummerDataGridViewTextBoxColumn1.Name = "LieferantennummerDataGridViewTextBoxColumn1"
        Me.LieferantennummerDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'BildDataGridViewTextBoxColumn1
        '
        Me.BildDataGridViewTextBoxColumn1.DataPropertyName = "Bild"
        Me.BildDataGridViewTextBoxColumn1.HeaderText = "Bild"
        Me.BildDataGridViewTextBoxColumn1.Name = "BildDataGridViewTextBoxColumn1"
        Me.BildDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'EKPreisDataGridViewTextBoxColumn1
        '
        Me.EKPreisDataGridViewTextBoxColumn1.DataPropertyName = "EKPreis"
        Me.EKPreisDataGridViewTextBoxColumn1.HeaderText = "EKPreis"
        Me.EKPreisDataGridViewTextBoxColumn1.Name = "EKPreisDataGridViewTextBoxColumn1"
        Me.EKPreisDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'WarenbestandDataGridViewTextBoxColumn1
        '
        Me.WarenbestandDataGridViewTextBoxColumn1.DataPropertyName = "Warenbestand"
        Me.WarenbestandDataGridViewTextBoxColumn1.HeaderText = "Warenbestand"
        Me.WarenbestandDataGridViewTextBoxColumn1.Name = "WarenbestandDataGridViewTextBoxColumn1"
        Me.WarenbestandDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.HeaderText = "Artikel"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Einzelpreis"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Anzahl"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "Gesamt"
        Me.Column4.Name = "Column4"
        '
        'btn
        '
        Me.btn.HeaderText = ""
        Me.btn.Name = "btn"
        Me.btn.Text = "X"
        Me.btn.UseColumnTextForButtonValue = True
        Me.btn.Width = 30
        '
        'Column6
        '
        Me.Column6.HeaderText = "Artikelnummer"
        Me.Column6.Name = "Column6"
        '
        'steuer
        '
        Me.steuer.HeaderText = "MwSt %"
        Me.steuer.Name = "steuer"
        '
        'artikelid
        '
        Me.artikelid.HeaderText = "ID"
        Me.artikelid.Name = "artikelid"
        Me.artikelid.Visible = False
        '
        'steuergesamt1
        '
        Me.steuergesamt1.HeaderText = "Steuer 1"
        Me.steuergesamt1.Name = "steuergesamt1"
        Me.steuergesamt1.Visible = False
        '
        'steuergesamt2
        '
        Me.steuergesamt2.HeaderText = "Steuer 2"
        Me.steuergesamt2.Name = "steuergesamt2"
        Me.steuergesamt2.Visible = False
        '
        'steuergesamt3
        '
        Me.steuergesamt3.HeaderText = "Steuer 3"
        Me.steuergesamt3.Name = "steuergesamt3"
        Me.steuergesamt3.Visible = False
        '
        'beschreibung
        '
        Me.beschreibung.HeaderText = "Beschreibung"
        Me.beschreibung.Name = "beschreibung"
        Me.beschreibung.Visible = False
        '
        'rabatt
        '
        Me.rabatt.HeaderText = "Rabatt %"
        Me.rabatt.Name = "rabatt"
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(64, 64)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageList2
        '
        Me.ImageList2.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList2.ImageSize = New System.Drawing.Size(64, 64)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        '
        'ArtikelBindingSource
        '
        Me.ArtikelBindingSource.DataMember = "artikel"
        Me.ArtikelBindingSource.DataSource = Me.DbDataSet
        '
        'DbDataSet
        '
        Me.DbDataSet.DataSetName = "dbDataSet"
        Me.DbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ArtikelTableAdapter
        '
        Me.ArtikelTableAdapter.ClearBeforeFill = True
        '
        'ucPOS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "ucPOS"
        Me.Size = New System.Drawing.Size(1017, 707)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArtikelDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.pntastatur.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
