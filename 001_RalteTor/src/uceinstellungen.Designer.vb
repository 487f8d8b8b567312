<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uceinstellungen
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
        Me.tbfirma = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbvorname = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbnachname = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tbstrasse = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tbhausnummer = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tbplz = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tbstadt = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tbland = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tbansprechpartner = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tbkurzbezeichnung = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tbtelefon = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tbfax = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tbemail = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tbinternet = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tbsteuernummer = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tbustid = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tbbank = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tbblz = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tbkontonummer = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.tbFeld1 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tbsmsbenutzer = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.tbsmspasswort = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.tbsmsnummer = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.tbemailbenutzer = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cbsichtbarimport = New System.Windows.Forms.CheckBox()
        Me.cbsichtbarkalender = New System.Windows.Forms.CheckBox()
        Me.cbsichtbarreparaturauftrag = New System.Windows.Forms.CheckBox()
        Me.cbsichtbarpos = New System.Windows.Forms.CheckBox()
        Me.cbsichtbarfinanz = New System.Windows.Forms.CheckBox()
        Me.btnspeichern = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.btnformulareditor = New System.Windows.Forms.Button()
        Me.btnweitere = New System.Windows.Forms.Button()
        Me.btnwoerterbuch = New System.Windows.Forms.Button()
        Me.btnagb = New System.Windows.Forms.Button()
        Me.btnkassenbuchonline = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Stammdaten"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Firma:"
        Me.tbfirma.Location = New System.Drawing.Point(110, 50)
        Me.tbfirma.Name = "tbfirma"
        Me.tbfirma.Size = New System.Drawing.Size(170, 20)
        Me.tbfirma.TabIndex = 2
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Vorname:"
        Me.tbvorname.Location = New System.Drawing.Point(110, 76)
        Me.tbvorname.Name = "tbvorname"
        Me.tbvorname.Size = New System.Drawing.Size(170, 20)
        Me.tbvorname.TabIndex = 4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Nachname:"
        Me.tbnachname.Location = New System.Drawing.Point(110, 102)
        Me.tbnachname.Name = "tbnachname"
        Me.tbnachname.Size = New System.Drawing.Size(170, 20)
        Me.tbnachname.TabIndex = 6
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
        Me.Label6.Text = "Hausnummer:"
        Me.tbhausnummer.Location = New System.Drawing.Point(110, 154)
        Me.tbhausnummer.Name = "tbhausnummer"
        Me.tbhausnummer.Size = New System.Drawing.Size(170, 20)
        Me.tbhausnummer.TabIndex = 10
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
        Me.Label8.Text = "Stadt:"
        Me.tbstadt.Location = New System.Drawing.Point(110, 206)
        Me.tbstadt.Name = "tbstadt"
        Me.tbstadt.Size = New System.Drawing.Size(170, 20)
        Me.tbstadt.TabIndex = 14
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
        Me.Label10.Location = New System.Drawing.Point(10, 261)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 13)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "Ansprechpartner:"
        Me.tbansprechpartner.Location = New System.Drawing.Point(110, 258)
        Me.tbansprechpartner.Name = "tbansprechpartner"
        Me.tbansprechpartner.Size = New System.Drawing.Size(170, 20)
        Me.tbansprechpartner.TabIndex = 18
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 287)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Kurzbezeichnung:"
        Me.tbkurzbezeichnung.Location = New System.Drawing.Point(110, 284)
        Me.tbkurzbezeichnung.Name = "tbkurzbezeichnung"
        Me.tbkurzbezeichnung.Size = New System.Drawing.Size(170, 20)
        Me.tbkurzbezeichnung.TabIndex = 20
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(300, 53)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 13)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Telefon:"
        Me.tbtelefon.Location = New System.Drawing.Point(400, 50)
        Me.tbtelefon.Name = "tbtelefon"
        Me.tbtelefon.Size = New System.Drawing.Size(170, 20)
        Me.tbtelefon.TabIndex = 22
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(300, 79)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 13)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Fax:"
        Me.tbfax.Location = New System.Drawing.Point(400, 76)
        Me.tbfax.Name = "tbfax"
        Me.tbfax.Size = New System.Drawing.Size(170, 20)
        Me.tbfax.TabIndex = 24
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(300, 105)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 13)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "E-Mail:"
        Me.tbemail.Location = New System.Drawing.Point(400, 102)
        Me.tbemail.Name = "tbemail"
        Me.tbemail.Size = New System.Drawing.Size(170, 20)
        Me.tbemail.TabIndex = 26
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(300, 131)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 13)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Internet:"
        Me.tbinternet.Location = New System.Drawing.Point(400, 128)
        Me.tbinternet.Name = "tbinternet"
        Me.tbinternet.Size = New System.Drawing.Size(170, 20)
        Me.tbinternet.TabIndex = 28
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(300, 157)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 13)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "Steuernummer:"
        Me.tbsteuernummer.Location = New System.Drawing.Point(400, 154)
        Me.tbsteuernummer.Name = "tbsteuernummer"
        Me.tbsteuernummer.Size = New System.Drawing.Size(170, 20)
        Me.tbsteuernummer.TabIndex = 30
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(300, 183)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 13)
        Me.Label17.TabIndex = 31
        Me.Label17.Text = "USt-IdNr.:"
        Me.tbustid.Location = New System.Drawing.Point(400, 180)
        Me.tbustid.Name = "tbustid"
        Me.tbustid.Size = New System.Drawing.Size(170, 20)
        Me.tbustid.TabIndex = 32
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(300, 209)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 13)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "Bank:"
        Me.tbbank.Location = New System.Drawing.Point(400, 206)
        Me.tbbank.Name = "tbbank"
        Me.tbbank.Size = New System.Drawing.Size(170, 20)
        Me.tbbank.TabIndex = 34
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(300, 235)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 13)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "BIC:"
        Me.tbblz.Location = New System.Drawing.Point(400, 232)
        Me.tbblz.Name = "tbblz"
        Me.tbblz.Size = New System.Drawing.Size(170, 20)
        Me.tbblz.TabIndex = 36
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(300, 261)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 13)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "IBAN:"
        Me.tbkontonummer.Location = New System.Drawing.Point(400, 258)
        Me.tbkontonummer.Name = "tbkontonummer"
        Me.tbkontonummer.Size = New System.Drawing.Size(170, 20)
        Me.tbkontonummer.TabIndex = 38
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(300, 287)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 13)
        Me.Label21.TabIndex = 39
        Me.Label21.Text = "Kontoinhaber:"
        Me.tbFeld1.Location = New System.Drawing.Point(400, 284)
        Me.tbFeld1.Name = "tbFeld1"
        Me.tbFeld1.Size = New System.Drawing.Size(170, 20)
        Me.tbFeld1.TabIndex = 40
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(600, 209)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 13)
        Me.Label22.TabIndex = 54
        Me.Label22.Text = "SMS-Benutzer:"
        Me.tbsmsbenutzer.Location = New System.Drawing.Point(700, 206)
        Me.tbsmsbenutzer.Name = "tbsmsbenutzer"
        Me.tbsmsbenutzer.Size = New System.Drawing.Size(170, 20)
        Me.tbsmsbenutzer.TabIndex = 55
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(600, 235)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 13)
        Me.Label25.TabIndex = 56
        Me.Label25.Text = "SMS-Passwort:"
        Me.tbsmspasswort.Location = New System.Drawing.Point(700, 232)
        Me.tbsmspasswort.Name = "tbsmspasswort"
        Me.tbsmspasswort.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.tbsmspasswort.Size = New System.Drawing.Size(170, 20)
        Me.tbsmspasswort.TabIndex = 57
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(600, 261)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 13)
        Me.Label26.TabIndex = 58
        Me.Label26.Text = "SMS an Nummer:"
        Me.tbsmsnummer.Location = New System.Drawing.Point(700, 258)
        Me.tbsmsnummer.Name = "tbsmsnummer"
        Me.tbsmsnummer.Size = New System.Drawing.Size(170, 20)
        Me.tbsmsnummer.TabIndex = 59
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(600, 287)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 13)
        Me.Label27.TabIndex = 60
        Me.Label27.Text = "Erinnerungs-E-Mail:"
        Me.tbemailbenutzer.Location = New System.Drawing.Point(700, 284)
        Me.tbemailbenutzer.Name = "tbemailbenutzer"
        Me.tbemailbenutzer.Size = New System.Drawing.Size(170, 20)
        Me.tbemailbenutzer.TabIndex = 61
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(600, 53)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 13)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "Module anzeigen:"
        Me.cbsichtbarimport.AutoSize = True
        Me.cbsichtbarimport.Location = New System.Drawing.Point(600, 75)
        Me.cbsichtbarimport.Name = "cbsichtbarimport"
        Me.cbsichtbarimport.Size = New System.Drawing.Size(150, 17)
        Me.cbsichtbarimport.TabIndex = 42
        Me.cbsichtbarimport.Text = "Import/Export"
        Me.cbsichtbarkalender.AutoSize = True
        Me.cbsichtbarkalender.Location = New System.Drawing.Point(600, 98)
        Me.cbsichtbarkalender.Name = "cbsichtbarkalender"
        Me.cbsichtbarkalender.Size = New System.Drawing.Size(150, 17)
        Me.cbsichtbarkalender.TabIndex = 43
        Me.cbsichtbarkalender.Text = "Kalender"
        Me.cbsichtbarreparaturauftrag.AutoSize = True
        Me.cbsichtbarreparaturauftrag.Location = New System.Drawing.Point(600, 121)
        Me.cbsichtbarreparaturauftrag.Name = "cbsichtbarreparaturauftrag"
        Me.cbsichtbarreparaturauftrag.Size = New System.Drawing.Size(150, 17)
        Me.cbsichtbarreparaturauftrag.TabIndex = 44
        Me.cbsichtbarreparaturauftrag.Text = "Reparaturauftrag"
        Me.cbsichtbarpos.AutoSize = True
        Me.cbsichtbarpos.Location = New System.Drawing.Point(600, 144)
        Me.cbsichtbarpos.Name = "cbsichtbarpos"
        Me.cbsichtbarpos.Size = New System.Drawing.Size(150, 17)
        Me.cbsichtbarpos.TabIndex = 45
        Me.cbsichtbarpos.Text = "POS - Point of Sale"
        Me.cbsichtbarfinanz.AutoSize = True
        Me.cbsichtbarfinanz.Location = New System.Drawing.Point(600, 167)
        Me.cbsichtbarfinanz.Name = "cbsichtbarfinanz"
        Me.cbsichtbarfinanz.Size = New System.Drawing.Size(150, 17)
        Me.cbsichtbarfinanz.TabIndex = 46
        Me.cbsichtbarfinanz.Text = "Finanzzentrale"
        Me.btnspeichern.Location = New System.Drawing.Point(120, 320)
        Me.btnspeichern.Name = "btnspeichern"
        Me.btnspeichern.Size = New System.Drawing.Size(100, 25)
        Me.btnspeichern.TabIndex = 47
        Me.btnspeichern.Text = "Speichern"
        Me.btnspeichern.UseVisualStyleBackColor = True
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(10, 405)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(120, 13)
        Me.Label24.TabIndex = 48
        Me.Label24.Text = "Weitere Einstellungen:"
        Me.btnformulareditor.Location = New System.Drawing.Point(10, 425)
        Me.btnformulareditor.Name = "btnformulareditor"
        Me.btnformulareditor.Size = New System.Drawing.Size(150, 25)
        Me.btnformulareditor.TabIndex = 49
        Me.btnformulareditor.Text = "Formulareditor"
        Me.btnformulareditor.UseVisualStyleBackColor = True
        Me.btnweitere.Location = New System.Drawing.Point(170, 425)
        Me.btnweitere.Name = "btnweitere"
        Me.btnweitere.Size = New System.Drawing.Size(150, 25)
        Me.btnweitere.TabIndex = 50
        Me.btnweitere.Text = "Erweiterte Einstellungen"
        Me.btnweitere.UseVisualStyleBackColor = True
        Me.btnwoerterbuch.Location = New System.Drawing.Point(330, 425)
        Me.btnwoerterbuch.Name = "btnwoerterbuch"
        Me.btnwoerterbuch.Size = New System.Drawing.Size(150, 25)
        Me.btnwoerterbuch.TabIndex = 51
        Me.btnwoerterbuch.Text = "Wörterbuch"
        Me.btnwoerterbuch.UseVisualStyleBackColor = True
        Me.btnagb.Location = New System.Drawing.Point(490, 425)
        Me.btnagb.Name = "btnagb"
        Me.btnagb.Size = New System.Drawing.Size(150, 25)
        Me.btnagb.TabIndex = 52
        Me.btnagb.Text = "AGB's"
        Me.btnagb.UseVisualStyleBackColor = True
        Me.btnkassenbuchonline.Location = New System.Drawing.Point(650, 425)
        Me.btnkassenbuchonline.Name = "btnkassenbuchonline"
        Me.btnkassenbuchonline.Size = New System.Drawing.Size(150, 25)
        Me.btnkassenbuchonline.TabIndex = 53
        Me.btnkassenbuchonline.Text = "Kassenbuch Online"
        Me.btnkassenbuchonline.UseVisualStyleBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tbfirma)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tbvorname)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tbnachname)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tbstrasse)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.tbhausnummer)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.tbplz)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.tbstadt)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.tbland)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.tbansprechpartner)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.tbkurzbezeichnung)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.tbtelefon)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.tbfax)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.tbemail)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.tbinternet)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.tbsteuernummer)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.tbustid)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.tbbank)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.tbblz)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.tbkontonummer)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.tbFeld1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.tbsmsbenutzer)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.tbsmspasswort)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.tbsmsnummer)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.tbemailbenutzer)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.cbsichtbarimport)
        Me.Controls.Add(Me.cbsichtbarkalender)
        Me.Controls.Add(Me.cbsichtbarreparaturauftrag)
        Me.Controls.Add(Me.cbsichtbarpos)
        Me.Controls.Add(Me.cbsichtbarfinanz)
        Me.Controls.Add(Me.btnspeichern)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.btnformulareditor)
        Me.Controls.Add(Me.btnweitere)
        Me.Controls.Add(Me.btnwoerterbuch)
        Me.Controls.Add(Me.btnagb)
        Me.Controls.Add(Me.btnkassenbuchonline)
        Me.Name = "uceinstellungen"
        Me.Size = New System.Drawing.Size(1017, 708)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbfirma As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbvorname As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbnachname As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbstrasse As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbhausnummer As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tbplz As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tbstadt As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tbland As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tbansprechpartner As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tbkurzbezeichnung As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tbtelefon As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tbfax As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tbemail As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tbinternet As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents tbsteuernummer As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tbustid As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents tbbank As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents tbblz As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents tbkontonummer As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents tbFeld1 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents tbsmsbenutzer As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents tbsmspasswort As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents tbsmsnummer As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents tbemailbenutzer As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cbsichtbarimport As System.Windows.Forms.CheckBox
    Friend WithEvents cbsichtbarkalender As System.Windows.Forms.CheckBox
    Friend WithEvents cbsichtbarreparaturauftrag As System.Windows.Forms.CheckBox
    Friend WithEvents cbsichtbarpos As System.Windows.Forms.CheckBox
    Friend WithEvents cbsichtbarfinanz As System.Windows.Forms.CheckBox
    Friend WithEvents btnspeichern As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents btnformulareditor As System.Windows.Forms.Button
    Friend WithEvents btnweitere As System.Windows.Forms.Button
    Friend WithEvents btnwoerterbuch As System.Windows.Forms.Button
    Friend WithEvents btnagb As System.Windows.Forms.Button
    Friend WithEvents btnkassenbuchonline As System.Windows.Forms.Button
End Class
