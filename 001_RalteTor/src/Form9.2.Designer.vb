Partial Class Form9
    Inherits System.Windows.Forms.Form

#Region "Vom Windows Form-Designer generierter Code"

    'WICHTIG: Die folgenden Prozeduren (Sub) sind für den Windows Form-Designer erforderlich
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form9))
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(37, 523)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(32, 13)
        Me.Label86.TabIndex = 47
        Me.Label86.Text = "Bank"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(285, 169)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(43, 13)
        Me.Label84.TabIndex = 46
        Me.Label84.Text = "Internet"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(285, 155)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(32, 13)
        Me.Label83.TabIndex = 45
        Me.Label83.Text = "eMail"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(285, 142)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(24, 13)
        Me.Label82.TabIndex = 44
        Me.Label82.Text = "Fax"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(285, 129)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(43, 13)
        Me.Label81.TabIndex = 43
        Me.Label81.Text = "Telefon"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(285, 116)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(31, 13)
        Me.Label80.TabIndex = 42
        Me.Label80.Text = "Land"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(285, 103)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(21, 13)
        Me.Label79.TabIndex = 41
        Me.Label79.Text = "Ort"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(285, 89)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(42, 13)
        Me.Label78.TabIndex = 40
        Me.Label78.Text = "Strasse"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(285, 76)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(35, 13)
        Me.Label77.TabIndex = 39
        Me.Label77.Text = "Name"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(285, 63)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(64, 13)
        Me.Label76.TabIndex = 38
        Me.Label76.Text = "Firmenname"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(37, 120)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 13)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "Absender"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(37, 199)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(67, 13)
        Me.Label40.TabIndex = 37
        Me.Label40.Text = "Deutschland"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(37, 186)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(95, 13)
        Me.Label39.TabIndex = 36
        Me.Label39.Text = "01234 Musterstadt"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(37, 163)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(62, 13)
        Me.Label38.TabIndex = 35
        Me.Label38.Text = "Musterstr. 1"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label37.Location = New System.Drawing.Point(37, 150)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(111, 13)
        Me.Label37.TabIndex = 34
        Me.Label37.Text = "Herr Max Mustermann"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(37, 137)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(61, 13)
        Me.Label21.TabIndex = 33
        Me.Label21.Text = "Musterfirma" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(124, 334)
        Me.Label152.MaximumSize = New System.Drawing.Size(130, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(130, 2665)
        Me.Label152.TabIndex = 75
        Me.Label152.Text = resources.GetString("Label152.Text")
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(38, 523)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(349, 13)
        Me.Label159.TabIndex = 76
        Me.Label159.Text = "_________________________________________________________"
        Me.Label159.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.rahmen_
        Me.PictureBox5.Location = New System.Drawing.Point(32, 528)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(355, 10)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 80
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(441, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(219, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Formularvorschau  Format A4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Logo"
        '
        'cblogo
        '
        Me.cblogo.AutoSize = True
        Me.cblogo.Checked = True
        Me.cblogo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cblogo.Location = New System.Drawing.Point(8, 87)
        Me.cblogo.Name = "cblogo"
        Me.cblogo.Size = New System.Drawing.Size(94, 17)
        Me.cblogo.TabIndex = 1
        Me.cblogo.Text = "wird angezeigt"
        Me.cblogo.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 13)
        Me.Label4.TabIndex = 555
        Me.Label4.Text = "Position linke obere Ecke:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "(alle Maße in mm)"
        '
        'numlogoliobx
        '
        Me.numlogoliobx.Location = New System.Drawing.Point(154, 106)
        Me.numlogoliobx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.numlogoliobx.Name = "numlogoliobx"
        Me.numlogoliobx.Size = New System.Drawing.Size(45, 20)
        Me.numlogoliobx.TabIndex = 2
        Me.numlogoliobx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'numlogolioby
        '
        Me.numlogolioby.Location = New System.Drawing.Point(224, 106)
        Me.numlogolioby.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.numlogolioby.Name = "numlogolioby"
        Me.numlogolioby.Size = New System.Drawing.Size(45, 20)
        Me.numlogolioby.TabIndex = 3
        Me.numlogolioby.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'numlogoreoby
        '
        Me.numlogoreoby.Location = New System.Drawing.Point(224, 126)
        Me.numlogoreoby.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.numlogoreoby.Name = "numlogoreoby"
        Me.numlogoreoby.Size = New System.Drawing.Size(45, 20)
        Me.numlogoreoby.TabIndex = 5
        Me.numlogoreoby.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'numlogoreobx
        '
        Me.numlogoreobx.Location = New System.Drawing.Point(154, 126)
        Me.numlogoreobx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.numlogoreobx.Name = "numlogoreobx"
        Me.numlogoreobx.Size = New System.Drawing.Size(45, 20)
        Me.numlogoreobx.TabIndex = 4
        Me.numlogoreobx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(205, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "x"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 128)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(133, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Größe rechte untere Ecke:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(655, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "0"
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(702, 30)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "0"
        Me.Label10.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(681, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "x"
        Me.Label6.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(449, 30)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(192, 13)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Mausposition auf dem Formular (in mm):"
        Me.Label11.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(741, 678)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(124, 32)
        Me.Button1.TabIndex = 222
        Me.Button1.Text = "Vorlage speichern"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(205, 108)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "x"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(165, 91)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(12, 13)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "x"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(230, 91)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(12, 13)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "y"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(5, 153)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Absenderleiste"
        '
        'cbabsenderleiste
        '
        Me.cbabsenderleiste.AutoSize = True
        Me.cbabsenderleiste.Checked = True
        Me.cbabsenderleiste.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbabsenderleiste.Location = New System.Drawing.Point(8, 169)
        Me.cbabsenderleiste.Name = "cbabsenderleiste"
        Me.cbabsenderleiste.Size = New System.Drawing.Size(94, 17)
        Me.cbabsenderleiste.TabIndex = 6
        Me.cbabsenderleiste.Text = "wird angezeigt"
        Me.cbabsenderleiste.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(208, 189)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 13)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "x"
        '
        'Numabsleistey
        '
        Me.Numabsleistey.Location = New System.Drawing.Point(227, 187)
        Me.Numabsleistey.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabsleistey.Name = "Numabsleistey"
        Me.Numabsleistey.Size = New System.Drawing.Size(45, 20)
        Me.Numabsleistey.TabIndex = 8
        Me.Numabsleistey.Value = New Decimal(New Integer() {70, 0, 0, 0})
        '
        'Numabsleistex
        '
        Me.Numabsleistex.Location = New System.Drawing.Point(157, 187)
        Me.Numabsleistex.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabsleistex.Name = "Numabsleistex"
        Me.Numabsleistex.Size = New System.Drawing.Size(45, 20)
        Me.Numabsleistex.TabIndex = 7
        Me.Numabsleistex.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 189)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 13)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "Position:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(308, 189)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(67, 13)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "Schriftgröße:"
        '
        'Numabsgroesse
        '
        Me.Numabsgroesse.Location = New System.Drawing.Point(379, 187)
        Me.Numabsgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabsgroesse.Name = "Numabsgroesse"
        Me.Numabsgroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabsgroesse.TabIndex = 9
        Me.Numabsgroesse.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(5, 213)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(67, 13)
        Me.Label20.TabIndex = 32
        Me.Label20.Text = "Empfänger"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(5, 233)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 13)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "Firmenname"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(5, 253)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 13)
        Me.Label23.TabIndex = 34
        Me.Label23.Text = "Vorname Nachname"
        '
        'Numfirmagroesse
        '
        Me.Numfirmagroesse.Location = New System.Drawing.Point(379, 231)
        Me.Numfirmagroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numfirmagroesse.Name = "Numfirmagroesse"
        Me.Numfirmagroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numfirmagroesse.TabIndex = 12
        Me.Numfirmagroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(308, 233)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(67, 13)
        Me.Label24.TabIndex = 38
        Me.Label24.Text = "Schriftgröße:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(208, 233)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 13)
        Me.Label25.TabIndex = 37
        Me.Label25.Text = "x"
        '
        'Numfirmay
        '
        Me.Numfirmay.Location = New System.Drawing.Point(227, 231)
        Me.Numfirmay.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numfirmay.Name = "Numfirmay"
        Me.Numfirmay.Size = New System.Drawing.Size(45, 20)
        Me.Numfirmay.TabIndex = 11
        Me.Numfirmay.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numfirmax
        '
        Me.Numfirmax.Location = New System.Drawing.Point(157, 231)
        Me.Numfirmax.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numfirmax.Name = "Numfirmax"
        Me.Numfirmax.Size = New System.Drawing.Size(45, 20)
        Me.Numfirmax.TabIndex = 10
        Me.Numfirmax.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Numnamegroesse
        '
        Me.Numnamegroesse.Location = New System.Drawing.Point(379, 251)
        Me.Numnamegroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numnamegroesse.Name = "Numnamegroesse"
        Me.Numnamegroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numnamegroesse.TabIndex = 15
        Me.Numnamegroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(308, 253)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(67, 13)
        Me.Label26.TabIndex = 43
        Me.Label26.Text = "Schriftgröße:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(208, 253)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 13)
        Me.Label27.TabIndex = 42
        Me.Label27.Text = "x"
        '
        'Numnamey
        '
        Me.Numnamey.Location = New System.Drawing.Point(227, 251)
        Me.Numnamey.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numnamey.Name = "Numnamey"
        Me.Numnamey.Size = New System.Drawing.Size(45, 20)
        Me.Numnamey.TabIndex = 14
        Me.Numnamey.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numnamex
        '
        Me.Numnamex.Location = New System.Drawing.Point(157, 251)
        Me.Numnamex.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numnamex.Name = "Numnamex"
        Me.Numnamex.Size = New System.Drawing.Size(45, 20)
        Me.Numnamex.TabIndex = 13
        Me.Numnamex.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Numstadtgroesse
        '
        Me.Numstadtgroesse.Location = New System.Drawing.Point(379, 291)
        Me.Numstadtgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numstadtgroesse.Name = "Numstadtgroesse"
        Me.Numstadtgroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numstadtgroesse.TabIndex = 21
        Me.Numstadtgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(308, 293)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(67, 13)
        Me.Label28.TabIndex = 55
        Me.Label28.Text = "Schriftgröße:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(208, 293)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(13, 13)
        Me.Label29.TabIndex = 54
        Me.Label29.Text = "x"
        '
        'Numstadty
        '
        Me.Numstadty.Location = New System.Drawing.Point(227, 291)
        Me.Numstadty.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numstadty.Name = "Numstadty"
        Me.Numstadty.Size = New System.Drawing.Size(45, 20)
        Me.Numstadty.TabIndex = 20
        Me.Numstadty.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numstadtx
        '
        Me.Numstadtx.Location = New System.Drawing.Point(157, 291)
        Me.Numstadtx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numstadtx.Name = "Numstadtx"
        Me.Numstadtx.Size = New System.Drawing.Size(45, 20)
        Me.Numstadtx.TabIndex = 19
        Me.Numstadtx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Numstrgroesse
        '
        Me.Numstrgroesse.Location = New System.Drawing.Point(379, 271)
        Me.Numstrgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numstrgroesse.Name = "Numstrgroesse"
        Me.Numstrgroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numstrgroesse.TabIndex = 18
        Me.Numstrgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(308, 273)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(67, 13)
        Me.Label30.TabIndex = 50
        Me.Label30.Text = "Schriftgröße:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(208, 273)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(13, 13)
        Me.Label31.TabIndex = 49
        Me.Label31.Text = "x"
        '
        'Numstry
        '
        Me.Numstry.Location = New System.Drawing.Point(227, 271)
        Me.Numstry.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numstry.Name = "Numstry"
        Me.Numstry.Size = New System.Drawing.Size(45, 20)
        Me.Numstry.TabIndex = 17
        Me.Numstry.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numstrx
        '
        Me.Numstrx.Location = New System.Drawing.Point(157, 271)
        Me.Numstrx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numstrx.Name = "Numstrx"
        Me.Numstrx.Size = New System.Drawing.Size(45, 20)
        Me.Numstrx.TabIndex = 16
        Me.Numstrx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(5, 293)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(58, 13)
        Me.Label32.TabIndex = 46
        Me.Label32.Text = "PLZ  Stadt"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(5, 273)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(81, 13)
        Me.Label33.TabIndex = 45
        Me.Label33.Text = "Strasse + HsNr."
        '
        'Numlandgroesse
        '
        Me.Numlandgroesse.Location = New System.Drawing.Point(379, 311)
        Me.Numlandgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numlandgroesse.Name = "Numlandgroesse"
        Me.Numlandgroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numlandgroesse.TabIndex = 24
        Me.Numlandgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(308, 313)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(67, 13)
        Me.Label34.TabIndex = 61
        Me.Label34.Text = "Schriftgröße:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(208, 313)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(13, 13)
        Me.Label35.TabIndex = 60
        Me.Label35.Text = "x"
        '
        'Numlandy
        '
        Me.Numlandy.Location = New System.Drawing.Point(227, 311)
        Me.Numlandy.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numlandy.Name = "Numlandy"
        Me.Numlandy.Size = New System.Drawing.Size(45, 20)
        Me.Numlandy.TabIndex = 23
        Me.Numlandy.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numlandx
        '
        Me.Numlandx.Location = New System.Drawing.Point(157, 311)
        Me.Numlandx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numlandx.Name = "Numlandx"
        Me.Numlandx.Size = New System.Drawing.Size(45, 20)
        Me.Numlandx.TabIndex = 22
        Me.Numlandx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(5, 313)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(31, 13)
        Me.Label36.TabIndex = 57
        Me.Label36.Text = "Land"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(879, 10)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(109, 13)
        Me.Label41.TabIndex = 63
        Me.Label41.Text = "Absenderangaben"
        '
        'Numabslandgroesse
        '
        Me.Numabslandgroesse.Location = New System.Drawing.Point(1199, 110)
        Me.Numabslandgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabslandgroesse.Name = "Numabslandgroesse"
        Me.Numabslandgroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabslandgroesse.TabIndex = 119
        Me.Numabslandgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(1128, 112)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(67, 13)
        Me.Label42.TabIndex = 92
        Me.Label42.Text = "Schriftgröße:"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(1056, 112)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(13, 13)
        Me.Label43.TabIndex = 91
        Me.Label43.Text = "x"
        '
        'Numabslandy
        '
        Me.Numabslandy.Location = New System.Drawing.Point(1075, 110)
        Me.Numabslandy.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabslandy.Name = "Numabslandy"
        Me.Numabslandy.Size = New System.Drawing.Size(45, 20)
        Me.Numabslandy.TabIndex = 118
        Me.Numabslandy.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabslandx
        '
        Me.Numabslandx.Location = New System.Drawing.Point(1005, 110)
        Me.Numabslandx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabslandx.Name = "Numabslandx"
        Me.Numabslandx.Size = New System.Drawing.Size(45, 20)
        Me.Numabslandx.TabIndex = 117
        Me.Numabslandx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Numabsstadtgroesse
        '
        Me.Numabsstadtgroesse.Location = New System.Drawing.Point(1199, 90)
        Me.Numabsstadtgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabsstadtgroesse.Name = "Numabsstadtgroesse"
        Me.Numabsstadtgroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabsstadtgroesse.TabIndex = 115
        Me.Numabsstadtgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(1128, 92)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(67, 13)
        Me.Label45.TabIndex = 86
        Me.Label45.Text = "Schriftgröße:"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(1056, 92)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(13, 13)
        Me.Label46.TabIndex = 85
        Me.Label46.Text = "x"
        '
        'Numeabsstadty
        '
        Me.Numeabsstadty.Location = New System.Drawing.Point(1075, 90)
        Me.Numeabsstadty.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numeabsstadty.Name = "Numeabsstadty"
        Me.Numeabsstadty.Size = New System.Drawing.Size(45, 20)
        Me.Numeabsstadty.TabIndex = 114
        Me.Numeabsstadty.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numeabsstadtx
        '
        Me.Numeabsstadtx.Location = New System.Drawing.Point(1005, 90)
        Me.Numeabsstadtx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numeabsstadtx.Name = "Numeabsstadtx"
        Me.Numeabsstadtx.Size = New System.Drawing.Size(45, 20)
        Me.Numeabsstadtx.TabIndex = 113
        Me.Numeabsstadtx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Numabsstrgroesse
        '
        Me.Numabsstrgroesse.Location = New System.Drawing.Point(1199, 70)
        Me.Numabsstrgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabsstrgroesse.Name = "Numabsstrgroesse"
        Me.Numabsstrgroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabsstrgroesse.TabIndex = 111
        Me.Numabsstrgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(1128, 72)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(67, 13)
        Me.Label47.TabIndex = 81
        Me.Label47.Text = "Schriftgröße:"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(1056, 72)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(13, 13)
        Me.Label48.TabIndex = 80
        Me.Label48.Text = "x"
        '
        'Numabsstry
        '
        Me.Numabsstry.Location = New System.Drawing.Point(1075, 70)
        Me.Numabsstry.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabsstry.Name = "Numabsstry"
        Me.Numabsstry.Size = New System.Drawing.Size(45, 20)
        Me.Numabsstry.TabIndex = 110
        Me.Numabsstry.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabsstrx
        '
        Me.Numabsstrx.Location = New System.Drawing.Point(1005, 70)
        Me.Numabsstrx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabsstrx.Name = "Numabsstrx"
        Me.Numabsstrx.Size = New System.Drawing.Size(45, 20)
        Me.Numabsstrx.TabIndex = 109
        Me.Numabsstrx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Numabsnamegroesse
        '
        Me.Numabsnamegroesse.Location = New System.Drawing.Point(1199, 50)
        Me.Numabsnamegroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabsnamegroesse.Name = "Numabsnamegroesse"
        Me.Numabsnamegroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabsnamegroesse.TabIndex = 107
        Me.Numabsnamegroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(1128, 52)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(67, 13)
        Me.Label51.TabIndex = 74
        Me.Label51.Text = "Schriftgröße:"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(1056, 52)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(13, 13)
        Me.Label52.TabIndex = 73
        Me.Label52.Text = "x"
        '
        'Numabsnamey
        '
        Me.Numabsnamey.Location = New System.Drawing.Point(1075, 50)
        Me.Numabsnamey.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabsnamey.Name = "Numabsnamey"
        Me.Numabsnamey.Size = New System.Drawing.Size(45, 20)
        Me.Numabsnamey.TabIndex = 106
        Me.Numabsnamey.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabsnamex
        '
        Me.Numabsnamex.Location = New System.Drawing.Point(1005, 50)
        Me.Numabsnamex.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabsnamex.Name = "Numabsnamex"
        Me.Numabsnamex.Size = New System.Drawing.Size(45, 20)
        Me.Numabsnamex.TabIndex = 105
        Me.Numabsnamex.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Numabsfirmagroesse
        '
        Me.Numabsfirmagroesse.Location = New System.Drawing.Point(1199, 30)
        Me.Numabsfirmagroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabsfirmagroesse.Name = "Numabsfirmagroesse"
        Me.Numabsfirmagroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabsfirmagroesse.TabIndex = 103
        Me.Numabsfirmagroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(1128, 32)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(67, 13)
        Me.Label53.TabIndex = 69
        Me.Label53.Text = "Schriftgröße:"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(1056, 32)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(13, 13)
        Me.Label54.TabIndex = 68
        Me.Label54.Text = "x"
        '
        'Numabsfirmay
        '
        Me.Numabsfirmay.Location = New System.Drawing.Point(1075, 30)
        Me.Numabsfirmay.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabsfirmay.Name = "Numabsfirmay"
        Me.Numabsfirmay.Size = New System.Drawing.Size(45, 20)
        Me.Numabsfirmay.TabIndex = 53
        Me.Numabsfirmay.Value = New Decimal(New Integer() {102, 0, 0, 0})
        '
        'Numabsfirmax
        '
        Me.Numabsfirmax.Location = New System.Drawing.Point(1005, 30)
        Me.Numabsfirmax.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabsfirmax.Name = "Numabsfirmax"
        Me.Numabsfirmax.Size = New System.Drawing.Size(45, 20)
        Me.Numabsfirmax.TabIndex = 101
        Me.Numabsfirmax.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(882, 31)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(83, 17)
        Me.CheckBox1.TabIndex = 100
        Me.CheckBox1.Text = "Firmenname"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(882, 51)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox2.TabIndex = 104
        Me.CheckBox2.Text = "Anrede + Name"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Location = New System.Drawing.Point(882, 72)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox3.TabIndex = 108
        Me.CheckBox3.Text = "Strasse + HsNr."
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Location = New System.Drawing.Point(882, 93)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(74, 17)
        Me.CheckBox4.TabIndex = 112
        Me.CheckBox4.Text = "PLZ Stadt"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Location = New System.Drawing.Point(882, 112)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox5.TabIndex = 116
        Me.CheckBox5.Text = "Land"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Location = New System.Drawing.Point(882, 212)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(77, 17)
        Me.CheckBox6.TabIndex = 138
        Me.CheckBox6.Text = "Bankname"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Checked = True
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.Location = New System.Drawing.Point(882, 193)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(99, 17)
        Me.CheckBox7.TabIndex = 134
        Me.CheckBox7.Text = "Internetadresse"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Location = New System.Drawing.Point(882, 172)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(51, 17)
        Me.CheckBox8.TabIndex = 128
        Me.CheckBox8.Text = "eMail"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Location = New System.Drawing.Point(882, 151)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(43, 17)
        Me.CheckBox9.TabIndex = 124
        Me.CheckBox9.Text = "Fax"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Checked = True
        Me.CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10.Location = New System.Drawing.Point(882, 131)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(62, 17)
        Me.CheckBox10.TabIndex = 120
        Me.CheckBox10.Text = "Telefon"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Numabsbankgroesse
        '
        Me.Numabsbankgroesse.Location = New System.Drawing.Point(1199, 210)
        Me.Numabsbankgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabsbankgroesse.Name = "Numabsbankgroesse"
        Me.Numabsbankgroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabsbankgroesse.TabIndex = 141
        Me.Numabsbankgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(1128, 212)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(67, 13)
        Me.Label44.TabIndex = 122
        Me.Label44.Text = "Schriftgröße:"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(1056, 212)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(13, 13)
        Me.Label49.TabIndex = 121
        Me.Label49.Text = "x"
        '
        'Numabsbanky
        '
        Me.Numabsbanky.Location = New System.Drawing.Point(1075, 210)
        Me.Numabsbanky.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabsbanky.Name = "Numabsbanky"
        Me.Numabsbanky.Size = New System.Drawing.Size(45, 20)
        Me.Numabsbanky.TabIndex = 143
        Me.Numabsbanky.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabsbankx
        '
        Me.Numabsbankx.Location = New System.Drawing.Point(1005, 210)
        Me.Numabsbankx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabsbankx.Name = "Numabsbankx"
        Me.Numabsbankx.Size = New System.Drawing.Size(45, 20)
        Me.Numabsbankx.TabIndex = 139
        Me.Numabsbankx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Numabsinternetgroesse
        '
        Me.Numabsinternetgroesse.Location = New System.Drawing.Point(1199, 190)
        Me.Numabsinternetgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabsinternetgroesse.Name = "Numabsinternetgroesse"
        Me.Numabsinternetgroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabsinternetgroesse.TabIndex = 137
        Me.Numabsinternetgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(1128, 192)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(67, 13)
        Me.Label50.TabIndex = 117
        Me.Label50.Text = "Schriftgröße:"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(1056, 192)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(13, 13)
        Me.Label55.TabIndex = 116
        Me.Label55.Text = "x"
        '
        'Numabsinternety
        '
        Me.Numabsinternety.Location = New System.Drawing.Point(1075, 190)
        Me.Numabsinternety.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabsinternety.Name = "Numabsinternety"
        Me.Numabsinternety.Size = New System.Drawing.Size(45, 20)
        Me.Numabsinternety.TabIndex = 136
        Me.Numabsinternety.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabsinternetx
        '
        Me.Numabsinternetx.Location = New System.Drawing.Point(1005, 190)
        Me.Numabsinternetx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabsinternetx.Name = "Numabsinternetx"
        Me.Numabsinternetx.Size = New System.Drawing.Size(45, 20)
        Me.Numabsinternetx.TabIndex = 135
        Me.Numabsinternetx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Numabsemailgroesse
        '
        Me.Numabsemailgroesse.Location = New System.Drawing.Point(1199, 170)
        Me.Numabsemailgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabsemailgroesse.Name = "Numabsemailgroesse"
        Me.Numabsemailgroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabsemailgroesse.TabIndex = 131
        Me.Numabsemailgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(1128, 172)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(67, 13)
        Me.Label56.TabIndex = 112
        Me.Label56.Text = "Schriftgröße:"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(1056, 172)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(13, 13)
        Me.Label57.TabIndex = 111
        Me.Label57.Text = "x"
        '
        'Numabsemaily
        '
        Me.Numabsemaily.Location = New System.Drawing.Point(1075, 170)
        Me.Numabsemaily.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabsemaily.Name = "Numabsemaily"
        Me.Numabsemaily.Size = New System.Drawing.Size(45, 20)
        Me.Numabsemaily.TabIndex = 130
        Me.Numabsemaily.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabsemailx
        '
        Me.Numabsemailx.Location = New System.Drawing.Point(1005, 170)
        Me.Numabsemailx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabsemailx.Name = "Numabsemailx"
        Me.Numabsemailx.Size = New System.Drawing.Size(45, 20)
        Me.Numabsemailx.TabIndex = 129
        Me.Numabsemailx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Numabsfaxgroesse
        '
        Me.Numabsfaxgroesse.Location = New System.Drawing.Point(1199, 150)
        Me.Numabsfaxgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabsfaxgroesse.Name = "Numabsfaxgroesse"
        Me.Numabsfaxgroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabsfaxgroesse.TabIndex = 127
        Me.Numabsfaxgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(1128, 152)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(67, 13)
        Me.Label58.TabIndex = 107
        Me.Label58.Text = "Schriftgröße:"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(1056, 152)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(13, 13)
        Me.Label59.TabIndex = 106
        Me.Label59.Text = "x"
        '
        'Numabsfaxy
        '
        Me.Numabsfaxy.Location = New System.Drawing.Point(1075, 150)
        Me.Numabsfaxy.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabsfaxy.Name = "Numabsfaxy"
        Me.Numabsfaxy.Size = New System.Drawing.Size(45, 20)
        Me.Numabsfaxy.TabIndex = 126
        Me.Numabsfaxy.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabsfaxx
        '
        Me.Numabsfaxx.Location = New System.Drawing.Point(1005, 150)
        Me.Numabsfaxx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabsfaxx.Name = "Numabsfaxx"
        Me.Numabsfaxx.Size = New System.Drawing.Size(45, 20)
        Me.Numabsfaxx.TabIndex = 125
        Me.Numabsfaxx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Numabstelgroesse
        '
        Me.Numabstelgroesse.Location = New System.Drawing.Point(1199, 130)
        Me.Numabstelgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabstelgroesse.Name = "Numabstelgroesse"
        Me.Numabstelgroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabstelgroesse.TabIndex = 123
        Me.Numabstelgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(1128, 132)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(67, 13)
        Me.Label60.TabIndex = 102
        Me.Label60.Text = "Schriftgröße:"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(1056, 132)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(13, 13)
        Me.Label61.TabIndex = 101
        Me.Label61.Text = "x"
        '
        'Numabstely
        '
        Me.Numabstely.Location = New System.Drawing.Point(1075, 130)
        Me.Numabstely.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabstely.Name = "Numabstely"
        Me.Numabstely.Size = New System.Drawing.Size(45, 20)
        Me.Numabstely.TabIndex = 122
        Me.Numabstely.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabstelx
        '
        Me.Numabstelx.Location = New System.Drawing.Point(1005, 130)
        Me.Numabstelx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabstelx.Name = "Numabstelx"
        Me.Numabstelx.Size = New System.Drawing.Size(45, 20)
        Me.Numabstelx.TabIndex = 121
        Me.Numabstelx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Checked = True
        Me.CheckBox11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox11.Location = New System.Drawing.Point(882, 272)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(89, 17)
        Me.CheckBox11.TabIndex = 150
        Me.CheckBox11.Text = "Kontoinhaber"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Checked = True
        Me.CheckBox12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox12.Location = New System.Drawing.Point(882, 391)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox12.TabIndex = 174
        Me.CheckBox12.Text = "Zahlungsbed."
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Checked = True
        Me.CheckBox13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox13.Location = New System.Drawing.Point(882, 370)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(75, 17)
        Me.CheckBox13.TabIndex = 170
        Me.CheckBox13.Text = "Seitenzahl"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Checked = True
        Me.CheckBox14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox14.Location = New System.Drawing.Point(882, 251)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(51, 17)
        Me.CheckBox14.TabIndex = 146
        Me.CheckBox14.Text = "IBAN"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Checked = True
        Me.CheckBox15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox15.Location = New System.Drawing.Point(882, 231)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(52, 17)
        Me.CheckBox15.TabIndex = 142
        Me.CheckBox15.Text = "B.I.C."
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'Numabskundenrgroesse
        '
        Me.Numabskundenrgroesse.Location = New System.Drawing.Point(1199, 270)
        Me.Numabskundenrgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabskundenrgroesse.Name = "Numabskundenrgroesse"
        Me.Numabskundenrgroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabskundenrgroesse.TabIndex = 153
        Me.Numabskundenrgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(1128, 272)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(67, 13)
        Me.Label62.TabIndex = 152
        Me.Label62.Text = "Schriftgröße:"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(1056, 272)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(13, 13)
        Me.Label63.TabIndex = 151
        Me.Label63.Text = "x"
        '
        'Numabskundenry
        '
        Me.Numabskundenry.Location = New System.Drawing.Point(1075, 270)
        Me.Numabskundenry.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabskundenry.Name = "Numabskundenry"
        Me.Numabskundenry.Size = New System.Drawing.Size(45, 20)
        Me.Numabskundenry.TabIndex = 152
        Me.Numabskundenry.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabskundenrx
        '
        Me.Numabskundenrx.Location = New System.Drawing.Point(1005, 270)
        Me.Numabskundenrx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabskundenrx.Name = "Numabskundenrx"
        Me.Numabskundenrx.Size = New System.Drawing.Size(45, 20)
        Me.Numabskundenrx.TabIndex = 151
        Me.Numabskundenrx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Numabsbicgroesse
        '
        Me.Numabsbicgroesse.Location = New System.Drawing.Point(1199, 388)
        Me.Numabsbicgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabsbicgroesse.Name = "Numabsbicgroesse"
        Me.Numabsbicgroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabsbicgroesse.TabIndex = 177
        Me.Numabsbicgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(1128, 390)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(67, 13)
        Me.Label64.TabIndex = 147
        Me.Label64.Text = "Schriftgröße:"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(1056, 390)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(13, 13)
        Me.Label65.TabIndex = 146
        Me.Label65.Text = "x"
        '
        'Numabsbicy
        '
        Me.Numabsbicy.Location = New System.Drawing.Point(1075, 388)
        Me.Numabsbicy.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabsbicy.Name = "Numabsbicy"
        Me.Numabsbicy.Size = New System.Drawing.Size(45, 20)
        Me.Numabsbicy.TabIndex = 176
        Me.Numabsbicy.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabsbicx
        '
        Me.Numabsbicx.Location = New System.Drawing.Point(1005, 388)
        Me.Numabsbicx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabsbicx.Name = "Numabsbicx"
        Me.Numabsbicx.Size = New System.Drawing.Size(45, 20)
        Me.Numabsbicx.TabIndex = 175
        Me.Numabsbicx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Numabsibangroesse
        '
        Me.Numabsibangroesse.Location = New System.Drawing.Point(1199, 368)
        Me.Numabsibangroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabsibangroesse.Name = "Numabsibangroesse"
        Me.Numabsibangroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabsibangroesse.TabIndex = 173
        Me.Numabsibangroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(1128, 370)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(67, 13)
        Me.Label66.TabIndex = 142
        Me.Label66.Text = "Schriftgröße:"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(1056, 370)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(13, 13)
        Me.Label67.TabIndex = 141
        Me.Label67.Text = "x"
        '
        'Numabsibany
        '
        Me.Numabsibany.Location = New System.Drawing.Point(1075, 368)
        Me.Numabsibany.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabsibany.Name = "Numabsibany"
        Me.Numabsibany.Size = New System.Drawing.Size(45, 20)
        Me.Numabsibany.TabIndex = 172
        Me.Numabsibany.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabsibanx
        '
        Me.Numabsibanx.Location = New System.Drawing.Point(1005, 368)
        Me.Numabsibanx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabsibanx.Name = "Numabsibanx"
        Me.Numabsibanx.Size = New System.Drawing.Size(45, 20)
        Me.Numabsibanx.TabIndex = 171
        Me.Numabsibanx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Numabskontogroesse
        '
        Me.Numabskontogroesse.Location = New System.Drawing.Point(1199, 250)
        Me.Numabskontogroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabskontogroesse.Name = "Numabskontogroesse"
        Me.Numabskontogroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabskontogroesse.TabIndex = 149
        Me.Numabskontogroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(1128, 252)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(67, 13)
        Me.Label68.TabIndex = 137
        Me.Label68.Text = "Schriftgröße:"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(1056, 252)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(13, 13)
        Me.Label69.TabIndex = 136
        Me.Label69.Text = "x"
        '
        'Numabskontoy
        '
        Me.Numabskontoy.Location = New System.Drawing.Point(1075, 250)
        Me.Numabskontoy.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabskontoy.Name = "Numabskontoy"
        Me.Numabskontoy.Size = New System.Drawing.Size(45, 20)
        Me.Numabskontoy.TabIndex = 148
        Me.Numabskontoy.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabskontox
        '
        Me.Numabskontox.Location = New System.Drawing.Point(1005, 250)
        Me.Numabskontox.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabskontox.Name = "Numabskontox"
        Me.Numabskontox.Size = New System.Drawing.Size(45, 20)
        Me.Numabskontox.TabIndex = 147
        Me.Numabskontox.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Numabsblzgroesse
        '
        Me.Numabsblzgroesse.Location = New System.Drawing.Point(1199, 230)
        Me.Numabsblzgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabsblzgroesse.Name = "Numabsblzgroesse"
        Me.Numabsblzgroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabsblzgroesse.TabIndex = 145
        Me.Numabsblzgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(1128, 232)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(67, 13)
        Me.Label70.TabIndex = 132
        Me.Label70.Text = "Schriftgröße:"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(1056, 232)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(13, 13)
        Me.Label71.TabIndex = 131
        Me.Label71.Text = "x"
        '
        'Numabsblzy
        '
        Me.Numabsblzy.Location = New System.Drawing.Point(1075, 230)
        Me.Numabsblzy.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabsblzy.Name = "Numabsblzy"
        Me.Numabsblzy.Size = New System.Drawing.Size(45, 20)
        Me.Numabsblzy.TabIndex = 144
        Me.Numabsblzy.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabsblzx
        '
        Me.Numabsblzx.Location = New System.Drawing.Point(1005, 230)
        Me.Numabsblzx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabsblzx.Name = "Numabsblzx"
        Me.Numabsblzx.Size = New System.Drawing.Size(45, 20)
        Me.Numabsblzx.TabIndex = 143
        Me.Numabsblzx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Checked = True
        Me.CheckBox16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox16.Location = New System.Drawing.Point(882, 292)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(57, 17)
        Me.CheckBox16.TabIndex = 154
        Me.CheckBox16.Text = "Datum"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'Numabsdatumgroesse
        '
        Me.Numabsdatumgroesse.Location = New System.Drawing.Point(1199, 290)
        Me.Numabsdatumgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabsdatumgroesse.Name = "Numabsdatumgroesse"
        Me.Numabsdatumgroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabsdatumgroesse.TabIndex = 157
        Me.Numabsdatumgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(1128, 292)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(67, 13)
        Me.Label72.TabIndex = 162
        Me.Label72.Text = "Schriftgröße:"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(1056, 292)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(13, 13)
        Me.Label73.TabIndex = 161
        Me.Label73.Text = "x"
        '
        'Numabsdatumy
        '
        Me.Numabsdatumy.Location = New System.Drawing.Point(1075, 290)
        Me.Numabsdatumy.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabsdatumy.Name = "Numabsdatumy"
        Me.Numabsdatumy.Size = New System.Drawing.Size(45, 20)
        Me.Numabsdatumy.TabIndex = 156
        Me.Numabsdatumy.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabsdatumx
        '
        Me.Numabsdatumx.Location = New System.Drawing.Point(1005, 290)
        Me.Numabsdatumx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabsdatumx.Name = "Numabsdatumx"
        Me.Numabsdatumx.Size = New System.Drawing.Size(45, 20)
        Me.Numabsdatumx.TabIndex = 155
        Me.Numabsdatumx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Checked = True
        Me.CheckBox17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox17.Location = New System.Drawing.Point(882, 312)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(118, 17)
        Me.CheckBox17.TabIndex = 158
        Me.CheckBox17.Text = "Rechnungsnummer"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'Numabsrgnrgroesse
        '
        Me.Numabsrgnrgroesse.Location = New System.Drawing.Point(1199, 310)
        Me.Numabsrgnrgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabsrgnrgroesse.Name = "Numabsrgnrgroesse"
        Me.Numabsrgnrgroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabsrgnrgroesse.TabIndex = 161
        Me.Numabsrgnrgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(1128, 312)
        Me.Label74.Name = "Label74"
    End Sub

#End Region
End Class
