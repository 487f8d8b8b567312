<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class benutzerverwaltung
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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbusers = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbpasswort = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbgruppe = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tbrgname = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbkassenbuch = New System.Windows.Forms.CheckBox()
        Me.cbboneinstellungen = New System.Windows.Forms.CheckBox()
        Me.cbimportexport = New System.Windows.Forms.CheckBox()
        Me.cbstammdaten = New System.Windows.Forms.CheckBox()
        Me.cballgemeines = New System.Windows.Forms.CheckBox()
        Me.cbauswertung = New System.Windows.Forms.CheckBox()
        Me.cbsmsrep = New System.Windows.Forms.CheckBox()
        Me.cbbearbeitbar = New System.Windows.Forms.CheckBox()
        Me.cbartikelstatistik = New System.Windows.Forms.CheckBox()
        Me.cbbackupp = New System.Windows.Forms.CheckBox()
        Me.btnneu = New System.Windows.Forms.Button()
        Me.btnspeichern = New System.Windows.Forms.Button()
        Me.btnloeschen = New System.Windows.Forms.Button()
        Me.lblid = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(190, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Benutzerverwaltung"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Benutzername:"
        Me.tbusers.Location = New System.Drawing.Point(110, 50)
        Me.tbusers.Name = "tbusers"
        Me.tbusers.Size = New System.Drawing.Size(170, 20)
        Me.tbusers.TabIndex = 2
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Passwort:"
        Me.tbpasswort.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.tbpasswort.Location = New System.Drawing.Point(110, 76)
        Me.tbpasswort.Name = "tbpasswort"
        Me.tbpasswort.Size = New System.Drawing.Size(170, 20)
        Me.tbpasswort.TabIndex = 4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Gruppe:"
        Me.tbgruppe.Location = New System.Drawing.Point(110, 102)
        Me.tbgruppe.Name = "tbgruppe"
        Me.tbgruppe.Size = New System.Drawing.Size(170, 20)
        Me.tbgruppe.TabIndex = 6
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Name auf Belegen:"
        Me.tbrgname.Location = New System.Drawing.Point(110, 128)
        Me.tbrgname.Name = "tbrgname"
        Me.tbrgname.Size = New System.Drawing.Size(170, 20)
        Me.tbrgname.TabIndex = 8
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(330, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Rechte:"
        Me.cbkassenbuch.AutoSize = True
        Me.cbkassenbuch.Location = New System.Drawing.Point(330, 75)
        Me.cbkassenbuch.Name = "cbkassenbuch"
        Me.cbkassenbuch.Size = New System.Drawing.Size(150, 17)
        Me.cbkassenbuch.TabIndex = 10
        Me.cbkassenbuch.Text = "Kassenbuch"
        Me.cbboneinstellungen.AutoSize = True
        Me.cbboneinstellungen.Location = New System.Drawing.Point(330, 98)
        Me.cbboneinstellungen.Name = "cbboneinstellungen"
        Me.cbboneinstellungen.Size = New System.Drawing.Size(150, 17)
        Me.cbboneinstellungen.TabIndex = 11
        Me.cbboneinstellungen.Text = "Boneinstellungen"
        Me.cbimportexport.AutoSize = True
        Me.cbimportexport.Location = New System.Drawing.Point(330, 121)
        Me.cbimportexport.Name = "cbimportexport"
        Me.cbimportexport.Size = New System.Drawing.Size(150, 17)
        Me.cbimportexport.TabIndex = 12
        Me.cbimportexport.Text = "Import/Export"
        Me.cbstammdaten.AutoSize = True
        Me.cbstammdaten.Location = New System.Drawing.Point(330, 144)
        Me.cbstammdaten.Name = "cbstammdaten"
        Me.cbstammdaten.Size = New System.Drawing.Size(150, 17)
        Me.cbstammdaten.TabIndex = 13
        Me.cbstammdaten.Text = "Stammdaten"
        Me.cballgemeines.AutoSize = True
        Me.cballgemeines.Location = New System.Drawing.Point(330, 167)
        Me.cballgemeines.Name = "cballgemeines"
        Me.cballgemeines.Size = New System.Drawing.Size(150, 17)
        Me.cballgemeines.TabIndex = 14
        Me.cballgemeines.Text = "allgemeine Einstellungen"
        Me.cbauswertung.AutoSize = True
        Me.cbauswertung.Location = New System.Drawing.Point(530, 75)
        Me.cbauswertung.Name = "cbauswertung"
        Me.cbauswertung.Size = New System.Drawing.Size(150, 17)
        Me.cbauswertung.TabIndex = 15
        Me.cbauswertung.Text = "Finanzzentrale"
        Me.cbsmsrep.AutoSize = True
        Me.cbsmsrep.Location = New System.Drawing.Point(530, 98)
        Me.cbsmsrep.Name = "cbsmsrep"
        Me.cbsmsrep.Size = New System.Drawing.Size(150, 17)
        Me.cbsmsrep.TabIndex = 16
        Me.cbsmsrep.Text = "SMS bei Reparaturen"
        Me.cbbearbeitbar.AutoSize = True
        Me.cbbearbeitbar.Location = New System.Drawing.Point(530, 121)
        Me.cbbearbeitbar.Name = "cbbearbeitbar"
        Me.cbbearbeitbar.Size = New System.Drawing.Size(150, 17)
        Me.cbbearbeitbar.TabIndex = 17
        Me.cbbearbeitbar.Text = "Belege bearbeitbar"
        Me.cbartikelstatistik.AutoSize = True
        Me.cbartikelstatistik.Location = New System.Drawing.Point(530, 144)
        Me.cbartikelstatistik.Name = "cbartikelstatistik"
        Me.cbartikelstatistik.Size = New System.Drawing.Size(150, 17)
        Me.cbartikelstatistik.TabIndex = 18
        Me.cbartikelstatistik.Text = "Artikelstatistik"
        Me.cbbackupp.AutoSize = True
        Me.cbbackupp.Location = New System.Drawing.Point(530, 167)
        Me.cbbackupp.Name = "cbbackupp"
        Me.cbbackupp.Size = New System.Drawing.Size(150, 17)
        Me.cbbackupp.TabIndex = 19
        Me.cbbackupp.Text = "Datensicherung"
        Me.btnneu.Location = New System.Drawing.Point(120, 200)
        Me.btnneu.Name = "btnneu"
        Me.btnneu.Size = New System.Drawing.Size(100, 25)
        Me.btnneu.TabIndex = 20
        Me.btnneu.Text = "Neu"
        Me.btnneu.UseVisualStyleBackColor = True
        Me.btnspeichern.Location = New System.Drawing.Point(230, 200)
        Me.btnspeichern.Name = "btnspeichern"
        Me.btnspeichern.Size = New System.Drawing.Size(100, 25)
        Me.btnspeichern.TabIndex = 21
        Me.btnspeichern.Text = "Speichern"
        Me.btnspeichern.UseVisualStyleBackColor = True
        Me.btnloeschen.Location = New System.Drawing.Point(340, 200)
        Me.btnloeschen.Name = "btnloeschen"
        Me.btnloeschen.Size = New System.Drawing.Size(100, 25)
        Me.btnloeschen.TabIndex = 22
        Me.btnloeschen.Text = "Löschen"
        Me.btnloeschen.UseVisualStyleBackColor = True
        Me.lblid.Visible = False
        Me.lblid.AutoSize = True
        Me.lblid.Location = New System.Drawing.Point(600, 206)
        Me.lblid.Name = "lblid"
        Me.lblid.Size = New System.Drawing.Size(0, 13)
        Me.lblid.TabIndex = 23
        Me.lblid.Text = ""
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.Location = New System.Drawing.Point(10, 240)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(995, 460)
        Me.DataGridView1.TabIndex = 24
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tbusers)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tbpasswort)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tbgruppe)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tbrgname)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cbkassenbuch)
        Me.Controls.Add(Me.cbboneinstellungen)
        Me.Controls.Add(Me.cbimportexport)
        Me.Controls.Add(Me.cbstammdaten)
        Me.Controls.Add(Me.cballgemeines)
        Me.Controls.Add(Me.cbauswertung)
        Me.Controls.Add(Me.cbsmsrep)
        Me.Controls.Add(Me.cbbearbeitbar)
        Me.Controls.Add(Me.cbartikelstatistik)
        Me.Controls.Add(Me.cbbackupp)
        Me.Controls.Add(Me.btnneu)
        Me.Controls.Add(Me.btnspeichern)
        Me.Controls.Add(Me.btnloeschen)
        Me.Controls.Add(Me.lblid)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "benutzerverwaltung"
        Me.Size = New System.Drawing.Size(1017, 708)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbusers As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbpasswort As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbgruppe As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbrgname As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cbkassenbuch As System.Windows.Forms.CheckBox
    Friend WithEvents cbboneinstellungen As System.Windows.Forms.CheckBox
    Friend WithEvents cbimportexport As System.Windows.Forms.CheckBox
    Friend WithEvents cbstammdaten As System.Windows.Forms.CheckBox
    Friend WithEvents cballgemeines As System.Windows.Forms.CheckBox
    Friend WithEvents cbauswertung As System.Windows.Forms.CheckBox
    Friend WithEvents cbsmsrep As System.Windows.Forms.CheckBox
    Friend WithEvents cbbearbeitbar As System.Windows.Forms.CheckBox
    Friend WithEvents cbartikelstatistik As System.Windows.Forms.CheckBox
    Friend WithEvents cbbackupp As System.Windows.Forms.CheckBox
    Friend WithEvents btnneu As System.Windows.Forms.Button
    Friend WithEvents btnspeichern As System.Windows.Forms.Button
    Friend WithEvents btnloeschen As System.Windows.Forms.Button
    Friend WithEvents lblid As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
End Class
