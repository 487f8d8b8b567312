<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucreparaturauftraege
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.AuftragsnummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KundennummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FirmaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VornameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StrasseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HausnummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PlzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OrtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TelefonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReparaturmaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AngenommenvonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EmailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GeraetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SeriennummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BemerkungDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZubehoerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PasswortDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SchadensbeschreibungDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GesamtnettoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GesamtsteuerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GesamtbruttoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LieferdatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AuslieferdatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AuftragErzeugenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReparaturauftragWeiterbearbeitenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReparaturauftragDruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReparaturauftragLöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KundeBenachrichtigenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReparaturauftragBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbDataSet = New RalteTor.dbDataSet
        Me.ReparaturauftragTableAdapter = New RalteTor.dbDataSetTableAdapters.reparaturauftragTableAdapter
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Doc = New IDEALSoftware.VpeStandard.VpeControl
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.ReparaturauftragBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AuftragsnummerDataGridViewTextBoxColumn, Me.KundennummerDataGridViewTextBoxColumn, Me.DatumDataGridViewTextBoxColumn, Me.FirmaDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.VornameDataGridViewTextBoxColumn, Me.StrasseDataGridViewTextBoxColumn, Me.HausnummerDataGridViewTextBoxColumn, Me.PlzDataGridViewTextBoxColumn, Me.OrtDataGridViewTextBoxColumn, Me.TelefonDataGridViewTextBoxColumn, Me.ReparaturmaxDataGridViewTextBoxColumn, Me.AngenommenvonDataGridViewTextBoxColumn, Me.EmailDataGridViewTextBoxColumn, Me.GeraetDataGridViewTextBoxColumn, Me.SeriennummerDataGridViewTextBoxColumn, Me.BemerkungDataGridViewTextBoxColumn, Me.ZubehoerDataGridViewTextBoxColumn, Me.PasswortDataGridViewTextBoxColumn, Me.SchadensbeschreibungDataGridViewTextBoxColumn, Me.GesamtnettoDataGridViewTextBoxColumn, Me.GesamtsteuerDataGridViewTextBoxColumn, Me.GesamtbruttoDataGridViewTextBoxColumn, Me.LieferdatumDataGridViewTextBoxColumn, Me.AuslieferdatumDataGridViewTextBoxColumn, Me.IdDataGridViewTextBoxColumn})
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView1.DataSource = Me.ReparaturauftragBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(3, 76)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 4
        Me.DataGridView1.Size = New System.Drawing.Size(1047, 641)
        Me.DataGridView1.TabIndex = 0
        '
        'AuftragsnummerDataGridViewTextBoxColumn
        '
        Me.AuftragsnummerDataGridViewTextBoxColumn.DataPropertyName = "auftragsnummer"
        Me.AuftragsnummerDataGridViewTextBoxColumn.HeaderText = "Auftragsnummer"
        Me.AuftragsnummerDataGridViewTextBoxColumn.Name = "AuftragsnummerDataGridViewTextBoxColumn"
        Me.AuftragsnummerDataGridViewTextBoxColumn.ReadOnly = True
        Me.AuftragsnummerDataGridViewTextBoxColumn.Width = 90
        '
        'KundennummerDataGridViewTextBoxColumn
        '
        Me.KundennummerDataGridViewTextBoxColumn.DataPropertyName = "kundennummer"
        Me.KundennummerDataGridViewTextBoxColumn.HeaderText = "Kundennummer"
        Me.KundennummerDataGridViewTextBoxColumn.Name = "KundennummerDataGridViewTextBoxColumn"
        Me.KundennummerDataGridViewTextBoxColumn.ReadOnly = True
        Me.KundennummerDataGridViewTextBoxColumn.Width = 90
        '
        'DatumDataGridViewTextBoxColumn
        '
        Me.DatumDataGridViewTextBoxColumn.DataPropertyName = "datum"
        Me.DatumDataGridViewTextBoxColumn.HeaderText = "Datum"
        Me.DatumDataGridViewTextBoxColumn.Name = "DatumDataGridViewTextBoxColumn"
        Me.DatumDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatumDataGridViewTextBoxColumn.Width = 105
        '
        'FirmaDataGridViewTextBoxColumn
        '
        Me.FirmaDataGridViewTextBoxColumn.DataPropertyName = "firma"
        Me.FirmaDataGridViewTextBoxColumn.HeaderText = "Firma"
        Me.FirmaDataGridViewTextBoxColumn.Name = "FirmaDataGridViewTextBoxColumn"
        Me.FirmaDataGridViewTextBoxColumn.ReadOnly = True
        Me.FirmaDataGridViewTextBoxColumn.Width = 90
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        Me.NameDataGridViewTextBoxColumn.Width = 90
        '
        'VornameDataGridViewTextBoxColumn
        '
        Me.VornameDataGridViewTextBoxColumn.DataPropertyName = "vorname"
        Me.VornameDataGridViewTextBoxColumn.HeaderText = "Vorname"
        Me.VornameDataGridViewTextBoxColumn.Name = "VornameDataGridViewTextBoxColumn"
        Me.VornameDataGridViewTextBoxColumn.ReadOnly = True
        Me.VornameDataGridViewTextBoxColumn.Width = 90
        '
        'StrasseDataGridViewTextBoxColumn
        '
        Me.StrasseDataGridViewTextBoxColumn.DataPropertyName = "strasse"
        Me.StrasseDataGridViewTextBoxColumn.HeaderText = "Strasse"
        Me.StrasseDataGridViewTextBoxColumn.Name = "StrasseDataGridViewTextBoxColumn"
        Me.StrasseDataGridViewTextBoxColumn.ReadOnly = True
        Me.StrasseDataGridViewTextBoxColumn.Width = 90
        '
        'HausnummerDataGridViewTextBoxColumn
        '
        Me.HausnummerDataGridViewTextBoxColumn.DataPropertyName = "hausnummer"
        Me.HausnummerDataGridViewTextBoxColumn.HeaderText = "Nr."
        Me.HausnummerDataGridViewTextBoxColumn.Name = "HausnummerDataGridViewTextBoxColumn"
        Me.HausnummerDataGridViewTextBoxColumn.ReadOnly = True
        Me.HausnummerDataGridViewTextBoxColumn.Width = 35
        '
        'PlzDataGridViewTextBoxColumn
        '
        Me.PlzDataGridViewTextBoxColumn.DataPropertyName = "plz"
        Me.PlzDataGridViewTextBoxColumn.HeaderText = "PLZ"
        Me.PlzDataGridViewTextBoxColumn.Name = "PlzDataGridViewTextBoxColumn"
        Me.PlzDataGridViewTextBoxColumn.ReadOnly = True
        Me.PlzDataGridViewTextBoxColumn.Width = 30
        '
        'OrtDataGridViewTextBoxColumn
        '
        Me.OrtDataGridViewTextBoxColumn.DataPropertyName = "ort"
        Me.OrtDataGridViewTextBoxColumn.HeaderText = "Ort"
        Me.OrtDataGridViewTextBoxColumn.Name = "OrtDataGridViewTextBoxColumn"
        Me.OrtDataGridViewTextBoxColumn.ReadOnly = True
        Me.OrtDataGridViewTextBoxColumn.Width = 90
        '
        'TelefonDataGridViewTextBoxColumn
        '
        Me.TelefonDataGridViewTextBoxColumn.DataPropertyName = "telefon"
        Me.TelefonDataGridViewTextBoxColumn.HeaderText = "Telefon"
        Me.TelefonDataGridViewTextBoxColumn.Name = "TelefonDataGridViewTextBoxColumn"
        Me.TelefonDataGridViewTextBoxColumn.ReadOnly = True
        Me.TelefonDataGridViewTextBoxColumn.Width = 90
        '
        'ReparaturmaxDataGridViewTextBoxColumn
        '
        Me.ReparaturmaxDataGridViewTextBoxColumn.DataPropertyName = "reparaturmax"
        Me.ReparaturmaxDataGridViewTextBoxColumn.HeaderText = "Maximaler Rep.-Preis"
        Me.ReparaturmaxDataGridViewTextBoxColumn.Name = "ReparaturmaxDataGridViewTextBoxColumn"
        Me.ReparaturmaxDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AngenommenvonDataGridViewTextBoxColumn
        '
        Me.AngenommenvonDataGridViewTextBoxColumn.DataPropertyName = "angenommenvon"
        Me.AngenommenvonDataGridViewTextBoxColumn.HeaderText = "angenommen von"
        Me.AngenommenvonDataGridViewTextBoxColumn.Name = "AngenommenvonDataGridViewTextBoxColumn"
        Me.AngenommenvonDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EmailDataGridViewTextBoxColumn
        '
        Me.EmailDataGridViewTextBoxColumn.DataPropertyName = "email"
        Me.EmailDataGridViewTextBoxColumn.HeaderText = "eMail"
        Me.EmailDataGridViewTextBoxColumn.Name = "EmailDataGridViewTextBoxColumn"
        Me.EmailDataGridViewTextBoxColumn.ReadOnly = True
        Me.EmailDataGridViewTextBoxColumn.Width = 90
        '
        'GeraetDataGridViewTextBoxColumn
        '
        Me.GeraetDataGridViewTextBoxColumn.DataPropertyName = "geraet"
        Me.GeraetDataGridViewTextBoxColumn.HeaderText = "Gerät"
        Me.GeraetDataGridViewTextBoxColumn.Name = "GeraetDataGridViewTextBoxColumn"
        Me.GeraetDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SeriennummerDataGridViewTextBoxColumn
        '
        Me.SeriennummerDataGridViewTextBoxColumn.DataPropertyName = "seriennummer"
        Me.SeriennummerDataGridViewTextBoxColumn.HeaderText = "Seriennummer"
        Me.SeriennummerDataGridViewTextBoxColumn.Name = "SeriennummerDataGridViewTextBoxColumn"
        Me.SeriennummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BemerkungDataGridViewTextBoxColumn
        '
        Me.BemerkungDataGridViewTextBoxColumn.DataPropertyName = "bemerkung"
        Me.BemerkungDataGridViewTextBoxColumn.HeaderText = "Bemerkung"
        Me.BemerkungDataGridViewTextBoxColumn.Name = "BemerkungDataGridViewTextBoxColumn"
        Me.BemerkungDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZubehoerDataGridViewTextBoxColumn
        '
        Me.ZubehoerDataGridViewTextBoxColumn.DataPropertyName = "zubehoer"
        Me.ZubehoerDataGridViewTextBoxColumn.HeaderText = "Zubehoer"
        Me.ZubehoerDataGridViewTextBoxColumn.Name = "ZubehoerDataGridViewTextBoxColumn"
        Me.ZubehoerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PasswortDataGridViewTextBoxColumn
        '
        Me.PasswortDataGridViewTextBoxColumn.DataPropertyName = "passwort"
        Me.PasswortDataGridViewTextBoxColumn.HeaderText = "passwort"
        Me.PasswortDataGridViewTextBoxColumn.Name = "PasswortDataGridViewTextBoxColumn"
        Me.PasswortDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SchadensbeschreibungDataGridViewTextBoxColumn
        '
        Me.SchadensbeschreibungDataGridViewTextBoxColumn.DataPropertyName = "schadensbeschreibung"
        Me.SchadensbeschreibungDataGridViewTextBoxColumn.HeaderText = "schadensbeschreibung"
        Me.SchadensbeschreibungDataGridViewTextBoxColumn.Name = "SchadensbeschreibungDataGridViewTextBoxColumn"
        Me.SchadensbeschreibungDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GesamtnettoDataGridViewTextBoxColumn
        '
        Me.GesamtnettoDataGridViewTextBoxColumn.DataPropertyName = "gesamtnetto"
        Me.GesamtnettoDataGridViewTextBoxColumn.HeaderText = "gesamtnetto"
        Me.GesamtnettoDataGridViewTextBoxColumn.Name = "GesamtnettoDataGridViewTextBoxColumn"
        Me.GesamtnettoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GesamtsteuerDataGridViewTextBoxColumn
        '
        Me.GesamtsteuerDataGridViewTextBoxColumn.DataPropertyName = "gesamtsteuer"
        Me.GesamtsteuerDataGridViewTextBoxColumn.HeaderText = "gesamtsteuer"
        Me.GesamtsteuerDataGridViewTextBoxColumn.Name = "GesamtsteuerDataGridViewTextBoxColumn"
        Me.GesamtsteuerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GesamtbruttoDataGridViewTextBoxColumn
        '
        Me.GesamtbruttoDataGridViewTextBoxColumn.DataPropertyName = "gesamtbrutto"
        Me.GesamtbruttoDataGridViewTextBoxColumn.HeaderText = "gesamtbrutto"
        Me.GesamtbruttoDataGridViewTextBoxColumn.Name = "GesamtbruttoDataGridViewTextBoxColumn"
        Me.GesamtbruttoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LieferdatumDataGridViewTextBoxColumn
        '
        Me.LieferdatumDataGridViewTextBoxColumn.DataPropertyName = "lieferdatum"
        Me.LieferdatumDataGridViewTextBoxColumn.HeaderText = "lieferdatum"
        Me.LieferdatumDataGridViewTextBoxColumn.Name = "LieferdatumDataGridViewTextBoxColumn"
        Me.LieferdatumDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AuslieferdatumDataGridViewTextBoxColumn
        '
        Me.AuslieferdatumDataGridViewTextBoxColumn.DataPropertyName = "auslieferdatum"
        Me.AuslieferdatumDataGridViewTextBoxColumn.HeaderText = "auslieferdatum"
        Me.AuslieferdatumDataGridViewTextBoxColumn.Name = "AuslieferdatumDataGridViewTextBoxColumn"
        Me.AuslieferdatumDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Width = 30
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AuftragErzeugenToolStripMenuItem, Me.ReparaturauftragWeiterbearbeitenToolStripMenuItem, Me.ReparaturauftragDruckenToolStripMenuItem, Me.ReparaturauftragLöschenToolStripMenuItem, Me.KundeBenachrichtigenToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(260, 114)
        '
        'AuftragErzeugenToolStripMenuItem
        '
        Me.AuftragErzeugenToolStripMenuItem.Name = "AuftragErzeugenToolStripMenuItem"
        Me.AuftragErzeugenToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.AuftragErzeugenToolStripMenuItem.Text = "an Auftragsbearbeitung übergeben"
        '
        'ReparaturauftragWeiterbearbeitenToolStripMenuItem
        '
        Me.ReparaturauftragWeiterbearbeitenToolStripMenuItem.Name = "ReparaturauftragWeiterbearbeitenToolStripMenuItem"
        Me.ReparaturauftragWeiterbearbeitenToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.ReparaturauftragWeiterbearbeitenToolStripMenuItem.Text = "Reparaturauftrag weiterbearbeiten"
        '
        'ReparaturauftragDruckenToolStripMenuItem
        '
        Me.ReparaturauftragDruckenToolStripMenuItem.Name = "ReparaturauftragDruckenToolStripMenuItem"
        Me.ReparaturauftragDruckenToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.ReparaturauftragDruckenToolStripMenuItem.Text = "Reparaturauftrag drucken"
        '
        'ReparaturauftragLöschenToolStripMenuItem
        '
        Me.ReparaturauftragLöschenToolStripMenuItem.Name = "ReparaturauftragLöschenToolStripMenuItem"
        Me.ReparaturauftragLöschenToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.ReparaturauftragLöschenToolStripMenuItem.Text = "Reparaturauftrag löschen"
        '
        'KundeBenachrichtigenToolStripMenuItem
        '
        Me.KundeBenachrichtigenToolStripMenuItem.Name = "KundeBenachrichtigenToolStripMenuItem"
        Me.KundeBenachrichtigenToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.KundeBenachrichtigenToolStripMenuItem.Text = "Kunde benachrichtigen"
        '
        'ReparaturauftragBindingSource
        '
        Me.ReparaturauftragBindingSource.DataMember = "reparaturauftrag"
        Me.ReparaturauftragBindingSource.DataSource = Me.DbDataSet
        '
        'DbDataSet
        '
        Me.DbDataSet.DataSetName = "dbDataSet"
        Me.DbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReparaturauftragTableAdapter
        '
        Me.ReparaturauftragTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(311, 25)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Vorhandene Reparaturaufträge:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(295, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "(Bearbeitungsfunktionen mit der rechten Maustatste abrufbar)"
        '
        'Doc
        '
        Me.Doc.DocFileReadOnly = False
        Me.Doc.EnableHelpRouting = False
        Me.Doc.EnablePrintSetupDialog = True
        Me.Doc.ExternalWindow = True
        Me.Doc.GridMode = CType(1, IDEALSoftware.VpeStandard.GridMode)
        Me.Doc.GridVisible = False
        Me.Doc.Location = New System.Drawing.Point(847, 3)
        Me.Doc.Name = "Doc"
        Me.Doc.PageFormat = CType(-1, IDEALSoftware.VpeStandard.PageFormat)
        Me.Doc.PageHeight = 29.7
        Me.Doc.PageOrientation = IDEALSoftware.VpeStandard.PageOrientation.Portrait
        Me.Doc.PageScroller = True
        Me.Doc.PageScrollerTracking = True
        Me.Doc.PageWidth = 21
        Me.Doc.PaperView = True
        Me.Doc.PreviewCtrl = CType(1, IDEALSoftware.VpeStandard.PreviewCtrl)
        Me.Doc.Rulers = True
        Me.Doc.RulersMeasure = IDEALSoftware.VpeStandard.RulersMeasure.Centimeter
        Me.Doc.Size = New System.Drawing.Size(109, 56)
        Me.Doc.StatusBar = True
        Me.Doc.StatusSegment = True
        Me.Doc.SwapFileName = Nothing
        Me.Doc.TabIndex = 3
        Me.Doc.TabStop = False
        Me.Doc.tbAbout = True
        Me.Doc.tbClose = True
        Me.Doc.tbGrid = False
        Me.Doc.tbHelp = True
        Me.Doc.tbMail = True
        Me.Doc.tbNavigate = True
        Me.Doc.tbOpen = True
        Me.Doc.tbPrint = True
        Me.Doc.tbSave = True
        Me.Doc.tbScale = True
        Me.Doc.Text = "SYLERIX-Auftrag Reparaturauftrag Druckvorschau"
        Me.Doc.ToolBar = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(440, 26)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(122, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Ansicht aktualisieren"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ucreparaturauftraege
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Doc)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "ucreparaturauftraege"
        Me.Size = New System.Drawing.Size(1050, 717)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ReparaturauftragBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ReparaturauftragBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DbDataSet As RalteTor.dbDataSet
    Friend WithEvents ReparaturauftragTableAdapter As RalteTor.dbDataSetTableAdapters.reparaturauftragTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AuftragsnummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KundennummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirmaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VornameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StrasseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HausnummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlzDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelefonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReparaturmaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AngenommenvonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GeraetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SeriennummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BemerkungDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZubehoerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PasswortDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SchadensbeschreibungDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GesamtnettoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GesamtsteuerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GesamtbruttoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LieferdatumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AuslieferdatumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AuftragErzeugenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReparaturauftragWeiterbearbeitenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReparaturauftragDruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReparaturauftragLöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Doc As IDEALSoftware.VpeStandard.VpeControl
    Friend WithEvents KundeBenachrichtigenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
