Partial Class Form9
    Inherits System.Windows.Forms.Form

    'Wichtig: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label166.Size = New System.Drawing.Size(55,13)
        Me.Label166.TabIndex = 620
        Me.Label166.Text = "von oben:"
        Me.cbextralinie1.AutoSize = true
        Me.cbextralinie1.Location = New System.Drawing.Point(8,809)
        Me.cbextralinie1.Name = "cbextralinie1"
        Me.cbextralinie1.Size = New System.Drawing.Size(81,17)
        Me.cbextralinie1.TabIndex = 618
        Me.cbextralinie1.Text = "extra Line 1"
        Me.cbextralinie1.UseVisualStyleBackColor = true
        Me.numextraliniedicke1.Location = New System.Drawing.Point(380,808)
        Me.numextraliniedicke1.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.numextraliniedicke1.Name = "numextraliniedicke1"
        Me.numextraliniedicke1.Size = New System.Drawing.Size(45,20)
        Me.numextraliniedicke1.TabIndex = 621
        Me.numextraliniedicke1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Label167.AutoSize = true
        Me.Label167.Location = New System.Drawing.Point(326,810)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(38,13)
        Me.Label167.TabIndex = 622
        Me.Label167.Text = "Dicke:"
        Me.numextraliniedicke2.Location = New System.Drawing.Point(380,831)
        Me.numextraliniedicke2.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.numextraliniedicke2.Name = "numextraliniedicke2"
        Me.numextraliniedicke2.Size = New System.Drawing.Size(45,20)
        Me.numextraliniedicke2.TabIndex = 626
        Me.numextraliniedicke2.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Label168.AutoSize = true
        Me.Label168.Location = New System.Drawing.Point(326,833)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(38,13)
        Me.Label168.TabIndex = 627
        Me.Label168.Text = "Dicke:"
        Me.numextralinievonoben2.Location = New System.Drawing.Point(250,831)
        Me.numextralinievonoben2.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.numextralinievonoben2.Name = "numextralinievonoben2"
        Me.numextralinievonoben2.Size = New System.Drawing.Size(45,20)
        Me.numextralinievonoben2.TabIndex = 624
        Me.numextralinievonoben2.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Label169.AutoSize = true
        Me.Label169.Location = New System.Drawing.Point(187,833)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(55,13)
        Me.Label169.TabIndex = 625
        Me.Label169.Text = "von oben:"
        Me.cbextralinie2.AutoSize = true
        Me.cbextralinie2.Location = New System.Drawing.Point(8,832)
        Me.cbextralinie2.Name = "cbextralinie2"
        Me.cbextralinie2.Size = New System.Drawing.Size(81,17)
        Me.cbextralinie2.TabIndex = 623
        Me.cbextralinie2.Text = "extra Line 2"
        Me.cbextralinie2.UseVisualStyleBackColor = true
        Me.numextraliniedicke3.Location = New System.Drawing.Point(380,853)
        Me.numextraliniedicke3.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.numextraliniedicke3.Name = "numextraliniedicke3"
        Me.numextraliniedicke3.Size = New System.Drawing.Size(45,20)
        Me.numextraliniedicke3.TabIndex = 631
        Me.numextraliniedicke3.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Label170.AutoSize = true
        Me.Label170.Location = New System.Drawing.Point(326,855)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(38,13)
        Me.Label170.TabIndex = 632
        Me.Label170.Text = "Dicke:"
        Me.numextralinievonoben3.Location = New System.Drawing.Point(250,853)
        Me.numextralinievonoben3.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.numextralinievonoben3.Name = "numextralinievonoben3"
        Me.numextralinievonoben3.Size = New System.Drawing.Size(45,20)
        Me.numextralinievonoben3.TabIndex = 629
        Me.numextralinievonoben3.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Label171.AutoSize = true
        Me.Label171.Location = New System.Drawing.Point(187,855)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(55,13)
        Me.Label171.TabIndex = 630
        Me.Label171.Text = "von oben:"
        Me.cbextralinie3.AutoSize = true
        Me.cbextralinie3.Location = New System.Drawing.Point(8,854)
        Me.cbextralinie3.Name = "cbextralinie3"
        Me.cbextralinie3.Size = New System.Drawing.Size(81,17)
        Me.cbextralinie3.TabIndex = 628
        Me.cbextralinie3.Text = "extra Line 3"
        Me.cbextralinie3.UseVisualStyleBackColor = true
        Me.numextraliniedicke4.Location = New System.Drawing.Point(380,876)
        Me.numextraliniedicke4.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.numextraliniedicke4.Name = "numextraliniedicke4"
        Me.numextraliniedicke4.Size = New System.Drawing.Size(45,20)
        Me.numextraliniedicke4.TabIndex = 636
        Me.numextraliniedicke4.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Label172.AutoSize = true
        Me.Label172.Location = New System.Drawing.Point(326,878)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(38,13)
        Me.Label172.TabIndex = 637
        Me.Label172.Text = "Dicke:"
        Me.numextralinievonoben4.Location = New System.Drawing.Point(250,876)
        Me.numextralinievonoben4.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.numextralinievonoben4.Name = "numextralinievonoben4"
        Me.numextralinievonoben4.Size = New System.Drawing.Size(45,20)
        Me.numextralinievonoben4.TabIndex = 634
        Me.numextralinievonoben4.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Label173.AutoSize = true
        Me.Label173.Location = New System.Drawing.Point(187,878)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(55,13)
        Me.Label173.TabIndex = 635
        Me.Label173.Text = "von oben:"
        Me.cbextralinie4.AutoSize = true
        Me.cbextralinie4.Location = New System.Drawing.Point(8,877)
        Me.cbextralinie4.Name = "cbextralinie4"
        Me.cbextralinie4.Size = New System.Drawing.Size(81,17)
        Me.cbextralinie4.TabIndex = 633
        Me.cbextralinie4.Text = "extra Line 4"
        Me.cbextralinie4.UseVisualStyleBackColor = true
        Me.numgesamtbruttounterstreichendicke.Location = New System.Drawing.Point(380,899)
        Me.numgesamtbruttounterstreichendicke.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.numgesamtbruttounterstreichendicke.Name = "numgesamtbruttounterstreichendicke"
        Me.numgesamtbruttounterstreichendicke.Size = New System.Drawing.Size(45,20)
        Me.numgesamtbruttounterstreichendicke.TabIndex = 641
        Me.numgesamtbruttounterstreichendicke.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Label174.AutoSize = true
        Me.Label174.Location = New System.Drawing.Point(326,901)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(38,13)
        Me.Label174.TabIndex = 642
        Me.Label174.Text = "Dicke:"
        Me.cbgesamtbruttounterstrichen.AutoSize = true
        Me.cbgesamtbruttounterstrichen.Location = New System.Drawing.Point(8,900)
        Me.cbgesamtbruttounterstrichen.Name = "cbgesamtbruttounterstrichen"
        Me.cbgesamtbruttounterstrichen.Size = New System.Drawing.Size(153,17)
        Me.cbgesamtbruttounterstrichen.TabIndex = 638
        Me.cbgesamtbruttounterstrichen.Text = "Gesamtbrutto unterstrichen"
        Me.cbgesamtbruttounterstrichen.UseVisualStyleBackColor = true
        Me.Label176.AutoSize = true
        Me.Label176.Location = New System.Drawing.Point(190,17)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(171,26)
        Me.Label176.TabIndex = 643
        Me.Label176.Text = "Breite" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(für Artikel und Artikelbeschreibung"
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Info
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.Label177)
        Me.GroupBox3.Location = New System.Drawing.Point(734,721)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(140,120)
        Me.GroupBox3.TabIndex = 644
        Me.GroupBox3.TabStop = false
        Me.GroupBox3.Text = "Wortersetzungen"
        Me.Button5.Location = New System.Drawing.Point(12,86)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(119,23)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "Wörterbuch"
        Me.Button5.UseVisualStyleBackColor = true
        Me.Label177.AutoSize = true
        Me.Label177.Location = New System.Drawing.Point(4,23)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(133,52)
        Me.Label177.TabIndex = 0
        Me.Label177.Text = "Hier können Sie bestimmte"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Begriffe wie z.B. ""Betrag"""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"durch eigene Wörter"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ersetzen."
        Me.kategoriegroesse.Location = New System.Drawing.Point(1199,735)
        Me.kategoriegroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.kategoriegroesse.Name = "kategoriegroesse"
        Me.kategoriegroesse.Size = New System.Drawing.Size(45,20)
        Me.kategoriegroesse.TabIndex = 648
        Me.kategoriegroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        Me.Label178.AutoSize = true
        Me.Label178.Location = New System.Drawing.Point(1128,737)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(67,13)
        Me.Label178.TabIndex = 650
        Me.Label178.Text = "Schriftgröße:"
        Me.kategoriex.Location = New System.Drawing.Point(1005,736)
        Me.kategoriex.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.kategoriex.Name = "kategoriex"
        Me.kategoriex.Size = New System.Drawing.Size(45,20)
        Me.kategoriex.TabIndex = 646
        Me.kategoriex.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.CheckBox27.AutoSize = true
        Me.CheckBox27.Location = New System.Drawing.Point(882,738)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(71,17)
        Me.CheckBox27.TabIndex = 645
        Me.CheckBox27.Text = "Kategorie"
        Me.CheckBox27.UseVisualStyleBackColor = true
        Me.artnrgroesse.Location = New System.Drawing.Point(1199,715)
        Me.artnrgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.artnrgroesse.Name = "artnrgroesse"
        Me.artnrgroesse.Size = New System.Drawing.Size(45,20)
        Me.artnrgroesse.TabIndex = 653
        Me.artnrgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        Me.Label179.AutoSize = true
        Me.Label179.Location = New System.Drawing.Point(1128,717)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(67,13)
        Me.Label179.TabIndex = 654
        Me.Label179.Text = "Schriftgröße:"
        Me.artnrx.Location = New System.Drawing.Point(1005,716)
        Me.artnrx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.artnrx.Name = "artnrx"
        Me.artnrx.Size = New System.Drawing.Size(45,20)
        Me.artnrx.TabIndex = 652
        Me.artnrx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.CheckBox33.AutoSize = true
        Me.CheckBox33.Location = New System.Drawing.Point(882,718)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(92,17)
        Me.CheckBox33.TabIndex = 651
        Me.CheckBox33.Text = "Artikelnummer"
        Me.CheckBox33.UseVisualStyleBackColor = true
        Me.cbdynamic.AutoSize = true
        Me.cbdynamic.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cbdynamic.Location = New System.Drawing.Point(6,19)
        Me.cbdynamic.Name = "cbdynamic"
        Me.cbdynamic.Size = New System.Drawing.Size(124,17)
        Me.cbdynamic.TabIndex = 656
        Me.cbdynamic.Text = "Dynamisches Layout"
        Me.cbdynamic.UseVisualStyleBackColor = false
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox4.Controls.Add(Me.cbdynamic)
        Me.GroupBox4.Controls.Add(Me.cbArtikeldatenbeschreibung)
        Me.GroupBox4.Controls.Add(Me.numzeilenabstandx)
        Me.GroupBox4.Controls.Add(Me.Label153)
        Me.GroupBox4.Controls.Add(Me.cbartikeldaten)
        Me.GroupBox4.Controls.Add(Me.Label154)
        Me.GroupBox4.Controls.Add(Me.Label157)
        Me.GroupBox4.Controls.Add(Me.numanzahlartikelx)
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.Numrgdaten)
        Me.GroupBox4.Controls.Add(Me.Label116)
        Me.GroupBox4.Controls.Add(Me.numartikelbeschreibungrandy)
        Me.GroupBox4.Controls.Add(Me.Label176)
        Me.GroupBox4.Controls.Add(Me.artikeldatengroesse)
        Me.GroupBox4.Controls.Add(Me.artikelbeschreibunggroesse)
        Me.GroupBox4.Controls.Add(Me.Label155)
        Me.GroupBox4.Controls.Add(Me.numrgdatenrand)
        Me.GroupBox4.Controls.Add(Me.Label151)
        Me.GroupBox4.Controls.Add(Me.Label156)
        Me.GroupBox4.Location = New System.Drawing.Point(882,536)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(366,177)
        Me.GroupBox4.TabIndex = 657
        Me.GroupBox4.TabStop = false
        Me.GroupBox4.Text = "Layout der Rechnungszeilen"
        Me.mitarbeitergroesse.Location = New System.Drawing.Point(1199,508)
        Me.mitarbeitergroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.mitarbeitergroesse.Name = "mitarbeitergroesse"
        Me.mitarbeitergroesse.Size = New System.Drawing.Size(45,20)
        Me.mitarbeitergroesse.TabIndex = 661
        Me.mitarbeitergroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        Me.Label183.AutoSize = true
        Me.Label183.Location = New System.Drawing.Point(1128,510)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(67,13)
        Me.Label183.TabIndex = 663
        Me.Label183.Text = "Schriftgröße:"
        Me.Label184.AutoSize = true
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label184.Location = New System.Drawing.Point(1056,510)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(13,13)
        Me.Label184.TabIndex = 662
        Me.Label184.Text = "x"
        Me.nummitarbeitery.Location = New System.Drawing.Point(1075,508)
        Me.nummitarbeitery.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.nummitarbeitery.Name = "nummitarbeitery"
        Me.nummitarbeitery.Size = New System.Drawing.Size(45,20)
        Me.nummitarbeitery.TabIndex = 660
        Me.nummitarbeitery.Value = New Decimal(New Integer() {80, 0, 0, 0})
        Me.nummitarbeiterx.Location = New System.Drawing.Point(1005,508)
        Me.nummitarbeiterx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.nummitarbeiterx.Name = "nummitarbeiterx"
        Me.nummitarbeiterx.Size = New System.Drawing.Size(45,20)
        Me.nummitarbeiterx.TabIndex = 659
        Me.nummitarbeiterx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.CheckBox34.AutoSize = true
        Me.CheckBox34.Location = New System.Drawing.Point(882,510)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(75,17)
        Me.CheckBox34.TabIndex = 658
        Me.CheckBox34.Text = "Mitarbeiter"
        Me.CheckBox34.UseVisualStyleBackColor = true
        Me.numempfaengermobilgroesse.Location = New System.Drawing.Point(379,351)
        Me.numempfaengermobilgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numempfaengermobilgroesse.Name = "numempfaengermobilgroesse"
        Me.numempfaengermobilgroesse.Size = New System.Drawing.Size(45,20)
        Me.numempfaengermobilgroesse.TabIndex = 669
        Me.numempfaengermobilgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        Me.Label185.AutoSize = true
        Me.Label185.Location = New System.Drawing.Point(308,353)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(67,13)
        Me.Label185.TabIndex = 675
        Me.Label185.Text = "Schriftgröße:"
        Me.Label186.AutoSize = true
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label186.Location = New System.Drawing.Point(208,353)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(13,13)
        Me.Label186.TabIndex = 674
        Me.Label186.Text = "x"
        Me.numempfaengermobily.Location = New System.Drawing.Point(227,351)
        Me.numempfaengermobily.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.numempfaengermobily.Name = "numempfaengermobily"
        Me.numempfaengermobily.Size = New System.Drawing.Size(45,20)
        Me.numempfaengermobily.TabIndex = 668
        Me.numempfaengermobily.Value = New Decimal(New Integer() {80, 0, 0, 0})
        Me.numempfaengermobilx.Location = New System.Drawing.Point(157,351)
        Me.numempfaengermobilx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.numempfaengermobilx.Name = "numempfaengermobilx"
        Me.numempfaengermobilx.Size = New System.Drawing.Size(45,20)
        Me.numempfaengermobilx.TabIndex = 667
        Me.numempfaengermobilx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numempfaengertelefongroesse.Location = New System.Drawing.Point(379,331)
        Me.numempfaengertelefongroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numempfaengertelefongroesse.Name = "numempfaengertelefongroesse"
        Me.numempfaengertelefongroesse.Size = New System.Drawing.Size(45,20)
        Me.numempfaengertelefongroesse.TabIndex = 666
        Me.numempfaengertelefongroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        Me.Label188.AutoSize = true
        Me.Label188.Location = New System.Drawing.Point(308,333)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(67,13)
        Me.Label188.TabIndex = 672
        Me.Label188.Text = "Schriftgröße:"
        Me.Label189.AutoSize = true
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label189.Location = New System.Drawing.Point(208,333)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(13,13)
        Me.Label189.TabIndex = 671
        Me.Label189.Text = "x"
        Me.numempfaengertelefony.Location = New System.Drawing.Point(227,331)
        Me.numempfaengertelefony.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.numempfaengertelefony.Name = "numempfaengertelefony"
        Me.numempfaengertelefony.Size = New System.Drawing.Size(45,20)
        Me.numempfaengertelefony.TabIndex = 665
        Me.numempfaengertelefony.Value = New Decimal(New Integer() {80, 0, 0, 0})
        Me.numempfaengertelefonx.Location = New System.Drawing.Point(157,331)
        Me.numempfaengertelefonx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.numempfaengertelefonx.Name = "numempfaengertelefonx"
        Me.numempfaengertelefonx.Size = New System.Drawing.Size(45,20)
        Me.numempfaengertelefonx.TabIndex = 664
        Me.numempfaengertelefonx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.CheckBox35.AutoSize = true
        Me.CheckBox35.Location = New System.Drawing.Point(7,333)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(62,17)
        Me.CheckBox35.TabIndex = 676
        Me.CheckBox35.Text = "Telefon"
        Me.CheckBox35.UseVisualStyleBackColor = true
        Me.CheckBox36.AutoSize = true
        Me.CheckBox36.Location = New System.Drawing.Point(7,352)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(51,17)
        Me.CheckBox36.TabIndex = 677
        Me.CheckBox36.Text = "Mobil"
        Me.CheckBox36.UseVisualStyleBackColor = true
        Me.Numlochy.Location = New System.Drawing.Point(250,740)
        Me.Numlochy.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numlochy.Name = "Numlochy"
        Me.Numlochy.Size = New System.Drawing.Size(45,20)
        Me.Numlochy.TabIndex = 681
        Me.Numlochy.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Numlochx.Location = New System.Drawing.Point(136,740)
        Me.Numlochx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numlochx.Name = "Numlochx"
        Me.Numlochx.Size = New System.Drawing.Size(38,20)
        Me.Numlochx.TabIndex = 680
        Me.Numlochx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Label187.AutoSize = true
        Me.Label187.Location = New System.Drawing.Point(186,742)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(55,13)
        Me.Label187.TabIndex = 682
        Me.Label187.Text = "von oben:"
        Me.Label190.AutoSize = true
        Me.Label190.Location = New System.Drawing.Point(84,742)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(52,13)
        Me.Label190.TabIndex = 678
        Me.Label190.Text = "von links:"
        Me.cbloch.AutoSize = true
        Me.cbloch.Location = New System.Drawing.Point(8,741)
        Me.cbloch.Name = "cbloch"
        Me.cbloch.Size = New System.Drawing.Size(82,17)
        Me.cbloch.TabIndex = 679
        Me.cbloch.Text = "Lochmarke:"
        Me.cbloch.UseVisualStyleBackColor = true
        Me.Label192.AutoSize = true
        Me.Label192.Location = New System.Drawing.Point(1128,899)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(67,13)
        Me.Label192.TabIndex = 686
        Me.Label192.Text = "Schriftgröße:"
        Me.einzelpreisgroesse.Location = New System.Drawing.Point(1199,896)
        Me.einzelpreisgroesse.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.einzelpreisgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.einzelpreisgroesse.Name = "einzelpreisgroesse"
        Me.einzelpreisgroesse.Size = New System.Drawing.Size(45,20)
        Me.einzelpreisgroesse.TabIndex = 685
        Me.einzelpreisgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        Me.numeinzelpreisx.Location = New System.Drawing.Point(1005,897)
        Me.numeinzelpreisx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.numeinzelpreisx.Name = "numeinzelpreisx"
        Me.numeinzelpreisx.Size = New System.Drawing.Size(45,20)
        Me.numeinzelpreisx.TabIndex = 684
        Me.numeinzelpreisx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.cbeinzelpreis.AutoSize = true
        Me.cbeinzelpreis.Location = New System.Drawing.Point(881,897)
        Me.cbeinzelpreis.Name = "cbeinzelpreis"
        Me.cbeinzelpreis.Size = New System.Drawing.Size(108,17)
        Me.cbeinzelpreis.TabIndex = 683
        Me.cbeinzelpreis.Text = "Einzelpreis (Zeile)"
        Me.cbeinzelpreis.UseVisualStyleBackColor = true
        Me.numgesamtbetragvonlinks.Location = New System.Drawing.Point(250,920)
        Me.numgesamtbetragvonlinks.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.numgesamtbetragvonlinks.Name = "numgesamtbetragvonlinks"
        Me.numgesamtbetragvonlinks.Size = New System.Drawing.Size(46,20)
        Me.numgesamtbetragvonlinks.TabIndex = 689
        Me.numgesamtbetragvonlinks.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Label194.AutoSize = true
        Me.Label194.Location = New System.Drawing.Point(5,922)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(216,13)
        Me.Label194.TabIndex = 687
        Me.Label194.Text = "Zusammenfassung(Gesamtbetrag) von links:"
        Me.Label175.AutoSize = true
        Me.Label175.BackColor = System.Drawing.Color.DarkOrange
        Me.Label175.Location = New System.Drawing.Point(448,649)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(268,26)
        Me.Label175.TabIndex = 690
        Me.Label175.Text = "Die beste Druckvorschau erhalten Sie, indem Sie einen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"bereits vorhandenen Auftrag anschauen!"
        Me.numproduktbildx.Location = New System.Drawing.Point(1006,917)
        Me.numproduktbildx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.numproduktbildx.Name = "numproduktbildx"
        Me.numproduktbildx.Size = New System.Drawing.Size(45,20)
        Me.numproduktbildx.TabIndex = 692
        Me.numproduktbildx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.cbproduktbild.AutoSize = true
        Me.cbproduktbild.Location = New System.Drawing.Point(882,917)
        Me.cbproduktbild.Name = "cbproduktbild"
        Me.cbproduktbild.Size = New System.Drawing.Size(125,17)
        Me.cbproduktbild.TabIndex = 691
        Me.cbproduktbild.Text = "Produktbild anzeigen"
        Me.ToolTip1.SetToolTip(Me.cbproduktbild,"Produktbilder können nur angezeigt werden, wenn auch das dynamische Layout aktiv"& _ 
        "iert ist.")
        Me.cbproduktbild.UseVisualStyleBackColor = true
        Me.Label195.AutoSize = true
        Me.Label195.Location = New System.Drawing.Point(1128,919)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(54,13)
        Me.Label195.TabIndex = 694
        Me.Label195.Text = "Bildgröße:"
        Me.produktbildgroesse.Location = New System.Drawing.Point(1199,916)
        Me.produktbildgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.produktbildgroesse.Name = "produktbildgroesse"
        Me.produktbildgroesse.Size = New System.Drawing.Size(45,20)
        Me.produktbildgroesse.TabIndex = 693
        Me.produktbildgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        Me.PictureBox1.Image = My.Resources.Resources.folder_delete_256
        Me.PictureBox1.Location = New System.Drawing.Point(359,47)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(116,100)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = false
        Me.CheckBox_Empfaenger_VAT.AutoSize = true
        Me.CheckBox_Empfaenger_VAT.Location = New System.Drawing.Point(7,372)
        Me.CheckBox_Empfaenger_VAT.Name = "CheckBox_Empfaenger_VAT"
        Me.CheckBox_Empfaenger_VAT.Size = New System.Drawing.Size(47,17)
        Me.CheckBox_Empfaenger_VAT.TabIndex = 700
        Me.CheckBox_Empfaenger_VAT.Text = "VAT"
        Me.CheckBox_Empfaenger_VAT.UseVisualStyleBackColor = true
        Me.numempfaengervatgroesse.Location = New System.Drawing.Point(379,371)
        Me.numempfaengervatgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numempfaengervatgroesse.Name = "numempfaengervatgroesse"
        Me.numempfaengervatgroesse.Size = New System.Drawing.Size(45,20)
        Me.numempfaengervatgroesse.TabIndex = 697
        Me.numempfaengervatgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        Me.Label196.AutoSize = true
        Me.Label196.Location = New System.Drawing.Point(308,373)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(67,13)
        Me.Label196.TabIndex = 699
        Me.Label196.Text = "Schriftgröße:"
        Me.Label197.AutoSize = true
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label197.Location = New System.Drawing.Point(208,373)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(13,13)
        Me.Label197.TabIndex = 698
        Me.Label197.Text = "x"
        Me.numempfaengervaty.Location = New System.Drawing.Point(227,371)
        Me.numempfaengervaty.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.numempfaengervaty.Name = "numempfaengervaty"
        Me.numempfaengervaty.Size = New System.Drawing.Size(45,20)
        Me.numempfaengervaty.TabIndex = 696
        Me.numempfaengervaty.Value = New Decimal(New Integer() {80, 0, 0, 0})
        Me.numempfaengervatx.Location = New System.Drawing.Point(157,371)
        Me.numempfaengervatx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.numempfaengervatx.Name = "numempfaengervatx"
        Me.numempfaengervatx.Size = New System.Drawing.Size(45,20)
        Me.numempfaengervatx.TabIndex = 695
        Me.numempfaengervatx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Label_empfaenger_vat.AutoSize = true
        Me.Label_empfaenger_vat.Location = New System.Drawing.Point(172,186)
        Me.Label_empfaenger_vat.Name = "Label_empfaenger_vat"
        Me.Label_empfaenger_vat.Size = New System.Drawing.Size(88,13)
        Me.Label_empfaenger_vat.TabIndex = 97
        Me.Label_empfaenger_vat.Text = "VAT_123456789"
        'Form9
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96!, 96!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = true
        Me.ClientSize = New System.Drawing.Size(1271, 947)
        Me.Controls.Add(Me.CheckBox_Empfaenger_VAT)
        Me.Controls.Add(Me.numempfaengervatgroesse)
        Me.Controls.Add(Me.Label196)
        Me.Controls.Add(Me.Label197)
        Me.Controls.Add(Me.numempfaengervaty)
        Me.Controls.Add(Me.numempfaengervatx)
        Me.Controls.Add(Me.Label195)
        Me.Controls.Add(Me.produktbildgroesse)
        Me.Controls.Add(Me.numproduktbildx)
        Me.Controls.Add(Me.cbproduktbild)
        Me.Controls.Add(Me.Label175)
        Me.Controls.Add(Me.numgesamtbetragvonlinks)
        Me.Controls.Add(Me.Label194)
        Me.Controls.Add(Me.Label192)
        Me.Controls.Add(Me.einzelpreisgroesse)
        Me.Controls.Add(Me.numeinzelpreisx)
        Me.Controls.Add(Me.cbeinzelpreis)
        Me.Controls.Add(Me.Numlochy)
        Me.Controls.Add(Me.Numlochx)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.Label190)
        Me.Controls.Add(Me.cbloch)
        Me.Controls.Add(Me.CheckBox36)
        Me.Controls.Add(Me.CheckBox35)
        Me.Controls.Add(Me.numempfaengermobilgroesse)
        Me.Controls.Add(Me.Label185)
        Me.Controls.Add(Me.Label186)
        Me.Controls.Add(Me.numempfaengermobily)
        Me.Controls.Add(Me.numempfaengermobilx)
        Me.Controls.Add(Me.numempfaengertelefongroesse)
        Me.Controls.Add(Me.Label188)
        Me.Controls.Add(Me.Label189)
        Me.Controls.Add(Me.numempfaengertelefony)
        Me.Controls.Add(Me.numempfaengertelefonx)
        Me.Controls.Add(Me.mitarbeitergroesse)
        Me.Controls.Add(Me.Label183)
        Me.Controls.Add(Me.Label184)
        Me.Controls.Add(Me.nummitarbeitery)
        Me.Controls.Add(Me.nummitarbeiterx)
        Me.Controls.Add(Me.CheckBox34)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.artnrgroesse)
        Me.Controls.Add(Me.Label179)
        Me.Controls.Add(Me.artnrx)
        Me.Controls.Add(Me.CheckBox33)
        Me.Controls.Add(Me.kategoriegroesse)
        Me.Controls.Add(Me.Label178)
        Me.Controls.Add(Me.kategoriex)
        Me.Controls.Add(Me.CheckBox27)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.numgesamtbruttounterstreichendicke)
        Me.Controls.Add(Me.Label174)
        Me.Controls.Add(Me.cbgesamtbruttounterstrichen)
        Me.Controls.Add(Me.numextraliniedicke4)
        Me.Controls.Add(Me.Label172)
        Me.Controls.Add(Me.numextralinievonoben4)
        Me.Controls.Add(Me.Label173)
        Me.Controls.Add(Me.cbextralinie4)
        Me.Controls.Add(Me.numextraliniedicke3)
        Me.Controls.Add(Me.Label170)
        Me.Controls.Add(Me.numextralinievonoben3)
        Me.Controls.Add(Me.Label171)
        Me.Controls.Add(Me.cbextralinie3)
        Me.Controls.Add(Me.numextraliniedicke2)
        Me.Controls.Add(Me.Label168)
        Me.Controls.Add(Me.numextralinievonoben2)
        Me.Controls.Add(Me.Label169)
        Me.Controls.Add(Me.cbextralinie2)
        Me.Controls.Add(Me.numextraliniedicke1)
        Me.Controls.Add(Me.Label167)
        Me.Controls.Add(Me.numextralinievonoben1)
        Me.Controls.Add(Me.Label166)
        Me.Controls.Add(Me.cbextralinie1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cbkopie)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label164)
        Me.Controls.Add(Me.cbformularauswahl)
        Me.Controls.Add(Me.tbeinheittext)
        Me.Controls.Add(Me.cbeinheit)
        Me.Controls.Add(Me.Label162)
        Me.Controls.Add(Me.numeinheitgroesse)
        Me.Controls.Add(Me.numeinheitx)
        Me.Controls.Add(Me.numuntereliniex)
        Me.Controls.Add(Me.Label158)
        Me.Controls.Add(Me.cbkompletterrahmen)
        Me.Controls.Add(Me.cbunterelinie)
        Me.Controls.Add(Me.Label149)
        Me.Controls.Add(Me.gesamtpreisprozeilegroesse)
        Me.Controls.Add(Me.numgesamtpreisprozeilex)
        Me.Controls.Add(Me.cbgesamtpreisprozeile)
        Me.Controls.Add(Me.Label147)
        Me.Controls.Add(Me.rabattgroesse)
        Me.Controls.Add(Me.numrabattx)
        Me.Controls.Add(Me.cbrabatt)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.preisgroesse)
        Me.Controls.Add(Me.numpreisx)
        Me.Controls.Add(Me.cbpreis)
        Me.Controls.Add(Me.cbeinzelsteuer)
        Me.Controls.Add(Me.Label145)
        Me.Controls.Add(Me.Label144)
        Me.Controls.Add(Me.Label143)
        Me.Controls.Add(Me.einzelsteuergroesse)
        Me.Controls.Add(Me.numeinzelsteuerx)
        Me.Controls.Add(Me.mengegroesse)
        Me.Controls.Add(Me.posgroesse)
        Me.Controls.Add(Me.Label141)
        Me.Controls.Add(Me.Label140)
        Me.Controls.Add(Me.nummengex)
        Me.Controls.Add(Me.numposx)
        Me.Controls.Add(Me.cbmenge)
        Me.Controls.Add(Me.abstrennzeichen)
        Me.Controls.Add(Me.cbpos)
        Me.Controls.Add(Me.Label137)
        Me.Controls.Add(Me.Numfalz2y)
        Me.Controls.Add(Me.Numfalz1y)
        Me.Controls.Add(Me.Numfalzx)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.Label133)
        Me.Controls.Add(Me.Label132)
        Me.Controls.Add(Me.CheckBox32)
        Me.Controls.Add(Me.extratextfeldgroesse)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.extratextfeldy)
        Me.Controls.Add(Me.extratextfeldx)
        Me.Controls.Add(Me.CheckBox31)
        Me.Controls.Add(Me.CheckBox30)
        Me.Controls.Add(Me.numprojektgroesse)
        Me.Controls.Add(Me.Label126)
        Me.Controls.Add(Me.Label127)
        Me.Controls.Add(Me.numprojekty)
        Me.Controls.Add(Me.numprojektx)
        Me.Controls.Add(Me.CheckBox29)
        Me.Controls.Add(Me.numvatgroesse)
        Me.Controls.Add(Me.Label123)
        Me.Controls.Add(Me.Label124)
        Me.Controls.Add(Me.numvaty)
        Me.Controls.Add(Me.numvatx)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CheckBox28)
        Me.Controls.Add(Me.Numabskundennummergroesse)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Numabskundennummery)
        Me.Controls.Add(Me.Numabskundennummerx)
        Me.Controls.Add(Me.Doc)
        Me.Controls.Add(Me.CheckBox26)
        Me.Controls.Add(Me.numabslieferbedgroesse)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.Numabslieferbedy)
        Me.Controls.Add(Me.Numabslieferbedx)
        Me.Controls.Add(Me.CheckBox25)
        Me.Controls.Add(Me.CheckBox24)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.abstb4)
        Me.Controls.Add(Me.abstb3)
        Me.Controls.Add(Me.abstb2)
        Me.Controls.Add(Me.abstb1)
        Me.Controls.Add(Me.CheckBox20)
        Me.Controls.Add(Me.Numabstext4groesse)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Numabstext4y)
        Me.Controls.Add(Me.Numabstext4x)
        Me.Controls.Add(Me.CheckBox21)
        Me.Controls.Add(Me.Numabstext3groesse)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Numabstext3y)
        Me.Controls.Add(Me.Numabstext3x)
        Me.Controls.Add(Me.CheckBox22)
        Me.Controls.Add(Me.Numabstext2groesse)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Numabstext2y)
        Me.Controls.Add(Me.Numabstext2x)
        Me.Controls.Add(Me.CheckBox23)
        Me.Controls.Add(Me.Numabstext1groesse)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Numabstext1y)
        Me.Controls.Add(Me.Numabstext1x)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox18)
        Me.Controls.Add(Me.Numabsustidgroesse)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Numabsustidy)
        Me.Controls.Add(Me.Numabsustidx)
        Me.Controls.Add(Me.CheckBox19)
        Me.Controls.Add(Me.Numabsstnrgroesse)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Numabsstnry)
        Me.Controls.Add(Me.Numabsstnrx)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.CheckBox17)
        Me.Controls.Add(Me.Numabsrgnrgroesse)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Numabsrgnry)
        Me.Controls.Add(Me.Numabsrgnrx)
        Me.Controls.Add(Me.CheckBox16)
        Me.Controls.Add(Me.Numabsdatumgroesse)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Numabsdatumy)
        Me.Controls.Add(Me.Numabsdatumx)
        Me.Controls.Add(Me.CheckBox11)
        Me.Controls.Add(Me.CheckBox12)
        Me.Controls.Add(Me.CheckBox13)
        Me.Controls.Add(Me.CheckBox14)
        Me.Controls.Add(Me.CheckBox15)
        Me.Controls.Add(Me.Numabskundenrgroesse)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Numabskundenry)
        Me.Controls.Add(Me.Numabskundenrx)
        Me.Controls.Add(Me.Numabsbicgroesse)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Numabsbicy)
        Me.Controls.Add(Me.Numabsbicx)
        Me.Controls.Add(Me.Numabsibangroesse)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Numabsibany)
        Me.Controls.Add(Me.Numabsibanx)
        Me.Controls.Add(Me.Numabskontogroesse)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Numabskontoy)
        Me.Controls.Add(Me.Numabskontox)
        Me.Controls.Add(Me.Numabsblzgroesse)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Numabsblzy)
        Me.Controls.Add(Me.Numabsblzx)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.Numabsbankgroesse)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Numabsbanky)
        Me.Controls.Add(Me.Numabsbankx)
        Me.Controls.Add(Me.Numabsinternetgroesse)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Numabsinternety)
        Me.Controls.Add(Me.Numabsinternetx)
        Me.Controls.Add(Me.Numabsemailgroesse)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Numabsemaily)
        Me.Controls.Add(Me.Numabsemailx)
        Me.Controls.Add(Me.Numabsfaxgroesse)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Numabsfaxy)
        Me.Controls.Add(Me.Numabsfaxx)
        Me.Controls.Add(Me.Numabstelgroesse)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Numabstely)
        Me.Controls.Add(Me.Numabstelx)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Numabslandgroesse)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Numabslandy)
        Me.Controls.Add(Me.Numabslandx)
        Me.Controls.Add(Me.Numabsstadtgroesse)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Numeabsstadty)
        Me.Controls.Add(Me.Numeabsstadtx)
        Me.Controls.Add(Me.Numabsstrgroesse)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Numabsstry)
        Me.Controls.Add(Me.Numabsstrx)
        Me.Controls.Add(Me.Numabsnamegroesse)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Numabsnamey)
        Me.Controls.Add(Me.Numabsnamex)
        Me.Controls.Add(Me.Numabsfirmagroesse)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Numabsfirmay)
        Me.Controls.Add(Me.Numabsfirmax)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Numlandgroesse)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Numlandy)
        Me.Controls.Add(Me.Numlandx)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Numstadtgroesse)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Numstadty)
        Me.Controls.Add(Me.Numstadtx)
        Me.Controls.Add(Me.Numstrgroesse)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Numstry)
        Me.Controls.Add(Me.Numstrx)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Numnamegroesse)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Numnamey)
        Me.Controls.Add(Me.Numnamex)
        Me.Controls.Add(Me.Numfirmagroesse)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Numfirmay)
        Me.Controls.Add(Me.Numfirmax)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Numabsgroesse)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Numabsleistey)
        Me.Controls.Add(Me.Numabsleistex)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.cbabsenderleiste)
        Me.Controls.Add(Me.Label12)

End Sub

End Class
