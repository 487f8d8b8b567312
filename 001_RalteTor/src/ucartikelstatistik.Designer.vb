<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucartikelstatistik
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
        Me.Label77 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnrenner = New System.Windows.Forms.Button()
        Me.btnkunde = New System.Windows.Forms.Button()
        Me.btnlieferant = New System.Windows.Forms.Button()
        Me.btnwarengruppe = New System.Windows.Forms.Button()
        Me.btnrabatt = New System.Windows.Forms.Button()
        Me.btnterminal = New System.Windows.Forms.Button()
        Me.cbterminal = New System.Windows.Forms.ComboBox()
        Me.btnverkaeufer = New System.Windows.Forms.Button()
        Me.cbverkaeufer = New System.Windows.Forms.ComboBox()
        Me.btnart = New System.Windows.Forms.Button()
        Me.cbart = New System.Windows.Forms.ComboBox()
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
        Me.Label77.Size = New System.Drawing.Size(172, 25)
        Me.Label77.TabIndex = 3
        Me.Label77.Text = "Artikelstatistik"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Location = New System.Drawing.Point(44, 55)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(520, 60)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.Text = "Zeitraum"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "von:"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(50, 23)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(265, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "bis:"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(300, 23)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker2.TabIndex = 8
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnrenner)
        Me.GroupBox2.Controls.Add(Me.btnkunde)
        Me.GroupBox2.Controls.Add(Me.btnlieferant)
        Me.GroupBox2.Controls.Add(Me.btnwarengruppe)
        Me.GroupBox2.Controls.Add(Me.btnrabatt)
        Me.GroupBox2.Controls.Add(Me.btnterminal)
        Me.GroupBox2.Controls.Add(Me.cbterminal)
        Me.GroupBox2.Controls.Add(Me.btnverkaeufer)
        Me.GroupBox2.Controls.Add(Me.cbverkaeufer)
        Me.GroupBox2.Controls.Add(Me.btnart)
        Me.GroupBox2.Controls.Add(Me.cbart)
        Me.GroupBox2.Location = New System.Drawing.Point(44, 130)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(520, 310)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.Text = "Auswertung anzeigen"
        '
        'btnrenner
        '
        Me.btnrenner.Location = New System.Drawing.Point(15, 25)
        Me.btnrenner.UseVisualStyleBackColor = True
        Me.btnrenner.Name = "btnrenner"
        Me.btnrenner.Size = New System.Drawing.Size(180, 23)
        Me.btnrenner.TabIndex = 10
        Me.btnrenner.Text = "Meistverkaufte Artikel"
        '
        'btnkunde
        '
        Me.btnkunde.Location = New System.Drawing.Point(15, 60)
        Me.btnkunde.UseVisualStyleBackColor = True
        Me.btnkunde.Name = "btnkunde"
        Me.btnkunde.Size = New System.Drawing.Size(180, 23)
        Me.btnkunde.TabIndex = 11
        Me.btnkunde.Text = "Kundenstatistik"
        '
        'btnlieferant
        '
        Me.btnlieferant.Location = New System.Drawing.Point(15, 95)
        Me.btnlieferant.UseVisualStyleBackColor = True
        Me.btnlieferant.Name = "btnlieferant"
        Me.btnlieferant.Size = New System.Drawing.Size(180, 23)
        Me.btnlieferant.TabIndex = 12
        Me.btnlieferant.Text = "Lieferantenstatistik"
        '
        'btnwarengruppe
        '
        Me.btnwarengruppe.Location = New System.Drawing.Point(15, 130)
        Me.btnwarengruppe.UseVisualStyleBackColor = True
        Me.btnwarengruppe.Name = "btnwarengruppe"
        Me.btnwarengruppe.Size = New System.Drawing.Size(180, 23)
        Me.btnwarengruppe.TabIndex = 13
        Me.btnwarengruppe.Text = "Warengruppenstatistik"
        '
        'btnrabatt
        '
        Me.btnrabatt.Location = New System.Drawing.Point(15, 165)
        Me.btnrabatt.UseVisualStyleBackColor = True
        Me.btnrabatt.Name = "btnrabatt"
        Me.btnrabatt.Size = New System.Drawing.Size(180, 23)
        Me.btnrabatt.TabIndex = 14
        Me.btnrabatt.Text = "Rabattstatistik"
        '
        'btnterminal
        '
        Me.btnterminal.Location = New System.Drawing.Point(15, 200)
        Me.btnterminal.UseVisualStyleBackColor = True
        Me.btnterminal.Name = "btnterminal"
        Me.btnterminal.Size = New System.Drawing.Size(180, 23)
        Me.btnterminal.TabIndex = 15
        Me.btnterminal.Text = "Arbeitsplatzstatistik:"
        '
        'cbterminal
        '
        Me.cbterminal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbterminal.FormattingEnabled = True
        Me.cbterminal.Location = New System.Drawing.Point(210, 201)
        Me.cbterminal.Name = "cbterminal"
        Me.cbterminal.Size = New System.Drawing.Size(190, 21)
        Me.cbterminal.TabIndex = 16
        '
        'btnverkaeufer
        '
        Me.btnverkaeufer.Location = New System.Drawing.Point(15, 235)
        Me.btnverkaeufer.UseVisualStyleBackColor = True
        Me.btnverkaeufer.Name = "btnverkaeufer"
        Me.btnverkaeufer.Size = New System.Drawing.Size(180, 23)
        Me.btnverkaeufer.TabIndex = 17
        Me.btnverkaeufer.Text = "Verkäuferstatistik:"
        '
        'cbverkaeufer
        '
        Me.cbverkaeufer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbverkaeufer.FormattingEnabled = True
        Me.cbverkaeufer.Location = New System.Drawing.Point(210, 236)
        Me.cbverkaeufer.Name = "cbverkaeufer"
        Me.cbverkaeufer.Size = New System.Drawing.Size(190, 21)
        Me.cbverkaeufer.TabIndex = 18
        '
        'btnart
        '
        Me.btnart.Location = New System.Drawing.Point(15, 270)
        Me.btnart.UseVisualStyleBackColor = True
        Me.btnart.Name = "btnart"
        Me.btnart.Size = New System.Drawing.Size(180, 23)
        Me.btnart.TabIndex = 19
        Me.btnart.Text = "Verkaufsart:"
        '
        'cbart
        '
        Me.cbart.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbart.FormattingEnabled = True
        Me.cbart.Location = New System.Drawing.Point(210, 271)
        Me.cbart.Name = "cbart"
        Me.cbart.Size = New System.Drawing.Size(190, 21)
        Me.cbart.TabIndex = 20
        '
        'ucartikelstatistik
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "ucartikelstatistik"
        Me.Size = New System.Drawing.Size(1024, 710)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnrenner As System.Windows.Forms.Button
    Friend WithEvents btnkunde As System.Windows.Forms.Button
    Friend WithEvents btnlieferant As System.Windows.Forms.Button
    Friend WithEvents btnwarengruppe As System.Windows.Forms.Button
    Friend WithEvents btnrabatt As System.Windows.Forms.Button
    Friend WithEvents btnterminal As System.Windows.Forms.Button
    Friend WithEvents cbterminal As System.Windows.Forms.ComboBox
    Friend WithEvents btnverkaeufer As System.Windows.Forms.Button
    Friend WithEvents cbverkaeufer As System.Windows.Forms.ComboBox
    Friend WithEvents btnart As System.Windows.Forms.Button
    Friend WithEvents cbart As System.Windows.Forms.ComboBox
End Class
