<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uconline
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um Komponenten zu bereinigen.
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
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.cbfahrer = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fahrer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.texte = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.btnuserladen = New System.Windows.Forms.Button()
        Me.grpbox1 = New System.Windows.Forms.GroupBox()
        Me.lbleinnahmen = New System.Windows.Forms.Label()
        Me.lblausgaben = New System.Windows.Forms.Label()
        Me.lblkm = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblbenutzer = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btmvorhandenedaten = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpbox1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label77.Location = New System.Drawing.Point(39, 9)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(364, 25)
        Me.Label77.TabIndex = 119
        Me.Label77.Text = "Kassenbuch / Fahrtenbuch Online"
        '
        'cbfahrer
        '
        Me.cbfahrer.FormattingEnabled = True
        Me.cbfahrer.Location = New System.Drawing.Point(24, 24)
        Me.cbfahrer.Name = "cbfahrer"
        Me.cbfahrer.Size = New System.Drawing.Size(159, 21)
        Me.cbfahrer.TabIndex = 121
        Me.cbfahrer.Text = "Benutzer auswählen:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(24, 60)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(159, 23)
        Me.Button1.TabIndex = 122
        Me.Button1.Text = "Online-Benutzer laden"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(27, 58)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(143, 23)
        Me.Button2.TabIndex = 123
        Me.Button2.Text = "Daten speichern"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(703, 109)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(101, 23)
        Me.Button3.TabIndex = 124
        Me.Button3.Text = "Ansicht drucken"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Fahrer, Me.texte, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column12, Me.Column10, Me.Column8, Me.Column9, Me.Column11})
        Me.DataGridView1.Location = New System.Drawing.Point(3, 174)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 30
        Me.DataGridView1.Size = New System.Drawing.Size(1018, 533)
        Me.DataGridView1.TabIndex = 125
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 40.0!
        Me.Column1.HeaderText = "ID"
        Me.Column1.Name = "Column1"
        Me.Column1.Visible = False
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.FillWeight = 80.0!
        Me.Column2.HeaderText = "Datum"
        Me.Column2.Name = "Column2"
        '
        'Fahrer
        '
        Me.Fahrer.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Fahrer.FillWeight = 60.0!
        Me.Fahrer.HeaderText = "Fahrer"
        Me.Fahrer.Name = "Fahrer"
        '
        'texte
        '
        Me.texte.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.texte.HeaderText = "Text"
        Me.texte.Name = "texte"
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column3.HeaderText = "von"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "nach"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column5.FillWeight = 30.0!
        Me.Column5.HeaderText = "km"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column6.FillWeight = 50.0!
        Me.Column6.HeaderText = "Einzahlung"
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        Me.Column7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column7.FillWeight = 50.0!
        Me.Column7.HeaderText = "Wechselgeld"
        Me.Column7.Name = "Column7"
        '
        'Column12
        '
        Me.Column12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column12.FillWeight = 50.0!
        Me.Column12.HeaderText = "Steuer %"
        Me.Column12.Name = "Column12"
        '
        'Column10
        '
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column10.HeaderText = "Einnahme"
        Me.Column10.Name = "Column10"
        '
        'Column8
        '
        Me.Column8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column8.FillWeight = 50.0!
        Me.Column8.HeaderText = "Ausgabe"
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        Me.Column9.HeaderText = "abgerechnet"
        Me.Column9.Name = "Column9"
        Me.Column9.Visible = False
        '
        'Column11
        '
        Me.Column11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.Red
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Column11.HeaderText = "löschen"
        Me.Column11.Name = "Column11"
        Me.Column11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column11.Text = "X"
        Me.Column11.UseColumnTextForButtonValue = True
        Me.Column11.Width = 45
        '
        'btnuserladen
        '
        Me.btnuserladen.Location = New System.Drawing.Point(6, 60)
        Me.btnuserladen.Name = "btnuserladen"
        Me.btnuserladen.Size = New System.Drawing.Size(159, 23)
        Me.btnuserladen.TabIndex = 126
        Me.btnuserladen.Text = "Benutzer laden"
        Me.btnuserladen.UseVisualStyleBackColor = True
        '
        'grpbox1
        '
        Me.grpbox1.Controls.Add(Me.Button1)
        Me.grpbox1.Controls.Add(Me.cbfahrer)
        Me.grpbox1.Location = New System.Drawing.Point(20, 49)
        Me.grpbox1.Name = "grpbox1"
        Me.grpbox1.Size = New System.Drawing.Size(220, 102)
        Me.grpbox1.TabIndex = 127
        Me.grpbox1.TabStop = False
        Me.grpbox1.Text = "Online - Firma"
        '
        'lbleinnahmen
        '
        Me.lbleinnahmen.AutoSize = True
        Me.lbleinnahmen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleinnahmen.ForeColor = System.Drawing.Color.Green
        Me.lbleinnahmen.Location = New System.Drawing.Point(878, 57)
        Me.lbleinnahmen.Name = "lbleinnahmen"
        Me.lbleinnahmen.Size = New System.Drawing.Size(105, 16)
        Me.lbleinnahmen.TabIndex = 128
        Me.lbleinnahmen.Text = "Einnahmen: 0,00"
        '
        'lblausgaben
        '
        Me.lblausgaben.AutoSize = True
        Me.lblausgaben.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblausgaben.ForeColor = System.Drawing.Color.Red
        Me.lblausgaben.Location = New System.Drawing.Point(883, 73)
        Me.lblausgaben.Name = "lblausgaben"
        Me.lblausgaben.Size = New System.Drawing.Size(100, 16)
        Me.lblausgaben.TabIndex = 129
        Me.lblausgaben.Text = "Ausgaben: 0,00"
        '
        'lblkm
        '
        Me.lblkm.AutoSize = True
        Me.lblkm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblkm.Location = New System.Drawing.Point(928, 92)
        Me.lblkm.Name = "lblkm"
        Me.lblkm.Size = New System.Drawing.Size(39, 16)
        Me.lblkm.TabIndex = 130
        Me.lblkm.Text = "km: 0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 131
        Me.Label1.Text = "Benutzer:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblbenutzer)
        Me.GroupBox1.Controls.Add(Me.btnuserladen)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(275, 49)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(180, 102)
        Me.GroupBox1.TabIndex = 132
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Online - Benutzer"
        '
        'lblbenutzer
        '
        Me.lblbenutzer.AutoSize = True
        Me.lblbenutzer.Location = New System.Drawing.Point(64, 29)
        Me.lblbenutzer.Name = "lblbenutzer"
        Me.lblbenutzer.Size = New System.Drawing.Size(0, 13)
        Me.lblbenutzer.TabIndex = 132
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Location = New System.Drawing.Point(484, 51)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox2.TabIndex = 133
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Offline"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(250, 114)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 13)
        Me.Label2.TabIndex = 134
        Me.Label2.Text = "-->"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(461, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 13)
        Me.Label3.TabIndex = 135
        Me.Label3.Text = "-->"
        '
        'btmvorhandenedaten
        '
        Me.btmvorhandenedaten.Location = New System.Drawing.Point(886, 109)
        Me.btmvorhandenedaten.Name = "btmvorhandenedaten"
        Me.btmvorhandenedaten.Size = New System.Drawing.Size(112, 23)
        Me.btmvorhandenedaten.TabIndex = 136
        Me.btmvorhandenedaten.Text = "gespeicherte Daten"
        Me.btmvorhandenedaten.UseVisualStyleBackColor = True
        '
        'uconline
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btmvorhandenedaten)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblkm)
        Me.Controls.Add(Me.lblausgaben)
        Me.Controls.Add(Me.lbleinnahmen)
        Me.Controls.Add(Me.grpbox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label77)
        Me.DoubleBuffered = True
        Me.Name = "uconline"
        Me.Size = New System.Drawing.Size(1024, 710)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpbox1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents cbfahrer As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnuserladen As System.Windows.Forms.Button
    Friend WithEvents grpbox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lbleinnahmen As System.Windows.Forms.Label
    Friend WithEvents lblausgaben As System.Windows.Forms.Label
    Friend WithEvents lblkm As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblbenutzer As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btmvorhandenedaten As System.Windows.Forms.Button
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fahrer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents texte As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewButtonColumn
End Class
