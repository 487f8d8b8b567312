<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucartikelimport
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
        Me.tbdateiname = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbline1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbline2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.lblanzahldatensätze = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cbartikel = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cbartikelnummer = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cbbeschreibung = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cbsteuergruppe = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cbpreisgruppe = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cbekpreis = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cbwarenbestand = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cblieferantennummer = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cbeinheit = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cbean = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cbkategorie = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cbmeldebestand = New System.Windows.Forms.ComboBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(190, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Artikeldatenimport"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Datei:"
        Me.tbdateiname.ReadOnly = True
        Me.tbdateiname.Location = New System.Drawing.Point(110, 50)
        Me.tbdateiname.Name = "tbdateiname"
        Me.tbdateiname.Size = New System.Drawing.Size(500, 20)
        Me.tbdateiname.TabIndex = 2
        Me.Button3.Location = New System.Drawing.Point(620, 48)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 23)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Datei auswählen..."
        Me.Button3.UseVisualStyleBackColor = True
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "1. Zeile:"
        Me.tbline1.ReadOnly = True
        Me.tbline1.Location = New System.Drawing.Point(110, 80)
        Me.tbline1.Name = "tbline1"
        Me.tbline1.Size = New System.Drawing.Size(700, 20)
        Me.tbline1.TabIndex = 5
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "2. Zeile:"
        Me.tbline2.ReadOnly = True
        Me.tbline2.Location = New System.Drawing.Point(110, 106)
        Me.tbline2.Name = "tbline2"
        Me.tbline2.Size = New System.Drawing.Size(700, 20)
        Me.tbline2.TabIndex = 7
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 139)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Import ab Zeile:"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"1", "2"})
        Me.ComboBox1.Location = New System.Drawing.Point(110, 136)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox1.TabIndex = 9
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(180, 139)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Trennzeichen:"
        Me.ComboBox2.Items.AddRange(New Object() {";", ",", "Tab", "|"})
        Me.ComboBox2.Location = New System.Drawing.Point(260, 136)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox2.TabIndex = 11
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(340, 139)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Textbegrenzer:"
        Me.ComboBox4.Items.AddRange(New Object() {"""", "'"})
        Me.ComboBox4.Location = New System.Drawing.Point(425, 136)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox4.TabIndex = 13
        Me.lblanzahldatensätze.AutoSize = True
        Me.lblanzahldatensätze.Location = New System.Drawing.Point(510, 139)
        Me.lblanzahldatensätze.Name = "lblanzahldatensätze"
        Me.lblanzahldatensätze.Size = New System.Drawing.Size(13, 13)
        Me.lblanzahldatensätze.TabIndex = 14
        Me.lblanzahldatensätze.Text = "0"
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(540, 139)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Datensätze"
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 178)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Artikel:"
        Me.cbartikel.Location = New System.Drawing.Point(110, 175)
        Me.cbartikel.Name = "cbartikel"
        Me.cbartikel.Size = New System.Drawing.Size(250, 21)
        Me.cbartikel.TabIndex = 17
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 204)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Artikelnummer:"
        Me.cbartikelnummer.Location = New System.Drawing.Point(110, 201)
        Me.cbartikelnummer.Name = "cbartikelnummer"
        Me.cbartikelnummer.Size = New System.Drawing.Size(250, 21)
        Me.cbartikelnummer.TabIndex = 19
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 230)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Beschreibung:"
        Me.cbbeschreibung.Location = New System.Drawing.Point(110, 227)
        Me.cbbeschreibung.Name = "cbbeschreibung"
        Me.cbbeschreibung.Size = New System.Drawing.Size(250, 21)
        Me.cbbeschreibung.TabIndex = 21
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 256)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Steuersatz:"
        Me.cbsteuergruppe.Location = New System.Drawing.Point(110, 253)
        Me.cbsteuergruppe.Name = "cbsteuergruppe"
        Me.cbsteuergruppe.Size = New System.Drawing.Size(250, 21)
        Me.cbsteuergruppe.TabIndex = 23
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 282)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Preis (netto):"
        Me.cbpreisgruppe.Location = New System.Drawing.Point(110, 279)
        Me.cbpreisgruppe.Name = "cbpreisgruppe"
        Me.cbpreisgruppe.Size = New System.Drawing.Size(250, 21)
        Me.cbpreisgruppe.TabIndex = 25
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 308)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "EK-Preis:"
        Me.cbekpreis.Location = New System.Drawing.Point(110, 305)
        Me.cbekpreis.Name = "cbekpreis"
        Me.cbekpreis.Size = New System.Drawing.Size(250, 21)
        Me.cbekpreis.TabIndex = 27
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(410, 178)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Warenbestand:"
        Me.cbwarenbestand.Location = New System.Drawing.Point(510, 175)
        Me.cbwarenbestand.Name = "cbwarenbestand"
        Me.cbwarenbestand.Size = New System.Drawing.Size(250, 21)
        Me.cbwarenbestand.TabIndex = 29
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(410, 204)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(90, 13)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Lieferant:"
        Me.cblieferantennummer.Location = New System.Drawing.Point(510, 201)
        Me.cblieferantennummer.Name = "cblieferantennummer"
        Me.cblieferantennummer.Size = New System.Drawing.Size(250, 21)
        Me.cblieferantennummer.TabIndex = 31
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(410, 230)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(90, 13)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Einheit:"
        Me.cbeinheit.Location = New System.Drawing.Point(510, 227)
        Me.cbeinheit.Name = "cbeinheit"
        Me.cbeinheit.Size = New System.Drawing.Size(250, 21)
        Me.cbeinheit.TabIndex = 33
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(410, 256)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 13)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "EAN:"
        Me.cbean.Location = New System.Drawing.Point(510, 253)
        Me.cbean.Name = "cbean"
        Me.cbean.Size = New System.Drawing.Size(250, 21)
        Me.cbean.TabIndex = 35
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(410, 282)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 13)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Warengruppe:"
        Me.cbkategorie.Location = New System.Drawing.Point(510, 279)
        Me.cbkategorie.Name = "cbkategorie"
        Me.cbkategorie.Size = New System.Drawing.Size(250, 21)
        Me.cbkategorie.TabIndex = 37
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(410, 308)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(90, 13)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Meldebestand:"
        Me.cbmeldebestand.Location = New System.Drawing.Point(510, 305)
        Me.cbmeldebestand.Name = "cbmeldebestand"
        Me.cbmeldebestand.Size = New System.Drawing.Size(250, 21)
        Me.cbmeldebestand.TabIndex = 39
        Me.RadioButton1.Checked = True
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(10, 340)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(200, 17)
        Me.RadioButton1.TabIndex = 40
        Me.RadioButton1.Text = "als neue Artikel hinzufügen"
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(10, 363)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(400, 17)
        Me.RadioButton2.TabIndex = 41
        Me.RadioButton2.Text = "Artikel mit vorhandener Artikelnummer aktualisieren, die übrigen hinzufügen"
        Me.Button1.Location = New System.Drawing.Point(10, 395)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 25)
        Me.Button1.TabIndex = 42
        Me.Button1.Text = "Import starten"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        Me.Button2.Location = New System.Drawing.Point(140, 395)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 25)
        Me.Button2.TabIndex = 43
        Me.Button2.Text = "Abbrechen"
        Me.Button2.UseVisualStyleBackColor = True
        Me.ProgressBar1.Location = New System.Drawing.Point(250, 397)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(500, 20)
        Me.ProgressBar1.TabIndex = 44
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(760, 401)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(13, 13)
        Me.Label31.TabIndex = 45
        Me.Label31.Text = "0"
        Me.OpenFileDialog1.Filter = "CSV-Dateien|*.csv;*.txt|Alle Dateien|*.*"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tbdateiname)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tbline1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tbline2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.lblanzahldatensätze)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cbartikel)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cbartikelnummer)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cbbeschreibung)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cbsteuergruppe)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.cbpreisgruppe)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.cbekpreis)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.cbwarenbestand)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.cblieferantennummer)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.cbeinheit)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.cbean)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.cbkategorie)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.cbmeldebestand)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label31)
        Me.Name = "ucartikelimport"
        Me.Size = New System.Drawing.Size(1017, 708)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbdateiname As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbline1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbline2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents lblanzahldatensätze As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cbartikel As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cbartikelnummer As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cbbeschreibung As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cbsteuergruppe As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cbpreisgruppe As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cbekpreis As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cbwarenbestand As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cblieferantennummer As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cbeinheit As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cbean As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cbkategorie As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cbmeldebestand As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
