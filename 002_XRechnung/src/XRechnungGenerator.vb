' Builds an XRechnung e-invoice for one invoice number from a local SQL Server Compact database
' and saves it as XML at a path the user picks in a save dialog. Main reads the seller data from
' einstellungen and the invoice header from the first matching auftrag row. It then reads every
' matching auftrag row again as a line item and fills a ZUGFeRD InvoiceDescriptor from the
' s2industries library. Before the descriptor is built, required seller and buyer fields are
' checked in a fixed order, and the first gap shows a message box, sets Form1.fehler to 1 and
' leaves Main. GetCountryCode turns free-text country names into ZUGFeRD country codes and throws
' ArgumentException for unknown names, which Main catches. Line nets are summed, tax is grouped by
' rate and rounded once per rate, and the file is written as version 2.2 with the XRechnung
' profile.
Imports s2industries

Module XRechnungGenerator
    ''' <summary>
    ''' Generiert eine E-Rechnung im XRechnung-Format
    ''' </summary>
    Sub Main(rechnungsnummer As String)
        ' Verbindung zur Datenbank herstellen
        Dim connectionString As String = "Data Source=db.sdf; Password=<password>"
        ' The Using block disposes the connection on every path out of Main, including each Exit
        ' Sub after a failed check, so no explicit Close is needed.
        Using connection As New SqlServerCe.SqlCeConnection(connectionString)
            ' The settings, header, customer e-mail and positions queries all run on this one open
            ' connection, one after another.
            connection.Open()

            ' Daten aus den Tabellen abrufen
            ' Einstellungen abrufen
            Dim einstellungenReader As SqlServerCe.SqlCeDataReader = New SqlServerCe.SqlCeCommand("SELECT * FROM einstellungen", connection).ExecuteReader()

            ' These are declared without values, so every field stays Nothing when einstellungen
            ' has no row, and the String.IsNullOrEmpty checks below treat Nothing like an empty
            ' string.
            Dim firma_verkaeufer, strasse_verkaeufer, stadt_verkaeufer, plz_verkaeufer, land_verkaeufer, ibannr_verkaeufer, bicnr_verkaeufer, telefon_verkaeufer, steuernummer_verkaeufer, ustid_verkaeufer, email_verkaeufer, bank_verkaeufer As String

            ' Only the first row of einstellungen is read and any further rows are ignored; with
            ' no row at all, the seller checks stop at the company name.
            If einstellungenReader.Read() Then
                ' ToString on a DBNull column gives an empty string, so a NULL in the database
                ' fails the matching IsNullOrEmpty check later instead of throwing here.
                firma_verkaeufer = einstellungenReader("firma").ToString()
                strasse_verkaeufer = einstellungenReader("strasse").ToString()
                stadt_verkaeufer = einstellungenReader("stadt").ToString()
                plz_verkaeufer = einstellungenReader("plz").ToString()
                land_verkaeufer = einstellungenReader("land").ToString()
                ' The IBAN is taken from the column kontonummer and the BIC from the column blz.
                ibannr_verkaeufer = einstellungenReader("kontonummer").ToString()
                bicnr_verkaeufer = einstellungenReader("blz").ToString()
                telefon_verkaeufer = einstellungenReader("telefon").ToString()
                steuernummer_verkaeufer = einstellungenReader("steuernummer").ToString()
                ustid_verkaeufer = einstellungenReader("ustid").ToString()
                email_verkaeufer = einstellungenReader("email").ToString()
                bank_verkaeufer = einstellungenReader("bank").ToString()

            End If
            ' The reader is closed before the next command is executed on the same connection.
            einstellungenReader.Close()

            ' Daten für Verkäufer und Käufer abrufen
            Dim auftragsCommand As New SqlServerCe.SqlCeCommand("SELECT * FROM auftrag WHERE rechnungsnummer = @rechnungsnummer and art='Rechnung'", connection)
            ' The invoice number goes in as a parameter, so its text is never part of the SQL
            ' statement.
            auftragsCommand.Parameters.AddWithValue("@rechnungsnummer", rechnungsnummer)
            Dim auftragsReader As SqlServerCe.SqlCeDataReader = auftragsCommand.ExecuteReader()

            'rechnung_verkaeufer
            Dim firma_kaeufer, strasse_kaeufer, hausnummer_kaeufer, plz_kaeufer, ort_kaeufer, land_kaeufer, zahlungsbedingungen_verkaeufer, kundennummer_kaeufer, email_kaeufer As String
            ' A Date cannot hold Nothing; it starts at its default value (January 1 of year 1),
            ' which the later check uses to detect that no auftrag row was read.
            Dim rechnungsdatum_verkaeufer As Date
            ' auftrag holds one row per invoice line, since the positions query below reads the
            ' same rows, so the header fields come from the first row only.
            If auftragsReader.Read() Then
                ' Convert.ToDateTime throws InvalidCastException when the column is NULL, because
                ' DBNull cannot be converted, and Main does not catch that exception.
                rechnungsdatum_verkaeufer = Convert.ToDateTime(auftragsReader("rechnungsdatum"))
                ' Company, first name and last name are joined with commas, e.g. company "Beispiel
                ' GmbH" with both names empty gives "Beispiel GmbH, , "; because the separators
                ' are always added, the result is never empty once a row was read.
                firma_kaeufer = auftragsReader("firma").ToString() & ", " & auftragsReader("vorname").ToString() & ", " & auftragsReader("nachname").ToString()
                strasse_kaeufer = auftragsReader("strasse").ToString()
                hausnummer_kaeufer = auftragsReader("hausnummer").ToString()
                plz_kaeufer = auftragsReader("plz").ToString()
                ort_kaeufer = auftragsReader("ort").ToString()
                land_kaeufer = auftragsReader("land").ToString()
                zahlungsbedingungen_verkaeufer = auftragsReader("zahlungsbedingungen").ToString()
                kundennummer_kaeufer = auftragsReader("kundennummer").ToString()
            End If
            ' In VB a Nothing string compares equal to "", so when no auftrag row exists the
            ' payment-terms check that follows fires first and its message is shown.
            auftragsReader.Close()
            ' Pflichtfelder ohne XRechnung - Zahlungsbedingungen fehlen
            If zahlungsbedingungen_verkaeufer = "" Then
                ' Zahlungsbedingungen fehlen
                MessageBox.Show("Für die XRechnung müssen Zahlungsbedingungen bei der Rechnung hinterlegt sein." & vbCrLf & vbCrLf & "(z.B. Zahlung per Banküberweisung, Zahlungziel 14 Tage Brutto, Teilzahlung, Barzahlung etc.)" & vbCrLf & "Dies wird eingetragen beim Schreiben des Auftrages." & vbCrLf & vbCrLf & "Die XRechnung wurde nicht erstellt!", "Fehler beim Erstellen der XRechnung!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Each failed check follows the same pattern of one message box, Form1.fehler set
                ' to 1 and an immediate Exit Sub, so only the first missing field is reported per
                ' run and no file is written; Main only ever sets this flag to 1 and never back to
                ' 0.
                Form1.fehler = 1
                Exit Sub
            End If

            ' Pflichtfelder Verkäufer
            If String.IsNullOrEmpty(firma_verkaeufer) Then
                ' Firma(Verkäufer) fehlt
                MessageBox.Show("Das Feld 'Firma(Verkäufer)' enthält keine Daten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Form1.fehler = 1
                Exit Sub
            End If

            If String.IsNullOrEmpty(strasse_verkaeufer) Then
                ' Strasse(Verkäufer) fehlt
                MessageBox.Show("Das Feld 'Straße' enthält keine Daten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Form1.fehler = 1
                Exit Sub
            End If

            If String.IsNullOrEmpty(stadt_verkaeufer) Then
                ' Stadt(Verkäufer) fehlt
                MessageBox.Show("Das Feld 'Stadt(Verkäufer)' enthält keine Daten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Form1.fehler = 1
                Exit Sub
            End If

            If String.IsNullOrEmpty(plz_verkaeufer) Then
                ' Postleitzahl(Verkäufer) fehlt
                MessageBox.Show("Das Feld 'PLZ(Verkäufer)' enthält keine Daten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Form1.fehler = 1
                Exit Sub
            End If

            If String.IsNullOrEmpty(land_verkaeufer) Then
                ' Land(Verkäufer) fehlt
                MessageBox.Show("Das Feld 'Land(Verkäufer)' enthält keine Daten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Form1.fehler = 1
                Exit Sub
            End If

            If String.IsNullOrEmpty(ibannr_verkaeufer) Then
                ' IBAN(Verkäufer) fehlt
                MessageBox.Show("Das Feld 'IBAN(Verkäufer)' enthält keine Daten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Form1.fehler = 1
                Exit Sub
            End If

            If String.IsNullOrEmpty(bicnr_verkaeufer) Then
                ' BIC(Verkäufer) fehlt
                MessageBox.Show("Das Feld 'BIC(Verkäufer)' enthält keine Daten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)

                Form1.fehler = 1
                Exit Sub
            End If

            ' Phone, tax number, VAT ID and e-mail are all required because each one is used
            ' below, in the seller contact, the tax registrations or the electronic address.
            If String.IsNullOrEmpty(telefon_verkaeufer) Then
                ' Telefon(Verkäufer) fehlt
                MessageBox.Show("Das Feld 'Telefon(Verkäufer)' enthält keine Daten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Form1.fehler = 1
                Exit Sub
            End If

            If String.IsNullOrEmpty(steuernummer_verkaeufer) Then
                ' Steuernummer(Verkäufer) fehlt
                MessageBox.Show("Das Feld 'Steuernummer(Verkäufer)' enthält keine Daten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Form1.fehler = 1
                Exit Sub
            End If

            If String.IsNullOrEmpty(ustid_verkaeufer) Then
                ' USt-ID(Verkäufer) fehlt
                MessageBox.Show("Das Feld 'USt-ID(Verkäufer)' enthält keine Daten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Form1.fehler = 1
                Exit Sub
            End If

            If String.IsNullOrEmpty(email_verkaeufer) Then
                ' E-Mail(Verkäufer) fehlt
                MessageBox.Show("Das Feld 'E-Mail(Verkäufer)' enthält keine Daten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Form1.fehler = 1
                Exit Sub
            End If

            If String.IsNullOrEmpty(bank_verkaeufer) Then
                ' Bank(Verkäufer) fehlt
                MessageBox.Show("Das Feld 'Bank(Verkäufer)' enthält keine Daten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Form1.fehler = 1
                Exit Sub
            End If

            ' This catches the default date that is left when no auftrag row was read, because a
            ' row that was read replaces it or throws in the conversion above.
            If rechnungsdatum_verkaeufer = Nothing Then
                ' Rechnungsdatum(Verkäufer) fehlt
                MessageBox.Show("Das Feld 'Rechnungsdatum(Verkäufer)' enthält keine Daten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Form1.fehler = 1
                Exit Sub
            End If

            ' Pflichtfelder Käufer
            If String.IsNullOrEmpty(firma_kaeufer) Then
                ' Firma(Käufer) fehlt
                MessageBox.Show("Das Feld 'Käufername(Kunde)' enthält keine Daten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Because the joined buyer name always contains the comma separators, this check
                ' can only fail when no auftrag row exists.
                Form1.fehler = 1
                Exit Sub
            End If

            If String.IsNullOrEmpty(strasse_kaeufer) Then
                ' Strasse(Käufer) fehlt
                MessageBox.Show("Das Feld 'Käuferstraße(Kunde)' enthält keine Daten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Form1.fehler = 1
                Exit Sub
            End If

            ' Street and house number are checked separately because they are joined with a space
            ' into one street line for SetBuyer.
            If String.IsNullOrEmpty(hausnummer_kaeufer) Then
                ' Hausnummer(Käufer) fehlt
                MessageBox.Show("Das Feld 'Käuferhausnummer(Kunde)' enthält keine Daten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Form1.fehler = 1
                Exit Sub
            End If

            If String.IsNullOrEmpty(plz_kaeufer) Then
                ' Postleitzahl(Käufer) fehlt
                MessageBox.Show("Das Feld 'Käufer-PLZ(Kunde)' enthält keine Daten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Form1.fehler = 1
                Exit Sub
            End If

            If String.IsNullOrEmpty(ort_kaeufer) Then
                ' Stadt(Käufer) fehlt
                MessageBox.Show("Das Feld 'Käuferstadt(Kunde)' enthält keine Daten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Form1.fehler = 1
                Exit Sub
            End If

            If String.IsNullOrEmpty(land_kaeufer) Then
                ' Land(Käufer) fehlt
                MessageBox.Show("Das Feld 'Käuferland(Kunde)' enthält keine Daten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Form1.fehler = 1
                Exit Sub
            End If

            ' Länder konvertieren
            Dim sellerCountry, buyerCountry As ZUGFeRD.CountryCodes
            ' GetCountryCode throws an ArgumentException for an unknown country name. It is
            ' caught here, shown in a message box, and Form1.fehler is set.
            Try
                ' Both land values are known to be non-empty here, so GetCountryCode always gets a
                ' real string; the seller country is converted first, so an unknown seller country
                ' stops Main before the buyer country is checked.
                sellerCountry = GetCountryCode(land_verkaeufer)
                buyerCountry = GetCountryCode(land_kaeufer)
            Catch ex As ArgumentException
                ' The exception text shown here names the rejected country as it was passed in.
                MessageBox.Show(ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Form1.fehler = 1
                Exit Sub
            End Try

            ' Rechnungsobjekt erstellen
            Dim descriptor = ZUGFeRD.InvoiceDescriptor.CreateInvoice(rechnungsnummer, rechnungsdatum_verkaeufer, ZUGFeRD.CurrencyCodes.EUR)

            ' Rechnungstyp
            descriptor.Type = ZUGFeRD.InvoiceType.Invoice

            ' Prozesskennung
            descriptor.BusinessProcess = "urn:fdc:peppol.eu:2017:poacc:billing:01:1.0"

            ' Verkäufer
            descriptor.SetSeller(firma_verkaeufer, plz_verkaeufer, stadt_verkaeufer, strasse_verkaeufer, sellerCountry, Nothing, Nothing, Nothing)
            ' The tax number is registered under scheme FC and the VAT ID under scheme VA; both
            ' values were required above, so both registrations are always added.
            descriptor.AddSellerTaxRegistration(steuernummer_verkaeufer, ZUGFeRD.TaxRegistrationSchemeID.FC)
            descriptor.AddSellerTaxRegistration(ustid_verkaeufer, ZUGFeRD.TaxRegistrationSchemeID.VA)

            ' Verkäuferkontakt (SellerContact)
            Dim sellerContact As New ZUGFeRD.Contact
            ' The contact reuses the seller company name, together with the phone and e-mail from
            ' einstellungen.
            sellerContact.Name = firma_verkaeufer
            sellerContact.PhoneNo = telefon_verkaeufer
            sellerContact.EmailAddress = email_verkaeufer
            descriptor.SellerContact = sellerContact

            ' Elektronische Adresse des Verkäufers (SellerEMailAddress)
            descriptor.SetSellerElectronicAddress(email_verkaeufer, ZUGFeRD.ElectronicAddressSchemeIdentifiers.EM)

            ' Käufer
            descriptor.SetBuyer(firma_kaeufer, plz_kaeufer, ort_kaeufer, strasse_kaeufer + " " + hausnummer_kaeufer, buyerCountry, Nothing, Nothing)

            ' Elektronische Adresse des Käufers (BuyerEMailAddress)
            ' It is the e-mail of the customer with the invoice's customer number, empty when the
            ' customer has none.
            Dim kundenCommand As New SqlServerCe.SqlCeCommand("SELECT eMail FROM kunden WHERE Kundennummer = @kundennummer", connection)
            ' The customer number used for the lookup comes from the first auftrag row read above.
            kundenCommand.Parameters.AddWithValue("@kundennummer", kundennummer_kaeufer)
            email_kaeufer = Convert.ToString(kundenCommand.ExecuteScalar())
            descriptor.SetBuyerElectronicAddress(email_kaeufer, ZUGFeRD.ElectronicAddressSchemeIdentifiers.EM)

            ' Kaufreferenz
            descriptor.ReferenceOrderNo = "ohne"

            ' Bankverbindung
            Dim bankAccount As New ZUGFeRD.BankAccount
            ' IBAN, BIC and bank name were all required above, and this is the only creditor
            ' account the code adds to the descriptor.
            bankAccount.IBAN = ibannr_verkaeufer
            bankAccount.BIC = bicnr_verkaeufer
            bankAccount.Name = bank_verkaeufer
            descriptor.CreditorBankAccounts.Add(bankAccount)

            ' Zahlungsbedingungen (zwingend bei XRechnung)
            Dim paymentMeans As New ZUGFeRD.PaymentMeans
            ' The free-text payment terms of the invoice go into both PaymentMeans.Information and
            ' PaymentTerms.Description, while the means type is fixed to payment to a bank
            ' account.
            paymentMeans.TypeCode = ZUGFeRD.PaymentMeansTypeCodes.PaymentToBankAccount
            paymentMeans.Information = zahlungsbedingungen_verkaeufer
            descriptor.PaymentMeans = paymentMeans

            ' Zahlungsziel
            Dim terms As New ZUGFeRD.PaymentTerms
            terms.Description = zahlungsbedingungen_verkaeufer
            ' The due date is always the invoice date plus 30 days, whatever the terms text says;
            ' e.g. an invoice dated 15 January gets a due date of 14 February.
            terms.DueDate = rechnungsdatum_verkaeufer.AddDays(30)
            descriptor.PaymentTerms = terms

            ' Positionen
            ' Variablen für Summen initialisieren
            Dim netTotal As Decimal = 0D          ' Gesamtbetrag ohne MwSt.
            ' taxTotal is summed per line inside the loop but is reset and recomputed from the
            ' per-rate groups after it, so only that later value reaches SetTotals.
            Dim taxTotal As Decimal = 0D          ' Gesamte Mehrwertsteuer
            Dim grossTotal As Decimal = 0D        ' Bruttobetrag
            ' Dictionary zur Sammlung der MwSt.-Beträge nach Steuersätzen
            Dim taxSummary As New Dictionary(Of Decimal, Decimal) ' Key: Steuersatz, Value: Gesamtbetrag
            ' Lines with a rate of 0 or below add their net amount here instead of to taxSummary.
            Dim taxZeroAmount As Decimal = 0D     ' Gesamtbetrag steuerfreier Positionen

            ' SQL-Query für Positionen
            Dim query As String = "SELECT artikel, beschreibung, anzahl, prosteuer, npreis, bpreis, prorabatt FROM auftrag WHERE rechnungsnummer = @rechnungsnummer and art='Rechnung'"

            ' SQL-Abfrage vorbereiten und ausführen
            Using command As New SqlServerCe.SqlCeCommand(query, connection)
                ' Parameter hinzufügen und Wert festlegen
                command.Parameters.AddWithValue("@rechnungsnummer", rechnungsnummer)

                ' SQL-Abfrage ausführen und DataReader abrufen
                Using reader As SqlServerCe.SqlCeDataReader = command.ExecuteReader()
                    ' Schleife zum Lesen der Daten
                    While reader.Read()

                        ' Werte aus der Tabelle "positionen" lesen und zuweisen
                        Dim artikel, beschreibung As String
                        Dim anzahl, steuersatz, einzelbetrag, einzelbetrag_ohne_mwst, einzelbetrag_mwst, rabatt As Decimal

                        ' NULL/Leerstring prüfen und Trim() anwenden
                        artikel = reader("artikel").ToString().Replace(ChrW(160), " ").Trim()
                        beschreibung = reader("beschreibung").ToString().Replace(ChrW(160), " ").Trim()

                        ' Number columns drop every normal and non-breaking space, e.g. "1 000"
                        ' becomes "1000". Decimal.Parse then uses the current culture, so with
                        ' German settings "19,5" is 19.5. A NULL or empty column gives "", and
                        ' Parse throws FormatException, which Main does not catch.
                        anzahl = Decimal.Parse(reader("anzahl").ToString().Trim().Replace(ChrW(160), "").Replace(" ", ""))
                        steuersatz = Decimal.Parse(reader("prosteuer").ToString().Trim().Replace(ChrW(160), "").Replace(" ", ""))
                        einzelbetrag = Decimal.Parse(reader("npreis").ToString().Trim().Replace(ChrW(160), "").Replace(" ", ""))
                        rabatt = Decimal.Parse(reader("prorabatt").ToString().Trim().Replace(ChrW(160), "").Replace(" ", ""))
                        ' Berechnung des Einzelbetrags ohne MwSt. unter Berücksichtigung des Rabatts
                        ' Verwendung der Variable rabatt anstelle der separaten Abfrage
                        einzelbetrag_ohne_mwst = (einzelbetrag * rabatt / 100)            ' Rabattbetrag selesen
                        ' einzelbetrag_ohne_mwst holds the discount amount per unit. Example:
                        ' npreis 100 and prorabatt 10 give 10, so netto is 90, and with anzahl 3
                        ' the line net is 270.
                        Dim netto = einzelbetrag - einzelbetrag_ohne_mwst  ' Einzelbetrag abzgl. Rabattbetrag
                        Dim gesamtBetragOhneMwSt = netto * anzahl            'Gesamtbetrag ohne MwSt.

                        ' netTotal is the unrounded sum of all line nets, and SetTotals uses it
                        ' both as the line total and as the tax basis.
                        netTotal += gesamtBetragOhneMwSt
                        ' The per-line tax is unrounded, e.g. a line net of 270 at 19 gives 51.3;
                        ' it feeds only the interim taxTotal and grossTotal, which are replaced
                        ' after the loop.
                        einzelbetrag_mwst = gesamtBetragOhneMwSt * steuersatz / 100      ' Mehrwertsteuer berechnen
                        taxTotal += einzelbetrag_mwst          ' Mehrwertsteuer aufsummieren

                        ' MwSt.-Beträge nach Steuersätzen sammeln
                        Dim taxCategoryCode As ZUGFeRD.TaxCategoryCodes
                        ' Positive rates are grouped by value. Example: two lines at 19 with nets
                        ' 100 and 50 leave taxSummary(19) = 150, and a line at 7 adds a second
                        ' key.
                        If steuersatz > 0 Then
                            If taxSummary.ContainsKey(steuersatz) Then
                                ' Bestehenden Eintrag aktualisieren
                                taxSummary(steuersatz) += gesamtBetragOhneMwSt
                            Else
                                ' Neuen Eintrag hinzufügen
                                taxSummary(steuersatz) = gesamtBetragOhneMwSt
                            End If
                        Else
                            ' Bei 0 % Besteuerung 
                            taxZeroAmount += gesamtBetragOhneMwSt
                        End If

                        ' TaxCategoryCode bestimmen
                        If steuersatz > 0 Then
                            ' The category uses the same greater-than-zero test as the grouping
                            ' above, so each line's category matches its tax group: S for positive
                            ' rates, Z for zero and negative rates.
                            taxCategoryCode = ZUGFeRD.TaxCategoryCodes.S ' Normalsteuersatz
                        Else
                            taxCategoryCode = ZUGFeRD.TaxCategoryCodes.Z ' Nullsatz
                        End If
                        ' Gross is summed line by line here and set again from the rounded
                        ' per-rate tax total after the loop.
                        grossTotal += gesamtBetragOhneMwSt + einzelbetrag_mwst 'Bruttobetrag

                        ' Position hinzufügen (Gesamtbetrag der Position netto)
                        descriptor.AddTradeLineItem(
                        artikel,
                        beschreibung,
                        ZUGFeRD.QuantityCodes.C62,
                        anzahl,
                        netto,
                        netto,
                        anzahl,
                        gesamtBetragOhneMwSt,
                        ZUGFeRD.TaxTypes.VAT,
                        taxCategoryCode,
                        steuersatz)
                    End While
                End Using

            End Using ' Beendet das SQL-Command-Objekt
            ' Steuern (TradeTax) hinzufügen
            taxTotal = 0D
            ' One VAT entry is built per distinct positive rate, each with category S, matching
            ' the lines that carry that rate.
            For Each taxEntry In taxSummary
                Dim tax As New ZUGFeRD.Tax
                tax.TypeCode = ZUGFeRD.TaxTypes.VAT
                tax.CategoryCode = ZUGFeRD.TaxCategoryCodes.S ' Normalsteuersatz
                tax.Percent = taxEntry.Key               ' Steuersatz
                ' The basis is the unrounded net sum of all lines with this rate.
                tax.BasisAmount = taxEntry.Value         ' Gesamtbetrag ohne MwSt.
                ' Tax is rounded once per rate to two decimals, with halves rounded away from
                ' zero; e.g. a basis of 270.55 at 19 gives 51.4045, which rounds to 51.40, and
                ' 0.125 would become 0.13.
                taxTotal += Math.Round(taxEntry.Value * taxEntry.Key / 100, 2, MidpointRounding.AwayFromZero)
                descriptor.Taxes.Add(tax)
            Next
            ' The grand total is the unrounded net total plus the rounded per-rate taxes, so it
            ' can differ by cents from the line-by-line gross sum built in the loop.
            grossTotal = netTotal + taxTotal

            ' Steuerfreie Positionen hinzufügen, falls vorhanden
            If taxZeroAmount > 0 Then
                ' A zero-rate entry is added only when the zero-rated nets sum to more than zero;
                ' it adds nothing to taxTotal because its rate is 0.
                Dim taxZero As New ZUGFeRD.Tax
                taxZero.TypeCode = ZUGFeRD.TaxTypes.VAT
                taxZero.CategoryCode = ZUGFeRD.TaxCategoryCodes.Z ' Nullsatz BG-20
                taxZero.Percent = 0D                          ' Steuersatz 0 %
                taxZero.BasisAmount = taxZeroAmount           ' Gesamtbetrag der steuerfreien Positionen
                descriptor.Taxes.Add(taxZero)
            End If


            ' Gesamtsummen setzen
            descriptor.SetTotals(
            lineTotalAmount:=netTotal,           ' Gesamtnettobetrag
            chargeTotalAmount:=0D,               ' Zuschläge (falls vorhanden)
            allowanceTotalAmount:=0D,            ' Rabatte (falls vorhanden)
            taxBasisAmount:=netTotal,            ' Versteuerungsgrundlage
            taxTotalAmount:=taxTotal,            ' Gesamtsteuerbetrag
            grandTotalAmount:=grossTotal,        ' Bruttobetrag
            totalPrepaidAmount:=0D,              ' Vorauszahlungen (falls vorhanden)
            duePayableAmount:=grossTotal,        ' Zahlbetrag
            roundingAmount:=Nothing              ' Rundungsbetrag (falls vorhanden)
            )

            ' Speicherdialog anzeigen
            Dim saveFileDialog As New SaveFileDialog()
            saveFileDialog.Filter = "XML Dateien (*.xml)|*.xml"
            saveFileDialog.Title = "XRechnung speichern"
            ' The dialog proposes the name XRechnung_ followed by the invoice number and offers an
            ' .xml filter, but the user can still choose any path.
            saveFileDialog.FileName = "XRechnung_" & rechnungsnummer & ".xml"

            ' Cancelling the dialog skips the export and sets Form1.fehler.
            If saveFileDialog.ShowDialog() = DialogResult.OK Then
                ' Save writes the descriptor to this path as ZUGFeRD version 2.2 with the
                ' XRechnung profile, and a failure while writing is not caught in Main.
                Dim path = saveFileDialog.FileName
                ' XRechnung generieren und speichern
                descriptor.Save(path, ZUGFeRD.ZUGFeRDVersion.Version22, ZUGFeRD.Profile.XRechnung)
            Else
                ' Abbruch, wenn kein Speicherort angegeben wurde
                Form1.fehler = 1
            End If

        End Using
    End Sub

    ''' <summary>
    ''' Liefert einen CountryCodes-Enumerator anhand eines Ländernamens
    ''' </summary>
    ''' <param name="land">Land als String</param>
    ''' <returns>Länderkennzeichen ISO 3166</returns>
    ''' <exception cref="System.ArgumentException">Wirft eine Exception, wenn das übergebene Land nicht zugeordnet werden kann</exception>
    Function GetCountryCode(ByVal land As String) As ZUGFeRD.CountryCodes
        ' ToUpper uses the current culture before Trim, so " österreich " becomes "ÖSTERREICH" and
        ' matches AT; most cases list the ISO code, the English name and the German name.
        Select Case land.ToUpper.Trim
            Case "DE", "GERMANY", "DEUTSCHLAND"
                Return ZUGFeRD.CountryCodes.DE
            Case "AT", "AUSTRIA", "ÖSTERREICH"
                Return ZUGFeRD.CountryCodes.AT
            Case "FR", "FRANCE", "FRANKREICH"
                Return ZUGFeRD.CountryCodes.FR
            Case "IT", "ITALY", "ITALIEN"
                Return ZUGFeRD.CountryCodes.IT
            Case "ES", "SPAIN", "SPANIEN"
                Return ZUGFeRD.CountryCodes.ES
            Case "BE", "BELGIUM", "BELGIEN"
                Return ZUGFeRD.CountryCodes.BE
            Case "NL", "NETHERLANDS", "NIEDERLANDE", "HOLLAND"
                Return ZUGFeRD.CountryCodes.NL
            Case "LU", "LUXEMBOURG", "LUXEMBURG"
                Return ZUGFeRD.CountryCodes.LU
            Case "PT", "PORTUGAL"
                Return ZUGFeRD.CountryCodes.PT
            Case "IE", "IRELAND", "IRLAND"
                Return ZUGFeRD.CountryCodes.IE
            Case "GR", "GREECE", "GRIECHENLAND"
                Return ZUGFeRD.CountryCodes.GR
            Case "FI", "FINLAND", "FINNLAND"
                Return ZUGFeRD.CountryCodes.FI
            Case "DK", "DENMARK", "DÄNEMARK"
                Return ZUGFeRD.CountryCodes.DK
            Case "SE", "SWEDEN", "SCHWEDEN"
                Return ZUGFeRD.CountryCodes.SE
            Case "NO", "NORWAY", "NORWEGEN"
                Return ZUGFeRD.CountryCodes.NO
            Case "CH", "SWITZERLAND", "SCHWEIZ"
                Return ZUGFeRD.CountryCodes.CH
            Case "IS", "ICELAND", "ISLAND"
                ' Iceland is returned as the enum member IS_.
                Return ZUGFeRD.CountryCodes.IS_
            Case "LI", "LIECHTENSTEIN"
                Return ZUGFeRD.CountryCodes.LI
            Case "MT", "MALTA"
                Return ZUGFeRD.CountryCodes.MT
            Case "CY", "CYPRUS", "ZYPERN"
                Return ZUGFeRD.CountryCodes.CY
            Case "EE", "ESTONIA", "ESTLAND"
                Return ZUGFeRD.CountryCodes.EE
            Case "LV", "LATVIA", "LETTLAND"
                Return ZUGFeRD.CountryCodes.LV
            Case "LT", "LITHUANIA", "LITAUEN"
                Return ZUGFeRD.CountryCodes.LT
            Case "PL", "POLAND", "POLEN"
                Return ZUGFeRD.CountryCodes.PL
            Case "CZ", "CZECHIA", "TSCHECHIEN"
                Return ZUGFeRD.CountryCodes.CZ
            Case "SK", "SLOVAKIA", "SLOWAKEI"
                Return ZUGFeRD.CountryCodes.SK
            Case "HU", "HUNGARY", "UNGARN"
                Return ZUGFeRD.CountryCodes.HU
            Case "SI", "SLOVENIA", "SLOWENIEN"
                Return ZUGFeRD.CountryCodes.SI
            Case "HR", "CROATIA", "KROATIEN"
                Return ZUGFeRD.CountryCodes.HR
            Case "RO", "ROMANIA", "RUMÄNIEN"
                Return ZUGFeRD.CountryCodes.RO
            Case "BG", "BULGARIA", "BULGARIEN"
                Return ZUGFeRD.CountryCodes.BG
            Case "AL", "ALBANIA", "ALBANIEN"
                Return ZUGFeRD.CountryCodes.AL
            Case "MK", "NORTH MACEDONIA", "NORDMAZEDONIEN", "MAZEDONIEN"
                Return ZUGFeRD.CountryCodes.MK
            Case "RS", "SERBIA", "SERBIEN"
                Return ZUGFeRD.CountryCodes.RS
            Case "ME", "MONTENEGRO"
                Return ZUGFeRD.CountryCodes.ME
            Case "BA", "BOSNIA AND HERZEGOVINA", "BOSNIEN UND HERZEGOWINA"
                Return ZUGFeRD.CountryCodes.BA
            Case "MD", "MOLDOVA", "MOLDAWIEN"
                Return ZUGFeRD.CountryCodes.MD
            Case "UA", "UKRAINE"
                Return ZUGFeRD.CountryCodes.UA
            Case "BY", "BELARUS", "WEISSRUSSLAND"
                Return ZUGFeRD.CountryCodes.BY
            Case "RU", "RUSSIA", "RUSSLAND"
                Return ZUGFeRD.CountryCodes.RU
            Case "TR", "TURKEY", "TÜRKEI"
                Return ZUGFeRD.CountryCodes.TR
            ' Several aliases, including "UK", "GREAT BRITAIN" and "ENGLAND", all map to GB.
            Case "GB", "UNITED KINGDOM", "UK", "GREAT BRITAIN", "ENGLAND", "GROSSBRITANNIEN"
                Return ZUGFeRD.CountryCodes.GB
            ' Any text not listed, e.g. "USA" or an empty string, ends up here, and the exception
            ' message repeats the original input without trimming.
            Case Else
                ' Exception auslösen, wenn das Land nicht erkannt wird
                Throw New ArgumentException("Ungültiges oder nicht unterstütztes Land: " & land)
        End Select
    End Function
End Module
