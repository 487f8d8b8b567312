Partial Class Form9
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Label74.Size = New System.Drawing.Size(67, 13)
        Me.Label74.TabIndex = 168
        Me.Label74.Text = "Schriftgröße:"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(1056, 312)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(13, 13)
        Me.Label75.TabIndex = 167
        Me.Label75.Text = "x"
        '
        'Numabsrgnry
        '
        Me.Numabsrgnry.Location = New System.Drawing.Point(1075, 310)
        Me.Numabsrgnry.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabsrgnry.Name = "Numabsrgnry"
        Me.Numabsrgnry.Size = New System.Drawing.Size(45, 20)
        Me.Numabsrgnry.TabIndex = 160
        Me.Numabsrgnry.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabsrgnrx
        '
        Me.Numabsrgnrx.Location = New System.Drawing.Point(1005, 310)
        Me.Numabsrgnrx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabsrgnrx.Name = "Numabsrgnrx"
        Me.Numabsrgnrx.Size = New System.Drawing.Size(45, 20)
        Me.Numabsrgnrx.TabIndex = 159
        Me.Numabsrgnrx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(182, 71)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(56, 13)
        Me.Label85.TabIndex = 171
        Me.Label85.Text = "Position:"
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Checked = True
        Me.CheckBox18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox18.Location = New System.Drawing.Point(882, 352)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox18.TabIndex = 166
        Me.CheckBox18.Text = "UST-ID-Nr."
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'Numabsustidgroesse
        '
        Me.Numabsustidgroesse.Location = New System.Drawing.Point(1199, 350)
        Me.Numabsustidgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabsustidgroesse.Name = "Numabsustidgroesse"
        Me.Numabsustidgroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabsustidgroesse.TabIndex = 169
        Me.Numabsustidgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(1128, 352)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(67, 13)
        Me.Label94.TabIndex = 181
        Me.Label94.Text = "Schriftgröße:"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(1056, 352)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(13, 13)
        Me.Label95.TabIndex = 180
        Me.Label95.Text = "x"
        '
        'Numabsustidy
        '
        Me.Numabsustidy.Location = New System.Drawing.Point(1075, 350)
        Me.Numabsustidy.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabsustidy.Name = "Numabsustidy"
        Me.Numabsustidy.Size = New System.Drawing.Size(45, 20)
        Me.Numabsustidy.TabIndex = 168
        Me.Numabsustidy.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabsustidx
        '
        Me.Numabsustidx.Location = New System.Drawing.Point(1005, 350)
        Me.Numabsustidx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabsustidx.Name = "Numabsustidx"
        Me.Numabsustidx.Size = New System.Drawing.Size(45, 20)
        Me.Numabsustidx.TabIndex = 167
        Me.Numabsustidx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Checked = True
        Me.CheckBox19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox19.Location = New System.Drawing.Point(882, 332)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(94, 17)
        Me.CheckBox19.TabIndex = 162
        Me.CheckBox19.Text = "Steuernummer"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'Numabsstnrgroesse
        '
        Me.Numabsstnrgroesse.Location = New System.Drawing.Point(1199, 330)
        Me.Numabsstnrgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabsstnrgroesse.Name = "Numabsstnrgroesse"
        Me.Numabsstnrgroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabsstnrgroesse.TabIndex = 165
        Me.Numabsstnrgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(1128, 332)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(67, 13)
        Me.Label96.TabIndex = 175
        Me.Label96.Text = "Schriftgröße:"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(1056, 332)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(13, 13)
        Me.Label97.TabIndex = 174
        Me.Label97.Text = "x"
        '
        'Numabsstnry
        '
        Me.Numabsstnry.Location = New System.Drawing.Point(1075, 330)
        Me.Numabsstnry.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabsstnry.Name = "Numabsstnry"
        Me.Numabsstnry.Size = New System.Drawing.Size(45, 20)
        Me.Numabsstnry.TabIndex = 164
        Me.Numabsstnry.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabsstnrx
        '
        Me.Numabsstnrx.Location = New System.Drawing.Point(1005, 330)
        Me.Numabsstnrx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabsstnrx.Name = "Numabsstnrx"
        Me.Numabsstnrx.Size = New System.Drawing.Size(45, 20)
        Me.Numabsstnrx.TabIndex = 163
        Me.Numabsstnrx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Checked = True
        Me.CheckBox20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox20.Location = New System.Drawing.Point(9, 559)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox20.TabIndex = 40
        Me.CheckBox20.Text = "Text4"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'Numabstext4groesse
        '
        Me.Numabstext4groesse.Location = New System.Drawing.Point(265, 558)
        Me.Numabstext4groesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabstext4groesse.Name = "Numabstext4groesse"
        Me.Numabstext4groesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabstext4groesse.TabIndex = 43
        Me.Numabstext4groesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(194, 560)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(67, 13)
        Me.Label98.TabIndex = 205
        Me.Label98.Text = "Schriftgröße:"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(124, 560)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(13, 13)
        Me.Label99.TabIndex = 204
        Me.Label99.Text = "x"
        '
        'Numabstext4y
        '
        Me.Numabstext4y.Location = New System.Drawing.Point(143, 558)
        Me.Numabstext4y.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabstext4y.Name = "Numabstext4y"
        Me.Numabstext4y.Size = New System.Drawing.Size(45, 20)
        Me.Numabstext4y.TabIndex = 42
        Me.Numabstext4y.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabstext4x
        '
        Me.Numabstext4x.Location = New System.Drawing.Point(73, 558)
        Me.Numabstext4x.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabstext4x.Name = "Numabstext4x"
        Me.Numabstext4x.Size = New System.Drawing.Size(45, 20)
        Me.Numabstext4x.TabIndex = 41
        Me.Numabstext4x.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Checked = True
        Me.CheckBox21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox21.Location = New System.Drawing.Point(9, 518)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox21.TabIndex = 35
        Me.CheckBox21.Text = "Text3"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'Numabstext3groesse
        '
        Me.Numabstext3groesse.Location = New System.Drawing.Point(265, 517)
        Me.Numabstext3groesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabstext3groesse.Name = "Numabstext3groesse"
        Me.Numabstext3groesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabstext3groesse.TabIndex = 38
        Me.Numabstext3groesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(194, 519)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(67, 13)
        Me.Label100.TabIndex = 199
        Me.Label100.Text = "Schriftgröße:"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(124, 519)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(13, 13)
        Me.Label101.TabIndex = 198
        Me.Label101.Text = "x"
        '
        'Numabstext3y
        '
        Me.Numabstext3y.Location = New System.Drawing.Point(143, 517)
        Me.Numabstext3y.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabstext3y.Name = "Numabstext3y"
        Me.Numabstext3y.Size = New System.Drawing.Size(45, 20)
        Me.Numabstext3y.TabIndex = 37
        Me.Numabstext3y.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabstext3x
        '
        Me.Numabstext3x.Location = New System.Drawing.Point(73, 517)
        Me.Numabstext3x.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabstext3x.Name = "Numabstext3x"
        Me.Numabstext3x.Size = New System.Drawing.Size(45, 20)
        Me.Numabstext3x.TabIndex = 36
        Me.Numabstext3x.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Checked = True
        Me.CheckBox22.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox22.Location = New System.Drawing.Point(9, 478)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox22.TabIndex = 30
        Me.CheckBox22.Text = "Text2"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'Numabstext2groesse
        '
        Me.Numabstext2groesse.Location = New System.Drawing.Point(265, 477)
        Me.Numabstext2groesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabstext2groesse.Name = "Numabstext2groesse"
        Me.Numabstext2groesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabstext2groesse.TabIndex = 33
        Me.Numabstext2groesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(194, 479)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(67, 13)
        Me.Label102.TabIndex = 193
        Me.Label102.Text = "Schriftgröße:"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(124, 479)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(13, 13)
        Me.Label103.TabIndex = 192
        Me.Label103.Text = "x"
        '
        'Numabstext2y
        '
        Me.Numabstext2y.Location = New System.Drawing.Point(143, 477)
        Me.Numabstext2y.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabstext2y.Name = "Numabstext2y"
        Me.Numabstext2y.Size = New System.Drawing.Size(45, 20)
        Me.Numabstext2y.TabIndex = 32
        Me.Numabstext2y.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabstext2x
        '
        Me.Numabstext2x.Location = New System.Drawing.Point(73, 477)
        Me.Numabstext2x.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabstext2x.Name = "Numabstext2x"
        Me.Numabstext2x.Size = New System.Drawing.Size(45, 20)
        Me.Numabstext2x.TabIndex = 31
        Me.Numabstext2x.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Checked = True
        Me.CheckBox23.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox23.Location = New System.Drawing.Point(9, 438)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox23.TabIndex = 25
        Me.CheckBox23.Text = "Text1"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'Numabstext1groesse
        '
        Me.Numabstext1groesse.Location = New System.Drawing.Point(265, 437)
        Me.Numabstext1groesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabstext1groesse.Name = "Numabstext1groesse"
        Me.Numabstext1groesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabstext1groesse.TabIndex = 28
        Me.Numabstext1groesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(194, 439)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(67, 13)
        Me.Label104.TabIndex = 187
        Me.Label104.Text = "Schriftgröße:"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(124, 439)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(13, 13)
        Me.Label105.TabIndex = 186
        Me.Label105.Text = "x"
        '
        'Numabstext1y
        '
        Me.Numabstext1y.Location = New System.Drawing.Point(143, 437)
        Me.Numabstext1y.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabstext1y.Name = "Numabstext1y"
        Me.Numabstext1y.Size = New System.Drawing.Size(45, 20)
        Me.Numabstext1y.TabIndex = 27
        Me.Numabstext1y.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabstext1x
        '
        Me.Numabstext1x.Location = New System.Drawing.Point(73, 437)
        Me.Numabstext1x.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabstext1x.Name = "Numabstext1x"
        Me.Numabstext1x.Size = New System.Drawing.Size(45, 20)
        Me.Numabstext1x.TabIndex = 26
        Me.Numabstext1x.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'abstb1
        '
        Me.abstb1.AcceptsReturn = True
        Me.abstb1.Location = New System.Drawing.Point(329, 436)
        Me.abstb1.Multiline = True
        Me.abstb1.Name = "abstb1"
        Me.abstb1.Size = New System.Drawing.Size(100, 38)
        Me.abstb1.TabIndex = 29
        Me.abstb1.Text = "Text1"
        '
        'abstb2
        '
        Me.abstb2.AcceptsReturn = True
        Me.abstb2.Location = New System.Drawing.Point(329, 476)
        Me.abstb2.Multiline = True
        Me.abstb2.Name = "abstb2"
        Me.abstb2.Size = New System.Drawing.Size(100, 38)
        Me.abstb2.TabIndex = 34
        Me.abstb2.Text = "Text2"
        '
        'abstb3
        '
        Me.abstb3.AcceptsReturn = True
        Me.abstb3.Location = New System.Drawing.Point(329, 516)
        Me.abstb3.Multiline = True
        Me.abstb3.Name = "abstb3"
        Me.abstb3.Size = New System.Drawing.Size(100, 38)
        Me.abstb3.TabIndex = 39
        Me.abstb3.Text = "Text3"
        '
        'abstb4
        '
        Me.abstb4.AcceptsReturn = True
        Me.abstb4.Location = New System.Drawing.Point(329, 557)
        Me.abstb4.Multiline = True
        Me.abstb4.Name = "abstb4"
        Me.abstb4.Size = New System.Drawing.Size(100, 38)
        Me.abstb4.TabIndex = 44
        Me.abstb4.Text = "Text4"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(13, 599)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(386, 13)
        Me.Label112.TabIndex = 212
        Me.Label112.Text = "(Die Texte können über mehrere Zeilen gehen. ""Return"" schliesst eine Zeile ab.)"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(445, 678)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(272, 32)
        Me.Button2.TabIndex = 221
        Me.Button2.Text = "speichern und Testdruckvorschau"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Checked = True
        Me.CheckBox24.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox24.Location = New System.Drawing.Point(9, 697)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(165, 17)
        Me.CheckBox24.TabIndex = 50
        Me.CheckBox24.Text = "Rechnungsvorlage netto"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox25.Location = New System.Drawing.Point(190, 697)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(169, 17)
        Me.CheckBox25.TabIndex = 51
        Me.CheckBox25.Text = "Rechnungsvorlage brutto"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Checked = True
        Me.CheckBox26.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox26.Location = New System.Drawing.Point(882, 411)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(114, 17)
        Me.CheckBox26.TabIndex = 178
        Me.CheckBox26.Text = "Lieferbedingungen"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'numabslieferbedgroesse
        '
        Me.numabslieferbedgroesse.Location = New System.Drawing.Point(1199, 408)
        Me.numabslieferbedgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numabslieferbedgroesse.Name = "numabslieferbedgroesse"
        Me.numabslieferbedgroesse.Size = New System.Drawing.Size(45, 20)
        Me.numabslieferbedgroesse.TabIndex = 181
        Me.numabslieferbedgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(1128, 410)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(67, 13)
        Me.Label113.TabIndex = 220
        Me.Label113.Text = "Schriftgröße:"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(1056, 410)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(13, 13)
        Me.Label114.TabIndex = 219
        Me.Label114.Text = "x"
        '
        'Numabslieferbedy
        '
        Me.Numabslieferbedy.Location = New System.Drawing.Point(1075, 408)
        Me.Numabslieferbedy.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabslieferbedy.Name = "Numabslieferbedy"
        Me.Numabslieferbedy.Size = New System.Drawing.Size(45, 20)
        Me.Numabslieferbedy.TabIndex = 180
        Me.Numabslieferbedy.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabslieferbedx
        '
        Me.Numabslieferbedx.Location = New System.Drawing.Point(1005, 408)
        Me.Numabslieferbedx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabslieferbedx.Name = "Numabslieferbedx"
        Me.Numabslieferbedx.Size = New System.Drawing.Size(45, 20)
        Me.Numabslieferbedx.TabIndex = 179
        Me.Numabslieferbedx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'cbartikeldaten
        '
        Me.cbartikeldaten.AutoSize = True
        Me.cbartikeldaten.Checked = True
        Me.cbartikeldaten.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbartikeldaten.Location = New System.Drawing.Point(7, 49)
        Me.cbartikeldaten.Name = "cbartikeldaten"
        Me.cbartikeldaten.Size = New System.Drawing.Size(55, 17)
        Me.cbartikeldaten.TabIndex = 198
        Me.cbartikeldaten.Text = "Artikel"
        Me.cbartikeldaten.UseVisualStyleBackColor = True
        '
        'artikeldatengroesse
        '
        Me.artikeldatengroesse.Location = New System.Drawing.Point(317, 45)
        Me.artikeldatengroesse.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.artikeldatengroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.artikeldatengroesse.Name = "artikeldatengroesse"
        Me.artikeldatengroesse.Size = New System.Drawing.Size(45, 20)
        Me.artikeldatengroesse.TabIndex = 201
        Me.artikeldatengroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(246, 48)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(67, 13)
        Me.Label116.TabIndex = 226
        Me.Label116.Text = "Schriftgröße:"
        '
        'Numrgdaten
        '
        Me.Numrgdaten.Location = New System.Drawing.Point(123, 45)
        Me.Numrgdaten.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numrgdaten.Name = "Numrgdaten"
        Me.Numrgdaten.Size = New System.Drawing.Size(45, 20)
        Me.Numrgdaten.TabIndex = 199
        Me.Numrgdaten.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Doc
        '
        Me.Doc.DocFileReadOnly = False
        Me.Doc.EnableHelpRouting = False
        Me.Doc.EnablePrintSetupDialog = True
        Me.Doc.ExternalWindow = True
        Me.Doc.GridMode = IDEALSoftware.VpeStandard.GridMode.Print
        Me.Doc.GridVisible = False
        Me.Doc.Location = New System.Drawing.Point(598, 881)
        Me.Doc.Name = "Doc"
        Me.Doc.PageFormat = CType(-1, IDEALSoftware.VpeStandard.PageFormat)
        Me.Doc.PageHeight = 29.7R
        Me.Doc.PageOrientation = IDEALSoftware.VpeStandard.PageOrientation.Portrait
        Me.Doc.PageScroller = True
        Me.Doc.PageScrollerTracking = True
        Me.Doc.PageWidth = 21.0R
        Me.Doc.PaperView = True
        Me.Doc.PreviewCtrl = IDEALSoftware.VpeStandard.PreviewCtrl.VpeView
        Me.Doc.Rulers = True
        Me.Doc.RulersMeasure = IDEALSoftware.VpeStandard.RulersMeasure.Centimeter
        Me.Doc.Size = New System.Drawing.Size(76, 20)
        Me.Doc.StatusBar = True
        Me.Doc.StatusSegment = True
        Me.Doc.SwapFileName = Nothing
        Me.Doc.TabIndex = 229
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
        Me.Doc.Text = "SYLERIX-Auftrag Testdruck"
        Me.Doc.ToolBar = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Checked = True
        Me.CheckBox28.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox28.Location = New System.Drawing.Point(882, 431)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox28.TabIndex = 182
        Me.CheckBox28.Text = "Kundennummer"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'Numabskundennummergroesse
        '
        Me.Numabskundennummergroesse.Location = New System.Drawing.Point(1199, 428)
        Me.Numabskundennummergroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numabskundennummergroesse.Name = "Numabskundennummergroesse"
        Me.Numabskundennummergroesse.Size = New System.Drawing.Size(45, 20)
        Me.Numabskundennummergroesse.TabIndex = 185
        Me.Numabskundennummergroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(1128, 430)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(67, 13)
        Me.Label118.TabIndex = 233
        Me.Label118.Text = "Schriftgröße:"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(1056, 430)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(13, 13)
        Me.Label119.TabIndex = 232
        Me.Label119.Text = "x"
        '
        'Numabskundennummery
        '
        Me.Numabskundennummery.Location = New System.Drawing.Point(1075, 428)
        Me.Numabskundennummery.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numabskundennummery.Name = "Numabskundennummery"
        Me.Numabskundennummery.Size = New System.Drawing.Size(45, 20)
        Me.Numabskundennummery.TabIndex = 184
        Me.Numabskundennummery.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Numabskundennummerx
        '
        Me.Numabskundennummerx.Location = New System.Drawing.Point(1005, 428)
        Me.Numabskundennummerx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numabskundennummerx.Name = "Numabskundennummerx"
        Me.Numabskundennummerx.Size = New System.Drawing.Size(45, 20)
        Me.Numabskundennummerx.TabIndex = 183
        Me.Numabskundennummerx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'cbgesamtbetrag
        '
        Me.cbgesamtbetrag.AutoSize = True
        Me.cbgesamtbetrag.Checked = True
        Me.cbgesamtbetrag.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbgesamtbetrag.Location = New System.Drawing.Point(13, 21)
        Me.cbgesamtbetrag.Name = "cbgesamtbetrag"
        Me.cbgesamtbetrag.Size = New System.Drawing.Size(92, 17)
        Me.cbgesamtbetrag.TabIndex = 46
        Me.cbgesamtbetrag.Text = "Gesamtbetrag"
        Me.cbgesamtbetrag.UseVisualStyleBackColor = True
        '
        'cbgesamtsteuer
        '
        Me.cbgesamtsteuer.AutoSize = True
        Me.cbgesamtsteuer.Checked = True
        Me.cbgesamtsteuer.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbgesamtsteuer.Location = New System.Drawing.Point(316, 21)
        Me.cbgesamtsteuer.Name = "cbgesamtsteuer"
        Me.cbgesamtsteuer.Size = New System.Drawing.Size(91, 17)
        Me.cbgesamtsteuer.TabIndex = 49
        Me.cbgesamtsteuer.Text = "Gesamtsteuer"
        Me.cbgesamtsteuer.UseVisualStyleBackColor = True
        '
        'cbgesamtnetto
        '
        Me.cbgesamtnetto.AutoSize = True
        Me.cbgesamtnetto.Checked = True
        Me.cbgesamtnetto.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbgesamtnetto.Location = New System.Drawing.Point(156, 21)
        Me.cbgesamtnetto.Name = "cbgesamtnetto"
        Me.cbgesamtnetto.Size = New System.Drawing.Size(86, 17)
        Me.cbgesamtnetto.TabIndex = 48
        Me.cbgesamtnetto.Text = "Gesamtnetto"
        Me.cbgesamtnetto.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbunterstreichen)
        Me.GroupBox1.Controls.Add(Me.cbfett)
        Me.GroupBox1.Controls.Add(Me.Label160)
        Me.GroupBox1.Controls.Add(Me.Numgroessezusammenrechnung)
        Me.GroupBox1.Controls.Add(Me.cbgesamtbetrag)
        Me.GroupBox1.Controls.Add(Me.cbgesamtnetto)
        Me.GroupBox1.Controls.Add(Me.cbgesamtsteuer)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 614)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(416, 70)
        Me.GroupBox1.TabIndex = 244
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Spezielle Anzeigen"
        '
        'cbunterstreichen
        '
        Me.cbunterstreichen.AutoSize = True
        Me.cbunterstreichen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbunterstreichen.Location = New System.Drawing.Point(221, 45)
        Me.cbunterstreichen.Name = "cbunterstreichen"
        Me.cbunterstreichen.Size = New System.Drawing.Size(156, 17)
        Me.cbunterstreichen.TabIndex = 49
        Me.cbunterstreichen.Text = "Gesamtbetrag unterstrichen"
        Me.cbunterstreichen.UseVisualStyleBackColor = True
        '
        'cbfett
        '
        Me.cbfett.AutoSize = True
        Me.cbfett.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbfett.Location = New System.Drawing.Point(156, 46)
        Me.cbfett.Name = "cbfett"
        Me.cbfett.Size = New System.Drawing.Size(45, 17)
        Me.cbfett.TabIndex = 49
        Me.cbfett.Text = "fett"
        Me.cbfett.UseVisualStyleBackColor = True
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(10, 47)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(67, 13)
        Me.Label160.TabIndex = 592
        Me.Label160.Text = "Schriftgröße:"
        '
        'Numgroessezusammenrechnung
        '
        Me.Numgroessezusammenrechnung.Location = New System.Drawing.Point(81, 44)
        Me.Numgroessezusammenrechnung.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.Numgroessezusammenrechnung.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numgroessezusammenrechnung.Name = "Numgroessezusammenrechnung"
        Me.Numgroessezusammenrechnung.Size = New System.Drawing.Size(45, 20)
        Me.Numgroessezusammenrechnung.TabIndex = 49
        Me.Numgroessezusammenrechnung.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'cbeinzelsteuer
        '
        Me.cbeinzelsteuer.AutoSize = True
        Me.cbeinzelsteuer.Checked = True
        Me.cbeinzelsteuer.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbeinzelsteuer.Location = New System.Drawing.Point(882, 818)
        Me.cbeinzelsteuer.Name = "cbeinzelsteuer"
        Me.cbeinzelsteuer.Size = New System.Drawing.Size(83, 17)
        Me.cbeinzelsteuer.TabIndex = 212
        Me.cbeinzelsteuer.Text = "Einzelsteuer"
        Me.cbeinzelsteuer.UseVisualStyleBackColor = True
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(6, 420)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(93, 13)
        Me.Label122.TabIndex = 245
        Me.Label122.Text = "freie Textfelder"
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Checked = True
        Me.CheckBox29.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox29.Location = New System.Drawing.Point(882, 451)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox29.TabIndex = 186
        Me.CheckBox29.Text = "Steuer/VAT Nr."
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'numvatgroesse
        '
        Me.numvatgroesse.Location = New System.Drawing.Point(1199, 448)
        Me.numvatgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numvatgroesse.Name = "numvatgroesse"
        Me.numvatgroesse.Size = New System.Drawing.Size(45, 20)
        Me.numvatgroesse.TabIndex = 189
        Me.numvatgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(1128, 450)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(67, 13)
        Me.Label123.TabIndex = 249
        Me.Label123.Text = "Schriftgröße:"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(1056, 450)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(13, 13)
        Me.Label124.TabIndex = 248
        Me.Label124.Text = "x"
        '
        'numvaty
        '
        Me.numvaty.Location = New System.Drawing.Point(1075, 448)
        Me.numvaty.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.numvaty.Name = "numvaty"
        Me.numvaty.Size = New System.Drawing.Size(45, 20)
        Me.numvaty.TabIndex = 188
        Me.numvaty.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'numvatx
        '
        Me.numvatx.Location = New System.Drawing.Point(1005, 448)
        Me.numvatx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.numvatx.Name = "numvatx"
        Me.numvatx.Size = New System.Drawing.Size(45, 20)
        Me.numvatx.TabIndex = 187
        Me.numvatx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Checked = True
        Me.CheckBox30.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox30.Location = New System.Drawing.Point(882, 471)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(96, 17)
        Me.CheckBox30.TabIndex = 190
        Me.CheckBox30.Text = "Projektnummer"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'numprojektgroesse
        '
        Me.numprojektgroesse.Location = New System.Drawing.Point(1199, 468)
        Me.numprojektgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numprojektgroesse.Name = "numprojektgroesse"
        Me.numprojektgroesse.Size = New System.Drawing.Size(45, 20)
        Me.numprojektgroesse.TabIndex = 193
        Me.numprojektgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(1128, 470)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(67, 13)
        Me.Label126.TabIndex = 255
        Me.Label126.Text = "Schriftgröße:"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(1056, 470)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(13, 13)
        Me.Label127.TabIndex = 254
        Me.Label127.Text = "x"
        '
        'numprojekty
        '
        Me.numprojekty.Location = New System.Drawing.Point(1075, 468)
        Me.numprojekty.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.numprojekty.Name = "numprojekty"
        Me.numprojekty.Size = New System.Drawing.Size(45, 20)
        Me.numprojekty.TabIndex = 192
        Me.numprojekty.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'numprojektx
        '
        Me.numprojektx.Location = New System.Drawing.Point(1005, 468)
        Me.numprojektx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.numprojektx.Name = "numprojektx"
        Me.numprojektx.Size = New System.Drawing.Size(45, 20)
        Me.numprojektx.TabIndex = 191
        Me.numprojektx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Location = New System.Drawing.Point(882, 490)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(117, 17)
        Me.CheckBox31.TabIndex = 194
        Me.CheckBox31.Text = "spontaner Extratext"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'extratextfeldgroesse
        '
        Me.extratextfeldgroesse.Location = New System.Drawing.Point(1199, 488)
        Me.extratextfeldgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.extratextfeldgroesse.Name = "extratextfeldgroesse"
        Me.extratextfeldgroesse.Size = New System.Drawing.Size(45, 20)
        Me.extratextfeldgroesse.TabIndex = 197
        Me.extratextfeldgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(1128, 490)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(67, 13)
        Me.Label129.TabIndex = 561
        Me.Label129.Text = "Schriftgröße:"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(1056, 490)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(13, 13)
        Me.Label130.TabIndex = 560
        Me.Label130.Text = "x"
        '
        'extratextfeldy
        '
        Me.extratextfeldy.Location = New System.Drawing.Point(1075, 488)
        Me.extratextfeldy.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.extratextfeldy.Name = "extratextfeldy"
        Me.extratextfeldy.Size = New System.Drawing.Size(45, 20)
        Me.extratextfeldy.TabIndex = 196
        Me.extratextfeldy.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'extratextfeldx
        '
        Me.extratextfeldx.Location = New System.Drawing.Point(1005, 488)
        Me.extratextfeldx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.extratextfeldx.Name = "extratextfeldx"
        Me.extratextfeldx.Size = New System.Drawing.Size(45, 20)
        Me.extratextfeldx.TabIndex = 195
        Me.extratextfeldx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Location = New System.Drawing.Point(9, 719)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(83, 17)
        Me.CheckBox32.TabIndex = 52
        Me.CheckBox32.Text = "Falzmarken:"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(85, 720)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(52, 13)
        Me.Label132.TabIndex = 50
        Me.Label132.Text = "von links:"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(187, 720)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(67, 13)
        Me.Label133.TabIndex = 564
        Me.Label133.Text = "von oben(1):"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(309, 720)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(67, 13)
        Me.Label134.TabIndex = 565
        Me.Label134.Text = "von oben(2):"
        '
        'Numfalzx
        '
        Me.Numfalzx.Location = New System.Drawing.Point(137, 718)
        Me.Numfalzx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.Numfalzx.Name = "Numfalzx"
        Me.Numfalzx.Size = New System.Drawing.Size(38, 20)
        Me.Numfalzx.TabIndex = 53
        Me.Numfalzx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Numfalz1y
        '
        Me.Numfalz1y.Location = New System.Drawing.Point(251, 718)
        Me.Numfalz1y.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numfalz1y.Name = "Numfalz1y"
        Me.Numfalz1y.Size = New System.Drawing.Size(45, 20)
        Me.Numfalz1y.TabIndex = 54
        Me.Numfalz1y.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Numfalz2y
        '
        Me.Numfalz2y.Location = New System.Drawing.Point(380, 718)
        Me.Numfalz2y.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.Numfalz2y.Name = "Numfalz2y"
        Me.Numfalz2y.Size = New System.Drawing.Size(45, 20)
        Me.Numfalz2y.TabIndex = 55
        Me.Numfalz2y.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(154, 163)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(75, 13)
        Me.Label137.TabIndex = 566
        Me.Label137.Text = "Trennzeichen:"
        '
        'abstrennzeichen
        '
        Me.abstrennzeichen.Location = New System.Drawing.Point(233, 160)
        Me.abstrennzeichen.Name = "abstrennzeichen"
        Me.abstrennzeichen.Size = New System.Drawing.Size(36, 20)
        Me.abstrennzeichen.TabIndex = 7
        Me.abstrennzeichen.Text = ","
        '
        'cbpos
        '
        Me.cbpos.AutoSize = True
        Me.cbpos.Checked = True
        Me.cbpos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbpos.Location = New System.Drawing.Point(882, 758)
        Me.cbpos.Name = "cbpos"
        Me.cbpos.Size = New System.Drawing.Size(44, 17)
        Me.cbpos.TabIndex = 203
        Me.cbpos.Text = "Pos"
        Me.cbpos.UseVisualStyleBackColor = True
        '
        'cbmenge
        '
        Me.cbmenge.AutoSize = True
        Me.cbmenge.Checked = True
        Me.cbmenge.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbmenge.Location = New System.Drawing.Point(882, 778)
        Me.cbmenge.Name = "cbmenge"
        Me.cbmenge.Size = New System.Drawing.Size(59, 17)
        Me.cbmenge.TabIndex = 206
        Me.cbmenge.Text = "Menge"
        Me.cbmenge.UseVisualStyleBackColor = True
        '
        'numposx
        '
        Me.numposx.Location = New System.Drawing.Point(1005, 756)
        Me.numposx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.numposx.Name = "numposx"
        Me.numposx.Size = New System.Drawing.Size(45, 20)
        Me.numposx.TabIndex = 204
        Me.numposx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'nummengex
        '
        Me.nummengex.Location = New System.Drawing.Point(1005, 776)
        Me.nummengex.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.nummengex.Name = "nummengex"
        Me.nummengex.Size = New System.Drawing.Size(45, 20)
        Me.nummengex.TabIndex = 207
        Me.nummengex.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(1002, 14)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(55, 13)
        Me.Label140.TabIndex = 569
        Me.Label140.Text = "(von links)"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(1065, 14)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(58, 13)
        Me.Label141.TabIndex = 570
        Me.Label141.Text = "(von oben)"
        '
        'posgroesse
        '
        Me.posgroesse.Location = New System.Drawing.Point(1199, 755)
        Me.posgroesse.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.posgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.posgroesse.Name = "posgroesse"
        Me.posgroesse.Size = New System.Drawing.Size(45, 20)
        Me.posgroesse.TabIndex = 205
        Me.posgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'mengegroesse
        '
        Me.mengegroesse.Location = New System.Drawing.Point(1199, 775)
        Me.mengegroesse.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.mengegroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.mengegroesse.Name = "mengegroesse"
        Me.mengegroesse.Size = New System.Drawing.Size(45, 20)
        Me.mengegroesse.TabIndex = 208
        Me.mengegroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'einzelsteuergroesse
        '
        Me.einzelsteuergroesse.Location = New System.Drawing.Point(1199, 816)
        Me.einzelsteuergroesse.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.einzelsteuergroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.einzelsteuergroesse.Name = "einzelsteuergroesse"
        Me.einzelsteuergroesse.Size = New System.Drawing.Size(45, 20)
        Me.einzelsteuergroesse.TabIndex = 214
        Me.einzelsteuergroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'numeinzelsteuerx
        '
        Me.numeinzelsteuerx.Location = New System.Drawing.Point(1005, 817)
        Me.numeinzelsteuerx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.numeinzelsteuerx.Name = "numeinzelsteuerx"
        Me.numeinzelsteuerx.Size = New System.Drawing.Size(45, 20)
        Me.numeinzelsteuerx.TabIndex = 213
        Me.numeinzelsteuerx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(1128, 756)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(67, 13)
        Me.Label143.TabIndex = 576
        Me.Label143.Text = "Schriftgröße:"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(1126, 777)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(67, 13)
        Me.Label144.TabIndex = 577
        Me.Label144.Text = "Schriftgröße:"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(1128, 818)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(67, 13)
        Me.Label145.TabIndex = 578
        Me.Label145.Text = "Schriftgröße:"
        '
        'cbpreis
        '
        Me.cbpreis.AutoSize = True
        Me.cbpreis.Checked = True
        Me.cbpreis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbpreis.Location = New System.Drawing.Point(882, 837)
        Me.cbpreis.Name = "cbpreis"
        Me.cbpreis.Size = New System.Drawing.Size(49, 17)
        Me.cbpreis.TabIndex = 215
        Me.cbpreis.Text = "Preis"
        Me.cbpreis.UseVisualStyleBackColor = True
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(1128, 839)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(67, 13)
        Me.Label121.TabIndex = 582
        Me.Label121.Text = "Schriftgröße:"
        '
        'preisgroesse
        '
        Me.preisgroesse.Location = New System.Drawing.Point(1199, 836)
        Me.preisgroesse.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.preisgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.preisgroesse.Name = "preisgroesse"
        Me.preisgroesse.Size = New System.Drawing.Size(45, 20)
        Me.preisgroesse.TabIndex = 217
        Me.preisgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'numpreisx
        '
        Me.numpreisx.Location = New System.Drawing.Point(1005, 837)
        Me.numpreisx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.numpreisx.Name = "numpreisx"
        Me.numpreisx.Size = New System.Drawing.Size(45, 20)
        Me.numpreisx.TabIndex = 216
        Me.numpreisx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'cbrabatt
        '
        Me.cbrabatt.AutoSize = True
        Me.cbrabatt.Location = New System.Drawing.Point(881, 857)
        Me.cbrabatt.Name = "cbrabatt"
        Me.cbrabatt.Size = New System.Drawing.Size(58, 17)
        Me.cbrabatt.TabIndex = 218
        Me.cbrabatt.Text = "Rabatt"
        Me.cbrabatt.UseVisualStyleBackColor = True
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(1128, 859)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(67, 13)
        Me.Label147.TabIndex = 586
        Me.Label147.Text = "Schriftgröße:"
        '
        'rabattgroesse
        '
        Me.rabattgroesse.Location = New System.Drawing.Point(1199, 856)
        Me.rabattgroesse.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.rabattgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.rabattgroesse.Name = "rabattgroesse"
        Me.rabattgroesse.Size = New System.Drawing.Size(45, 20)
        Me.rabattgroesse.TabIndex = 220
        Me.rabattgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'numrabattx
        '
        Me.numrabattx.Location = New System.Drawing.Point(1005, 857)
        Me.numrabattx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.numrabattx.Name = "numrabattx"
        Me.numrabattx.Size = New System.Drawing.Size(45, 20)
        Me.numrabattx.TabIndex = 219
        Me.numrabattx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(1128, 879)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(67, 13)
        Me.Label149.TabIndex = 590
        Me.Label149.Text = "Schriftgröße:"
        '
        'gesamtpreisprozeilegroesse
        '
        Me.gesamtpreisprozeilegroesse.Location = New System.Drawing.Point(1199, 876)
        Me.gesamtpreisprozeilegroesse.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.gesamtpreisprozeilegroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.gesamtpreisprozeilegroesse.Name = "gesamtpreisprozeilegroesse"
        Me.gesamtpreisprozeilegroesse.Size = New System.Drawing.Size(45, 20)
        Me.gesamtpreisprozeilegroesse.TabIndex = 223
        Me.gesamtpreisprozeilegroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'numgesamtpreisprozeilex
        '
        Me.numgesamtpreisprozeilex.Location = New System.Drawing.Point(1005, 877)
        Me.numgesamtpreisprozeilex.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.numgesamtpreisprozeilex.Name = "numgesamtpreisprozeilex"
        Me.numgesamtpreisprozeilex.Size = New System.Drawing.Size(45, 20)
        Me.numgesamtpreisprozeilex.TabIndex = 222
        Me.numgesamtpreisprozeilex.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'cbgesamtpreisprozeile
        '
        Me.cbgesamtpreisprozeile.AutoSize = True
        Me.cbgesamtpreisprozeile.Checked = True
        Me.cbgesamtpreisprozeile.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbgesamtpreisprozeile.Location = New System.Drawing.Point(881, 877)
        Me.cbgesamtpreisprozeile.Name = "cbgesamtpreisprozeile"
        Me.cbgesamtpreisprozeile.Size = New System.Drawing.Size(116, 17)
        Me.cbgesamtpreisprozeile.TabIndex = 221
        Me.cbgesamtpreisprozeile.Text = "Gesamtpreis (Zeile)"
        Me.cbgesamtpreisprozeile.UseVisualStyleBackColor = True
        '
        'numrgdatenrand
        '
        Me.numrgdatenrand.Location = New System.Drawing.Point(193, 43)
        Me.numrgdatenrand.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numrgdatenrand.Name = "numrgdatenrand"
        Me.numrgdatenrand.Size = New System.Drawing.Size(45, 20)
        Me.numrgdatenrand.TabIndex = 200
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(192, 63)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(44, 13)
        Me.Label151.TabIndex = 592
        Me.Label151.Text = "| Breite |"
        '
        'cbArtikeldatenbeschreibung
        '
        Me.cbArtikeldatenbeschreibung.AutoSize = True
        Me.cbArtikeldatenbeschreibung.Checked = True
        Me.cbArtikeldatenbeschreibung.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbArtikeldatenbeschreibung.Location = New System.Drawing.Point(8, 92)
        Me.cbArtikeldatenbeschreibung.Name = "cbArtikeldatenbeschreibung"
        Me.cbArtikeldatenbeschreibung.Size = New System.Drawing.Size(119, 17)
        Me.cbArtikeldatenbeschreibung.TabIndex = 202
        Me.cbArtikeldatenbeschreibung.Text = "Artikelbeschreibung"
        Me.cbArtikeldatenbeschreibung.UseVisualStyleBackColor = True
        '
        'numzeilenabstandx
        '
        Me.numzeilenabstandx.Location = New System.Drawing.Point(123, 131)
        Me.numzeilenabstandx.Name = "numzeilenabstandx"
        Me.numzeilenabstandx.Size = New System.Drawing.Size(45, 20)
        Me.numzeilenabstandx.TabIndex = 224
        Me.numzeilenabstandx.Value = New Decimal(New Integer() {15, 0, 0, 65536})
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(4, 133)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(92, 13)
        Me.Label153.TabIndex = 595
        Me.Label153.Text = "Zeilenabstand(15)"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(5, 153)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(93, 13)
        Me.Label154.TabIndex = 596
        Me.Label154.Text = "Artikel pro Seite(6)"
        '
        'numanzahlartikelx
        '
        Me.numanzahlartikelx.Location = New System.Drawing.Point(123, 151)
        Me.numanzahlartikelx.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numanzahlartikelx.Name = "numanzahlartikelx"
        Me.numanzahlartikelx.Size = New System.Drawing.Size(45, 20)
        Me.numanzahlartikelx.TabIndex = 226
        Me.numanzahlartikelx.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(176, 130)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 225
        Me.Button3.Text = "<-- Beispiel"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'artikelbeschreibunggroesse
        '
        Me.artikelbeschreibunggroesse.Location = New System.Drawing.Point(315, 90)
        Me.artikelbeschreibunggroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.artikelbeschreibunggroesse.Name = "artikelbeschreibunggroesse"
        Me.artikelbeschreibunggroesse.Size = New System.Drawing.Size(45, 20)
        Me.artikelbeschreibunggroesse.TabIndex = 202
        Me.artikelbeschreibunggroesse.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(244, 93)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(67, 13)
        Me.Label155.TabIndex = 598
        Me.Label155.Text = "Schriftgröße:"
        '
        'numartikelbeschreibungrandy
        '
        Me.numartikelbeschreibungrandy.Location = New System.Drawing.Point(193, 89)
        Me.numartikelbeschreibungrandy.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numartikelbeschreibungrandy.Name = "numartikelbeschreibungrandy"
        Me.numartikelbeschreibungrandy.Size = New System.Drawing.Size(45, 20)
        Me.numartikelbeschreibungrandy.TabIndex = 599
        Me.numartikelbeschreibungrandy.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(196, 99)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(33, 26)
        Me.Label156.TabIndex = 600
        Me.Label156.Text = "____" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Höhe"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(84, 91)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(109, 13)
        Me.Label157.TabIndex = 601
        Me.Label157.Text = "-------------------------------->"
        '
        'cbunterelinie
        '
        Me.cbunterelinie.AutoSize = True
        Me.cbunterelinie.Location = New System.Drawing.Point(8, 763)
        Me.cbunterelinie.Name = "cbunterelinie"
        Me.cbunterelinie.Size = New System.Drawing.Size(79, 17)
        Me.cbunterelinie.TabIndex = 602
        Me.cbunterelinie.Text = "untere Line"
        Me.cbunterelinie.UseVisualStyleBackColor = True
        '
        'cbkompletterrahmen
        '
        Me.cbkompletterrahmen.AutoSize = True
        Me.cbkompletterrahmen.Location = New System.Drawing.Point(8, 786)
        Me.cbkompletterrahmen.Name = "cbkompletterrahmen"
        Me.cbkompletterrahmen.Size = New System.Drawing.Size(118, 17)
        Me.cbkompletterrahmen.TabIndex = 603
        Me.cbkompletterrahmen.Text = "kompletter Rahmen"
        Me.cbkompletterrahmen.UseVisualStyleBackColor = True
        '
        'numuntereliniex
        '
        Me.numuntereliniex.Location = New System.Drawing.Point(250, 762)
        Me.numuntereliniex.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.numuntereliniex.Name = "numuntereliniex"
        Me.numuntereliniex.Size = New System.Drawing.Size(45, 20)
        Me.numuntereliniex.TabIndex = 604
        Me.numuntereliniex.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(187, 764)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(55, 13)
        Me.Label158.TabIndex = 605
        Me.Label158.Text = "von oben:"
        '
        'cbeinheit
        '
        Me.cbeinheit.AutoSize = True
        Me.cbeinheit.Location = New System.Drawing.Point(882, 798)
        Me.cbeinheit.Name = "cbeinheit"
        Me.cbeinheit.Size = New System.Drawing.Size(58, 17)
        Me.cbeinheit.TabIndex = 209
        Me.cbeinheit.Text = "Einheit"
        Me.cbeinheit.UseVisualStyleBackColor = True
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(1128, 798)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(67, 13)
        Me.Label162.TabIndex = 609
        Me.Label162.Text = "Schriftgröße:"
        '
        'numeinheitgroesse
        '
        Me.numeinheitgroesse.Location = New System.Drawing.Point(1199, 796)
        Me.numeinheitgroesse.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.numeinheitgroesse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numeinheitgroesse.Name = "numeinheitgroesse"
        Me.numeinheitgroesse.Size = New System.Drawing.Size(45, 20)
        Me.numeinheitgroesse.TabIndex = 211
        Me.numeinheitgroesse.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'numeinheitx
        '
        Me.numeinheitx.Location = New System.Drawing.Point(1005, 797)
        Me.numeinheitx.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.numeinheitx.Name = "numeinheitx"
        Me.numeinheitx.Size = New System.Drawing.Size(45, 20)
        Me.numeinheitx.TabIndex = 210
        Me.numeinheitx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'tbeinheittext
        '
        Me.tbeinheittext.Enabled = False
        Me.tbeinheittext.Location = New System.Drawing.Point(1056, 796)
        Me.tbeinheittext.Name = "tbeinheittext"
        Me.tbeinheittext.Size = New System.Drawing.Size(67, 20)
        Me.tbeinheittext.TabIndex = 610
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Enabled = False
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(1055, 816)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(77, 12)
        Me.Label163.TabIndex = 611
        Me.Label163.Text = """Einheit"" ersetzen"
        '
        'cbformularauswahl
        '
        Me.cbformularauswahl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbformularauswahl.FormattingEnabled = True
        Me.cbformularauswahl.Items.AddRange(New Object() {"Rechnung", "Angebot", "Auftragsbestätigung", "Lieferschein", "Gutschrift", "Bestellung", "Kostenvoranschlag", "Mahnung"})
        Me.cbformularauswahl.Location = New System.Drawing.Point(170, 11)
        Me.cbformularauswahl.Name = "cbformularauswahl"
        Me.cbformularauswahl.Size = New System.Drawing.Size(200, 28)
        Me.cbformularauswahl.TabIndex = 612
        Me.cbformularauswahl.Text = "Rechnung"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(4, 14)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(166, 20)
        Me.Label164.TabIndex = 613
        Me.Label164.Text = "bearbeite Formular:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(156, 13)
        Me.Label2.TabIndex = 614
        Me.Label2.Text = "Dieses Formular kopieren nach:"
        '
        'cbkopie
        '
        Me.cbkopie.FormattingEnabled = True
        Me.cbkopie.Items.AddRange(New Object() {"Angebot", "Auftragsbestätigung", "Lieferschein", "Gutschrift", "Bestellung", "Kostenvoranschlag", "Mahnung"})
        Me.cbkopie.Location = New System.Drawing.Point(168, 43)
        Me.cbkopie.Name = "cbkopie"
        Me.cbkopie.Size = New System.Drawing.Size(121, 21)
        Me.cbkopie.TabIndex = 615
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(295, 42)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 616
        Me.Button4.Text = "kopieren"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Info
        Me.GroupBox2.Controls.Add(Me.btnVorlageeinlesen)
        Me.GroupBox2.Controls.Add(Me.btnVorlagespeichern)
        Me.GroupBox2.Controls.Add(Me.Label165)
        Me.GroupBox2.Location = New System.Drawing.Point(445, 721)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(285, 120)
        Me.GroupBox2.TabIndex = 617
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Import/Export der Vorlage"
        '
        'btnVorlageeinlesen
        '
        Me.btnVorlageeinlesen.Location = New System.Drawing.Point(153, 86)
        Me.btnVorlageeinlesen.Name = "btnVorlageeinlesen"
        Me.btnVorlageeinlesen.Size = New System.Drawing.Size(119, 23)
        Me.btnVorlageeinlesen.TabIndex = 2
        Me.btnVorlageeinlesen.Text = "Vorlage einlesen"
        Me.btnVorlageeinlesen.UseVisualStyleBackColor = True
        '
        'btnVorlagespeichern
        '
        Me.btnVorlagespeichern.Location = New System.Drawing.Point(15, 86)
        Me.btnVorlagespeichern.Name = "btnVorlagespeichern"
        Me.btnVorlagespeichern.Size = New System.Drawing.Size(119, 23)
        Me.btnVorlagespeichern.TabIndex = 1
        Me.btnVorlagespeichern.Text = "Vorlage speichern"
        Me.btnVorlagespeichern.UseVisualStyleBackColor = True
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(8, 30)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(276, 39)
        Me.Label165.TabIndex = 0
        Me.Label165.Text = "Hier kann die ausgewählte Auftragsvorlage in eine Datei" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "gespeichert und " & _
            "an einem anderen PC wieder eingelesen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "werden."
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "SYLERIX-File|*.sylerix"
        Me.SaveFileDialog1.Title = "Auftragsvorlage speichern"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "*.sylerix"
        Me.OpenFileDialog1.Filter = "SYLERIX-File|*.sylerix"
        Me.OpenFileDialog1.Title = "Auftragsvorlage importieren"
        '
        'numextralinievonoben1
        '
        Me.numextralinievonoben1.Location = New System.Drawing.Point(250, 808)
        Me.numextralinievonoben1.Maximum = New Decimal(New Integer() {297, 0, 0, 0})
        Me.numextralinievonoben1.Name = "numextralinievonoben1"
        Me.numextralinievonoben1.Size = New System.Drawing.Size(45, 20)
        Me.numextralinievonoben1.TabIndex = 619
        Me.numextralinievonoben1.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(187, 810)
        Me.Label166.Name = "Label166"
    End Sub

End Class
