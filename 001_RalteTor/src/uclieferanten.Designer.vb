<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uclieferanten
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
        Me.tblieferantennummer = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbfirma = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbansprechpartner = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tbstrasse = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tbhausnr = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tbplz = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tbort = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tbland = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tbtelefona = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tbtelefonb = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tbfaxa = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tbfaxb = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tbemaila = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tbemailb = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tbinterneta = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tbinternetb = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tbsteuernummer = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tbbank = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tbbic = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.tbiban = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tbskonto = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.tbzahlungsbedingungen = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.tbeigenekundennummer = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.tbbemerkung = New System.Windows.Forms.TextBox()
        Me.btnneu = New System.Windows.Forms.Button()
        Me.btnspeichern = New System.Windows.Forms.Button()
        Me.btnloeschen = New System.Windows.Forms.Button()
        Me.lblanzahl = New System.Windows.Forms.Label()
        Me.lblid = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Lieferanten"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Lieferantennr.:"
        Me.tblieferantennummer.Location = New System.Drawing.Point(110, 50)
        Me.tblieferantennummer.Name = "tblieferantennummer"
        Me.tblieferantennummer.Size = New System.Drawing.Size(170, 20)
        Me.tblieferantennummer.TabIndex = 2
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Firma:"
        Me.tbfirma.Location = New System.Drawing.Point(110, 76)
        Me.tbfirma.Name = "tbfirma"
        Me.tbfirma.Size = New System.Drawing.Size(170, 20)
        Me.tbfirma.TabIndex = 4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Ansprechpartner:"
        Me.tbansprechpartner.Location = New System.Drawing.Point(110, 102)
        Me.tbansprechpartner.Name = "tbansprechpartner"
        Me.tbansprechpartner.Size = New System.Drawing.Size(170, 20)
        Me.tbansprechpartner.TabIndex = 6
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Straße:"
        Me.tbstrasse.Location = New System.Drawing.Point(110, 128)
        Me.tbstrasse.Name = "tbstrasse"
        Me.tbstrasse.Size = New System.Drawing.Size(170, 20)
        Me.tbstrasse.TabIndex = 8
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 157)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Hausnr.:"
        Me.tbhausnr.Location = New System.Drawing.Point(110, 154)
        Me.tbhausnr.Name = "tbhausnr"
        Me.tbhausnr.Size = New System.Drawing.Size(170, 20)
        Me.tbhausnr.TabIndex = 10
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 183)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "PLZ:"
        Me.tbplz.Location = New System.Drawing.Point(110, 180)
        Me.tbplz.Name = "tbplz"
        Me.tbplz.Size = New System.Drawing.Size(170, 20)
        Me.tbplz.TabIndex = 12
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 209)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Ort:"
        Me.tbort.Location = New System.Drawing.Point(110, 206)
        Me.tbort.Name = "tbort"
        Me.tbort.Size = New System.Drawing.Size(170, 20)
        Me.tbort.TabIndex = 14
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 235)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Land:"
        Me.tbland.Location = New System.Drawing.Point(110, 232)
        Me.tbland.Name = "tbland"
        Me.tbland.Size = New System.Drawing.Size(170, 20)
        Me.tbland.TabIndex = 16
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(300, 53)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 13)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "Telefon 1:"
        Me.tbtelefona.Location = New System.Drawing.Point(400, 50)
        Me.tbtelefona.Name = "tbtelefona"
        Me.tbtelefona.Size = New System.Drawing.Size(170, 20)
        Me.tbtelefona.TabIndex = 18
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(300, 79)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Telefon 2:"
        Me.tbtelefonb.Location = New System.Drawing.Point(400, 76)
        Me.tbtelefonb.Name = "tbtelefonb"
        Me.tbtelefonb.Size = New System.Drawing.Size(170, 20)
        Me.tbtelefonb.TabIndex = 20
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(300, 105)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 13)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Fax 1:"
        Me.tbfaxa.Location = New System.Drawing.Point(400, 102)
        Me.tbfaxa.Name = "tbfaxa"
        Me.tbfaxa.Size = New System.Drawing.Size(170, 20)
        Me.tbfaxa.TabIndex = 22
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(300, 131)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 13)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Fax 2:"
        Me.tbfaxb.Location = New System.Drawing.Point(400, 128)
        Me.tbfaxb.Name = "tbfaxb"
        Me.tbfaxb.Size = New System.Drawing.Size(170, 20)
        Me.tbfaxb.TabIndex = 24
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(300, 157)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 13)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "E-Mail 1:"
        Me.tbemaila.Location = New System.Drawing.Point(400, 154)
        Me.tbemaila.Name = "tbemaila"
        Me.tbemaila.Size = New System.Drawing.Size(170, 20)
        Me.tbemaila.TabIndex = 26
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(300, 183)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 13)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "E-Mail 2:"
        Me.tbemailb.Location = New System.Drawing.Point(400, 180)
        Me.tbemailb.Name = "tbemailb"
        Me.tbemailb.Size = New System.Drawing.Size(170, 20)
        Me.tbemailb.TabIndex = 28
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(300, 209)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 13)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "Internet 1:"
        Me.tbinterneta.Location = New System.Drawing.Point(400, 206)
        Me.tbinterneta.Name = "tbinterneta"
        Me.tbinterneta.Size = New System.Drawing.Size(170, 20)
        Me.tbinterneta.TabIndex = 30
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(300, 235)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 13)
        Me.Label17.TabIndex = 31
        Me.Label17.Text = "Internet 2:"
        Me.tbinternetb.Location = New System.Drawing.Point(400, 232)
        Me.tbinternetb.Name = "tbinternetb"
        Me.tbinternetb.Size = New System.Drawing.Size(170, 20)
        Me.tbinternetb.TabIndex = 32
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(590, 53)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 13)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "Steuernummer:"
        Me.tbsteuernummer.Location = New System.Drawing.Point(690, 50)
        Me.tbsteuernummer.Name = "tbsteuernummer"
        Me.tbsteuernummer.Size = New System.Drawing.Size(170, 20)
        Me.tbsteuernummer.TabIndex = 34
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(590, 79)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 13)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "Bank:"
        Me.tbbank.Location = New System.Drawing.Point(690, 76)
        Me.tbbank.Name = "tbbank"
        Me.tbbank.Size = New System.Drawing.Size(170, 20)
        Me.tbbank.TabIndex = 36
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(590, 105)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 13)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "BIC:"
        Me.tbbic.Location = New System.Drawing.Point(690, 102)
        Me.tbbic.Name = "tbbic"
        Me.tbbic.Size = New System.Drawing.Size(170, 20)
        Me.tbbic.TabIndex = 38
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(590, 131)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 13)
        Me.Label21.TabIndex = 39
        Me.Label21.Text = "IBAN:"
        Me.tbiban.Location = New System.Drawing.Point(690, 128)
        Me.tbiban.Name = "tbiban"
        Me.tbiban.Size = New System.Drawing.Size(170, 20)
        Me.tbiban.TabIndex = 40
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(590, 157)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 13)
        Me.Label22.TabIndex = 41
        Me.Label22.Text = "Skonto:"
        Me.tbskonto.Location = New System.Drawing.Point(690, 154)
        Me.tbskonto.Name = "tbskonto"
        Me.tbskonto.Size = New System.Drawing.Size(170, 20)
        Me.tbskonto.TabIndex = 42
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(590, 183)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 13)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "Zahlungsbed.:"
        Me.tbzahlungsbedingungen.Location = New System.Drawing.Point(690, 180)
        Me.tbzahlungsbedingungen.Name = "tbzahlungsbedingungen"
        Me.tbzahlungsbedingungen.Size = New System.Drawing.Size(170, 20)
        Me.tbzahlungsbedingungen.TabIndex = 44
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(590, 209)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 13)
        Me.Label24.TabIndex = 45
        Me.Label24.Text = "Eigene Kd.-Nr.:"
        Me.tbeigenekundennummer.Location = New System.Drawing.Point(690, 206)
        Me.tbeigenekundennummer.Name = "tbeigenekundennummer"
        Me.tbeigenekundennummer.Size = New System.Drawing.Size(170, 20)
        Me.tbeigenekundennummer.TabIndex = 46
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(590, 235)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 13)
        Me.Label25.TabIndex = 47
        Me.Label25.Text = "Bemerkung:"
        Me.tbbemerkung.Location = New System.Drawing.Point(690, 232)
        Me.tbbemerkung.Name = "tbbemerkung"
        Me.tbbemerkung.Size = New System.Drawing.Size(170, 20)
        Me.tbbemerkung.TabIndex = 48
        Me.btnneu.Location = New System.Drawing.Point(120, 265)
        Me.btnneu.Name = "btnneu"
        Me.btnneu.Size = New System.Drawing.Size(100, 25)
        Me.btnneu.TabIndex = 49
        Me.btnneu.Text = "Neu"
        Me.btnneu.UseVisualStyleBackColor = True
        Me.btnspeichern.Location = New System.Drawing.Point(230, 265)
        Me.btnspeichern.Name = "btnspeichern"
        Me.btnspeichern.Size = New System.Drawing.Size(100, 25)
        Me.btnspeichern.TabIndex = 50
        Me.btnspeichern.Text = "Speichern"
        Me.btnspeichern.UseVisualStyleBackColor = True
        Me.btnloeschen.Location = New System.Drawing.Point(340, 265)
        Me.btnloeschen.Name = "btnloeschen"
        Me.btnloeschen.Size = New System.Drawing.Size(100, 25)
        Me.btnloeschen.TabIndex = 51
        Me.btnloeschen.Text = "Löschen"
        Me.btnloeschen.UseVisualStyleBackColor = True
        Me.lblanzahl.AutoSize = True
        Me.lblanzahl.Location = New System.Drawing.Point(460, 271)
        Me.lblanzahl.Name = "lblanzahl"
        Me.lblanzahl.Size = New System.Drawing.Size(80, 13)
        Me.lblanzahl.TabIndex = 52
        Me.lblanzahl.Text = "(0 Lieferanten)"
        Me.lblid.Visible = False
        Me.lblid.AutoSize = True
        Me.lblid.Location = New System.Drawing.Point(600, 271)
        Me.lblid.Name = "lblid"
        Me.lblid.Size = New System.Drawing.Size(0, 13)
        Me.lblid.TabIndex = 53
        Me.lblid.Text = ""
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.Location = New System.Drawing.Point(10, 300)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(995, 400)
        Me.DataGridView1.TabIndex = 54
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tblieferantennummer)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tbfirma)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tbansprechpartner)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tbstrasse)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.tbhausnr)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.tbplz)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.tbort)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.tbland)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.tbtelefona)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.tbtelefonb)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.tbfaxa)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.tbfaxb)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.tbemaila)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.tbemailb)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.tbinterneta)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.tbinternetb)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.tbsteuernummer)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.tbbank)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.tbbic)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.tbiban)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.tbskonto)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.tbzahlungsbedingungen)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.tbeigenekundennummer)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.tbbemerkung)
        Me.Controls.Add(Me.btnneu)
        Me.Controls.Add(Me.btnspeichern)
        Me.Controls.Add(Me.btnloeschen)
        Me.Controls.Add(Me.lblanzahl)
        Me.Controls.Add(Me.lblid)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "uclieferanten"
        Me.Size = New System.Drawing.Size(1017, 708)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tblieferantennummer As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbfirma As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbansprechpartner As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbstrasse As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbhausnr As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tbplz As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tbort As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tbland As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tbtelefona As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tbtelefonb As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tbfaxa As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tbfaxb As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tbemaila As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tbemailb As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents tbinterneta As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tbinternetb As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents tbsteuernummer As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents tbbank As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents tbbic As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents tbiban As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents tbskonto As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents tbzahlungsbedingungen As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents tbeigenekundennummer As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents tbbemerkung As System.Windows.Forms.TextBox
    Friend WithEvents btnneu As System.Windows.Forms.Button
    Friend WithEvents btnspeichern As System.Windows.Forms.Button
    Friend WithEvents btnloeschen As System.Windows.Forms.Button
    Friend WithEvents lblanzahl As System.Windows.Forms.Label
    Friend WithEvents lblid As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
End Class
