Partial Public Class dbDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableauftrag = CType(MyBase.Tables("auftrag"),auftragDataTable)
        If (initTable = true) Then
            If (Not (Me.tableauftrag) Is Nothing) Then
                Me.tableauftrag.InitVars
            End If
        End If
        Me.tablekunden = CType(MyBase.Tables("kunden"),kundenDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekunden) Is Nothing) Then
                Me.tablekunden.InitVars
            End If
        End If
        Me.tableartikel = CType(MyBase.Tables("artikel"),artikelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableartikel) Is Nothing) Then
                Me.tableartikel.InitVars
            End If
        End If
        Me.tableeinstellungen = CType(MyBase.Tables("einstellungen"),einstellungenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableeinstellungen) Is Nothing) Then
                Me.tableeinstellungen.InitVars
            End If
        End If
        Me.tablelieferart = CType(MyBase.Tables("lieferart"),lieferartDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelieferart) Is Nothing) Then
                Me.tablelieferart.InitVars
            End If
        End If
        Me.tablezahlungsbedingungen = CType(MyBase.Tables("zahlungsbedingungen"),zahlungsbedingungenDataTable)
        If (initTable = true) Then
            If (Not (Me.tablezahlungsbedingungen) Is Nothing) Then
                Me.tablezahlungsbedingungen.InitVars
            End If
        End If
        Me.tablergnr = CType(MyBase.Tables("rgnr"),rgnrDataTable)
        If (initTable = true) Then
            If (Not (Me.tablergnr) Is Nothing) Then
                Me.tablergnr.InitVars
            End If
        End If
        Me.tableangebotnr = CType(MyBase.Tables("angebotnr"),angebotnrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableangebotnr) Is Nothing) Then
                Me.tableangebotnr.InitVars
            End If
        End If
        Me.tableauftragsbestnr = CType(MyBase.Tables("auftragsbestnr"),auftragsbestnrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableauftragsbestnr) Is Nothing) Then
                Me.tableauftragsbestnr.InitVars
            End If
        End If
        Me.tablegutschriftnr = CType(MyBase.Tables("gutschriftnr"),gutschriftnrDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegutschriftnr) Is Nothing) Then
                Me.tablegutschriftnr.InitVars
            End If
        End If
        Me.tablelieferscheinnr = CType(MyBase.Tables("lieferscheinnr"),lieferscheinnrDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelieferscheinnr) Is Nothing) Then
                Me.tablelieferscheinnr.InitVars
            End If
        End If
        Me.tableinventur = CType(MyBase.Tables("inventur"),inventurDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinventur) Is Nothing) Then
                Me.tableinventur.InitVars
            End If
        End If
        Me.tableauftragzwei = CType(MyBase.Tables("auftragzwei"),auftragzweiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableauftragzwei) Is Nothing) Then
                Me.tableauftragzwei.InitVars
            End If
        End If
        Me.tablekunden1 = CType(MyBase.Tables("kunden1"),kunden1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablekunden1) Is Nothing) Then
                Me.tablekunden1.InitVars
            End If
        End If
        Me.tableangebotnr1 = CType(MyBase.Tables("angebotnr1"),angebotnr1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableangebotnr1) Is Nothing) Then
                Me.tableangebotnr1.InitVars
            End If
        End If
        Me.tableartikel1 = CType(MyBase.Tables("artikel1"),artikel1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableartikel1) Is Nothing) Then
                Me.tableartikel1.InitVars
            End If
        End If
        Me.tableauftrag1 = CType(MyBase.Tables("auftrag1"),auftrag1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableauftrag1) Is Nothing) Then
                Me.tableauftrag1.InitVars
            End If
        End If
        Me.tableauftrag2 = CType(MyBase.Tables("auftrag2"),auftrag2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableauftrag2) Is Nothing) Then
                Me.tableauftrag2.InitVars
            End If
        End If
        Me.tableauftragsbestnr1 = CType(MyBase.Tables("auftragsbestnr1"),auftragsbestnr1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableauftragsbestnr1) Is Nothing) Then
                Me.tableauftragsbestnr1.InitVars
            End If
        End If
        Me.tableauftragzwei1 = CType(MyBase.Tables("auftragzwei1"),auftragzwei1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableauftragzwei1) Is Nothing) Then
                Me.tableauftragzwei1.InitVars
            End If
        End If
        Me.tablebestellnr = CType(MyBase.Tables("bestellnr"),bestellnrDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebestellnr) Is Nothing) Then
                Me.tablebestellnr.InitVars
            End If
        End If
        Me.tableeinheit = CType(MyBase.Tables("einheit"),einheitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableeinheit) Is Nothing) Then
                Me.tableeinheit.InitVars
            End If
        End If
        Me.tableeinstellungen1 = CType(MyBase.Tables("einstellungen1"),einstellungen1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableeinstellungen1) Is Nothing) Then
                Me.tableeinstellungen1.InitVars
            End If
        End If
        Me.tableformular = CType(MyBase.Tables("formular"),formularDataTable)
        If (initTable = true) Then
            If (Not (Me.tableformular) Is Nothing) Then
                Me.tableformular.InitVars
            End If
        End If
        Me.tablegutschriftnr1 = CType(MyBase.Tables("gutschriftnr1"),gutschriftnr1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablegutschriftnr1) Is Nothing) Then
                Me.tablegutschriftnr1.InitVars
            End If
        End If
        Me.tableinventur1 = CType(MyBase.Tables("inventur1"),inventur1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableinventur1) Is Nothing) Then
                Me.tableinventur1.InitVars
            End If
        End If
        Me.tablekalender = CType(MyBase.Tables("kalender"),kalenderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekalender) Is Nothing) Then
                Me.tablekalender.InitVars
            End If
        End If
        Me.tablekostenvoranschlag = CType(MyBase.Tables("kostenvoranschlag"),kostenvoranschlagDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekostenvoranschlag) Is Nothing) Then
                Me.tablekostenvoranschlag.InitVars
            End If
        End If
        Me.tablelieferart1 = CType(MyBase.Tables("lieferart1"),lieferart1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablelieferart1) Is Nothing) Then
                Me.tablelieferart1.InitVars
            End If
        End If
        Me.tablelieferscheinnr1 = CType(MyBase.Tables("lieferscheinnr1"),lieferscheinnr1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablelieferscheinnr1) Is Nothing) Then
                Me.tablelieferscheinnr1.InitVars
            End If
        End If
        Me.tablergnr1 = CType(MyBase.Tables("rgnr1"),rgnr1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablergnr1) Is Nothing) Then
                Me.tablergnr1.InitVars
            End If
        End If
        Me.tablezahlungsbedingungen1 = CType(MyBase.Tables("zahlungsbedingungen1"),zahlungsbedingungen1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablezahlungsbedingungen1) Is Nothing) Then
                Me.tablezahlungsbedingungen1.InitVars
            End If
        End If
        Me.tablereparatur = CType(MyBase.Tables("reparatur"),reparaturDataTable)
        If (initTable = true) Then
            If (Not (Me.tablereparatur) Is Nothing) Then
                Me.tablereparatur.InitVars
            End If
        End If
        Me.tablereparaturauftrag = CType(MyBase.Tables("reparaturauftrag"),reparaturauftragDataTable)
        If (initTable = true) Then
            If (Not (Me.tablereparaturauftrag) Is Nothing) Then
                Me.tablereparaturauftrag.InitVars
            End If
        End If
        Me.tableformularangebot = CType(MyBase.Tables("formularangebot"),formularangebotDataTable)
        If (initTable = true) Then
            If (Not (Me.tableformularangebot) Is Nothing) Then
                Me.tableformularangebot.InitVars
            End If
        End If
        Me.tableformularauftragsbestaetigung = CType(MyBase.Tables("formularauftragsbestaetigung"),formularauftragsbestaetigungDataTable)
        If (initTable = true) Then
            If (Not (Me.tableformularauftragsbestaetigung) Is Nothing) Then
                Me.tableformularauftragsbestaetigung.InitVars
            End If
        End If
        Me.tableformularbestellung = CType(MyBase.Tables("formularbestellung"),formularbestellungDataTable)
        If (initTable = true) Then
            If (Not (Me.tableformularbestellung) Is Nothing) Then
                Me.tableformularbestellung.InitVars
            End If
        End If
        Me.tableformulargutschrift = CType(MyBase.Tables("formulargutschrift"),formulargutschriftDataTable)
        If (initTable = true) Then
            If (Not (Me.tableformulargutschrift) Is Nothing) Then
                Me.tableformulargutschrift.InitVars
            End If
        End If
        Me.tableformularkostenvoranschlag = CType(MyBase.Tables("formularkostenvoranschlag"),formularkostenvoranschlagDataTable)
        If (initTable = true) Then
            If (Not (Me.tableformularkostenvoranschlag) Is Nothing) Then
                Me.tableformularkostenvoranschlag.InitVars
            End If
        End If
        Me.tableformularlieferschein = CType(MyBase.Tables("formularlieferschein"),formularlieferscheinDataTable)
        If (initTable = true) Then
            If (Not (Me.tableformularlieferschein) Is Nothing) Then
                Me.tableformularlieferschein.InitVars
            End If
        End If
        Me.tableformularmahnung = CType(MyBase.Tables("formularmahnung"),formularmahnungDataTable)
        If (initTable = true) Then
            If (Not (Me.tableformularmahnung) Is Nothing) Then
                Me.tableformularmahnung.InitVars
            End If
        End If
        Me.tablemahnung = CType(MyBase.Tables("mahnung"),mahnungDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemahnung) Is Nothing) Then
                Me.tablemahnung.InitVars
            End If
        End If
        Me.tablekasselokalspeicher = CType(MyBase.Tables("kasselokalspeicher"),kasselokalspeicherDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekasselokalspeicher) Is Nothing) Then
                Me.tablekasselokalspeicher.InitVars
            End If
        End If
        Me.tableangebotnr2 = CType(MyBase.Tables("angebotnr2"),angebotnr2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableangebotnr2) Is Nothing) Then
                Me.tableangebotnr2.InitVars
            End If
        End If
        Me.tableartikel2 = CType(MyBase.Tables("artikel2"),artikel2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableartikel2) Is Nothing) Then
                Me.tableartikel2.InitVars
            End If
        End If
        Me.tableauftrag3 = CType(MyBase.Tables("auftrag3"),auftrag3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableauftrag3) Is Nothing) Then
                Me.tableauftrag3.InitVars
            End If
        End If
        Me.tableauftrag21 = CType(MyBase.Tables("auftrag21"),auftrag21DataTable)
        If (initTable = true) Then
            If (Not (Me.tableauftrag21) Is Nothing) Then
                Me.tableauftrag21.InitVars
            End If
        End If
        Me.tableauftragsbestnr2 = CType(MyBase.Tables("auftragsbestnr2"),auftragsbestnr2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableauftragsbestnr2) Is Nothing) Then
                Me.tableauftragsbestnr2.InitVars
            End If
        End If
        Me.tableauftragzwei2 = CType(MyBase.Tables("auftragzwei2"),auftragzwei2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableauftragzwei2) Is Nothing) Then
                Me.tableauftragzwei2.InitVars
            End If
        End If
        Me.tablebestellnr1 = CType(MyBase.Tables("bestellnr1"),bestellnr1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablebestellnr1) Is Nothing) Then
                Me.tablebestellnr1.InitVars
            End If
        End If
        Me.tableeinheit1 = CType(MyBase.Tables("einheit1"),einheit1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableeinheit1) Is Nothing) Then
                Me.tableeinheit1.InitVars
            End If
        End If
        Me.tableeinstellungen2 = CType(MyBase.Tables("einstellungen2"),einstellungen2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableeinstellungen2) Is Nothing) Then
                Me.tableeinstellungen2.InitVars
            End If
        End If
        Me.tableformular1 = CType(MyBase.Tables("formular1"),formular1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableformular1) Is Nothing) Then
                Me.tableformular1.InitVars
            End If
        End If
        Me.tableformularangebot1 = CType(MyBase.Tables("formularangebot1"),formularangebot1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableformularangebot1) Is Nothing) Then
                Me.tableformularangebot1.InitVars
            End If
        End If
        Me.tableformularauftragsbestaetigung1 = CType(MyBase.Tables("formularauftragsbestaetigung1"),formularauftragsbestaetigung1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableformularauftragsbestaetigung1) Is Nothing) Then
                Me.tableformularauftragsbestaetigung1.InitVars
            End If
        End If
        Me.tableformularbestellung1 = CType(MyBase.Tables("formularbestellung1"),formularbestellung1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableformularbestellung1) Is Nothing) Then
                Me.tableformularbestellung1.InitVars
            End If
        End If
        Me.tableformulargutschrift1 = CType(MyBase.Tables("formulargutschrift1"),formulargutschrift1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableformulargutschrift1) Is Nothing) Then
                Me.tableformulargutschrift1.InitVars
            End If
        End If
        Me.tableformularkostenvoranschlag1 = CType(MyBase.Tables("formularkostenvoranschlag1"),formularkostenvoranschlag1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableformularkostenvoranschlag1) Is Nothing) Then
                Me.tableformularkostenvoranschlag1.InitVars
            End If
        End If
        Me.tableformularlieferschein1 = CType(MyBase.Tables("formularlieferschein1"),formularlieferschein1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableformularlieferschein1) Is Nothing) Then
                Me.tableformularlieferschein1.InitVars
            End If
        End If
        Me.tableformularmahnung1 = CType(MyBase.Tables("formularmahnung1"),formularmahnung1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableformularmahnung1) Is Nothing) Then
                Me.tableformularmahnung1.InitVars
            End If
        End If
        Me.tablegutschriftnr2 = CType(MyBase.Tables("gutschriftnr2"),gutschriftnr2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablegutschriftnr2) Is Nothing) Then
                Me.tablegutschriftnr2.InitVars
            End If
        End If
        Me.tableinventur2 = CType(MyBase.Tables("inventur2"),inventur2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableinventur2) Is Nothing) Then
                Me.tableinventur2.InitVars
            End If
        End If
        Me.tablekalender1 = CType(MyBase.Tables("kalender1"),kalender1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablekalender1) Is Nothing) Then
                Me.tablekalender1.InitVars
            End If
        End If
        Me.tablekasselokal = CType(MyBase.Tables("kasselokal"),kasselokalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekasselokal) Is Nothing) Then
                Me.tablekasselokal.InitVars
            End If
        End If
        Me.tablekassenbestand = CType(MyBase.Tables("kassenbestand"),kassenbestandDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekassenbestand) Is Nothing) Then
                Me.tablekassenbestand.InitVars
            End If
        End If
        Me.tablekassenbonnummer = CType(MyBase.Tables("kassenbonnummer"),kassenbonnummerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekassenbonnummer) Is Nothing) Then
                Me.tablekassenbonnummer.InitVars
            End If
        End If
        Me.tablekassenbuch = CType(MyBase.Tables("kassenbuch"),kassenbuchDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekassenbuch) Is Nothing) Then
                Me.tablekassenbuch.InitVars
            End If
        End If
        Me.tablekassierer = CType(MyBase.Tables("kassierer"),kassiererDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekassierer) Is Nothing) Then
                Me.tablekassierer.InitVars
            End If
        End If
        Me.tablekategorie = CType(MyBase.Tables("kategorie"),kategorieDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekategorie) Is Nothing) Then
                Me.tablekategorie.InitVars
            End If
        End If
        Me.tablekostenvoranschlag1 = CType(MyBase.Tables("kostenvoranschlag1"),kostenvoranschlag1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablekostenvoranschlag1) Is Nothing) Then
                Me.tablekostenvoranschlag1.InitVars
            End If
        End If
        Me.tablekunden2 = CType(MyBase.Tables("kunden2"),kunden2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablekunden2) Is Nothing) Then
                Me.tablekunden2.InitVars
            End If
        End If
        Me.tablelieferart2 = CType(MyBase.Tables("lieferart2"),lieferart2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablelieferart2) Is Nothing) Then
                Me.tablelieferart2.InitVars
            End If
        End If
        Me.tablelieferscheinnr2 = CType(MyBase.Tables("lieferscheinnr2"),lieferscheinnr2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablelieferscheinnr2) Is Nothing) Then
                Me.tablelieferscheinnr2.InitVars
            End If
        End If
        Me.tablemahnung1 = CType(MyBase.Tables("mahnung1"),mahnung1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablemahnung1) Is Nothing) Then
                Me.tablemahnung1.InitVars
            End If
        End If
        Me.tablereparatur1 = CType(MyBase.Tables("reparatur1"),reparatur1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablereparatur1) Is Nothing) Then
                Me.tablereparatur1.InitVars
            End If
        End If
        Me.tablereparaturauftrag1 = CType(MyBase.Tables("reparaturauftrag1"),reparaturauftrag1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablereparaturauftrag1) Is Nothing) Then
                Me.tablereparaturauftrag1.InitVars
            End If
        End If
        Me.tablereparaturstart = CType(MyBase.Tables("reparaturstart"),reparaturstartDataTable)
        If (initTable = true) Then
            If (Not (Me.tablereparaturstart) Is Nothing) Then
                Me.tablereparaturstart.InitVars
            End If
        End If
        Me.tablergnr2 = CType(MyBase.Tables("rgnr2"),rgnr2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablergnr2) Is Nothing) Then
                Me.tablergnr2.InitVars
            End If
        End If
        Me.tablewoerterbuch = CType(MyBase.Tables("woerterbuch"),woerterbuchDataTable)
        If (initTable = true) Then
            If (Not (Me.tablewoerterbuch) Is Nothing) Then
                Me.tablewoerterbuch.InitVars
            End If
        End If
        Me.tablezahlungsbedingungen2 = CType(MyBase.Tables("zahlungsbedingungen2"),zahlungsbedingungen2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablezahlungsbedingungen2) Is Nothing) Then
                Me.tablezahlungsbedingungen2.InitVars
            End If
        End If
        Me.tableauftragbezahlt = CType(MyBase.Tables("auftragbezahlt"),auftragbezahltDataTable)
        If (initTable = true) Then
            If (Not (Me.tableauftragbezahlt) Is Nothing) Then
                Me.tableauftragbezahlt.InitVars
            End If
        End If
        Me.tablebondruck = CType(MyBase.Tables("bondruck"),bondruckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebondruck) Is Nothing) Then
                Me.tablebondruck.InitVars
            End If
        End If
        Me.tablesmstext = CType(MyBase.Tables("smstext"),smstextDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesmstext) Is Nothing) Then
                Me.tablesmstext.InitVars
            End If
        End If
        Me.tableusers = CType(MyBase.Tables("users"),usersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableusers) Is Nothing) Then
                Me.tableusers.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dbDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dbDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableauftrag = New auftragDataTable()
        MyBase.Tables.Add(Me.tableauftrag)
        Me.tablekunden = New kundenDataTable()
        MyBase.Tables.Add(Me.tablekunden)
        Me.tableartikel = New artikelDataTable()
        MyBase.Tables.Add(Me.tableartikel)
        Me.tableeinstellungen = New einstellungenDataTable()
        MyBase.Tables.Add(Me.tableeinstellungen)
        Me.tablelieferart = New lieferartDataTable()
        MyBase.Tables.Add(Me.tablelieferart)
        Me.tablezahlungsbedingungen = New zahlungsbedingungenDataTable()
        MyBase.Tables.Add(Me.tablezahlungsbedingungen)
        Me.tablergnr = New rgnrDataTable()
        MyBase.Tables.Add(Me.tablergnr)
        Me.tableangebotnr = New angebotnrDataTable()
        MyBase.Tables.Add(Me.tableangebotnr)
        Me.tableauftragsbestnr = New auftragsbestnrDataTable()
        MyBase.Tables.Add(Me.tableauftragsbestnr)
        Me.tablegutschriftnr = New gutschriftnrDataTable()
        MyBase.Tables.Add(Me.tablegutschriftnr)
        Me.tablelieferscheinnr = New lieferscheinnrDataTable()
        MyBase.Tables.Add(Me.tablelieferscheinnr)
        Me.tableinventur = New inventurDataTable()
        MyBase.Tables.Add(Me.tableinventur)
        Me.tableauftragzwei = New auftragzweiDataTable()
        MyBase.Tables.Add(Me.tableauftragzwei)
        Me.tablekunden1 = New kunden1DataTable()
        MyBase.Tables.Add(Me.tablekunden1)
        Me.tableangebotnr1 = New angebotnr1DataTable()
        MyBase.Tables.Add(Me.tableangebotnr1)
        Me.tableartikel1 = New artikel1DataTable()
        MyBase.Tables.Add(Me.tableartikel1)
        Me.tableauftrag1 = New auftrag1DataTable()
        MyBase.Tables.Add(Me.tableauftrag1)
        Me.tableauftrag2 = New auftrag2DataTable()
        MyBase.Tables.Add(Me.tableauftrag2)
        Me.tableauftragsbestnr1 = New auftragsbestnr1DataTable()
        MyBase.Tables.Add(Me.tableauftragsbestnr1)
        Me.tableauftragzwei1 = New auftragzwei1DataTable()
        MyBase.Tables.Add(Me.tableauftragzwei1)
        Me.tablebestellnr = New bestellnrDataTable()
        MyBase.Tables.Add(Me.tablebestellnr)
        Me.tableeinheit = New einheitDataTable()
        MyBase.Tables.Add(Me.tableeinheit)
        Me.tableeinstellungen1 = New einstellungen1DataTable()
        MyBase.Tables.Add(Me.tableeinstellungen1)
        Me.tableformular = New formularDataTable()
        MyBase.Tables.Add(Me.tableformular)
        Me.tablegutschriftnr1 = New gutschriftnr1DataTable()
        MyBase.Tables.Add(Me.tablegutschriftnr1)
        Me.tableinventur1 = New inventur1DataTable()
        MyBase.Tables.Add(Me.tableinventur1)
        Me.tablekalender = New kalenderDataTable()
        MyBase.Tables.Add(Me.tablekalender)
        Me.tablekostenvoranschlag = New kostenvoranschlagDataTable()
        MyBase.Tables.Add(Me.tablekostenvoranschlag)
        Me.tablelieferart1 = New lieferart1DataTable()
        MyBase.Tables.Add(Me.tablelieferart1)
        Me.tablelieferscheinnr1 = New lieferscheinnr1DataTable()
        MyBase.Tables.Add(Me.tablelieferscheinnr1)
        Me.tablergnr1 = New rgnr1DataTable()
        MyBase.Tables.Add(Me.tablergnr1)
        Me.tablezahlungsbedingungen1 = New zahlungsbedingungen1DataTable()
        MyBase.Tables.Add(Me.tablezahlungsbedingungen1)
        Me.tablereparatur = New reparaturDataTable()
        MyBase.Tables.Add(Me.tablereparatur)
        Me.tablereparaturauftrag = New reparaturauftragDataTable()
        MyBase.Tables.Add(Me.tablereparaturauftrag)
        Me.tableformularangebot = New formularangebotDataTable()
        MyBase.Tables.Add(Me.tableformularangebot)
        Me.tableformularauftragsbestaetigung = New formularauftragsbestaetigungDataTable()
        MyBase.Tables.Add(Me.tableformularauftragsbestaetigung)
        Me.tableformularbestellung = New formularbestellungDataTable()
        MyBase.Tables.Add(Me.tableformularbestellung)
        Me.tableformulargutschrift = New formulargutschriftDataTable()
        MyBase.Tables.Add(Me.tableformulargutschrift)
        Me.tableformularkostenvoranschlag = New formularkostenvoranschlagDataTable()
        MyBase.Tables.Add(Me.tableformularkostenvoranschlag)
        Me.tableformularlieferschein = New formularlieferscheinDataTable()
        MyBase.Tables.Add(Me.tableformularlieferschein)
        Me.tableformularmahnung = New formularmahnungDataTable()
        MyBase.Tables.Add(Me.tableformularmahnung)
        Me.tablemahnung = New mahnungDataTable()
        MyBase.Tables.Add(Me.tablemahnung)
        Me.tablekasselokalspeicher = New kasselokalspeicherDataTable()
        MyBase.Tables.Add(Me.tablekasselokalspeicher)
        Me.tableangebotnr2 = New angebotnr2DataTable()
        MyBase.Tables.Add(Me.tableangebotnr2)
        Me.tableartikel2 = New artikel2DataTable()
        MyBase.Tables.Add(Me.tableartikel2)
        Me.tableauftrag3 = New auftrag3DataTable()
        MyBase.Tables.Add(Me.tableauftrag3)
        Me.tableauftrag21 = New auftrag21DataTable()
        MyBase.Tables.Add(Me.tableauftrag21)
        Me.tableauftragsbestnr2 = New auftragsbestnr2DataTable()
        MyBase.Tables.Add(Me.tableauftragsbestnr2)
        Me.tableauftragzwei2 = New auftragzwei2DataTable()
        MyBase.Tables.Add(Me.tableauftragzwei2)
        Me.tablebestellnr1 = New bestellnr1DataTable()
        MyBase.Tables.Add(Me.tablebestellnr1)
        Me.tableeinheit1 = New einheit1DataTable()
        MyBase.Tables.Add(Me.tableeinheit1)
        Me.tableeinstellungen2 = New einstellungen2DataTable()
        MyBase.Tables.Add(Me.tableeinstellungen2)
        Me.tableformular1 = New formular1DataTable()
        MyBase.Tables.Add(Me.tableformular1)
        Me.tableformularangebot1 = New formularangebot1DataTable()
        MyBase.Tables.Add(Me.tableformularangebot1)
        Me.tableformularauftragsbestaetigung1 = New formularauftragsbestaetigung1DataTable()
        MyBase.Tables.Add(Me.tableformularauftragsbestaetigung1)
        Me.tableformularbestellung1 = New formularbestellung1DataTable()
        MyBase.Tables.Add(Me.tableformularbestellung1)
        Me.tableformulargutschrift1 = New formulargutschrift1DataTable()
        MyBase.Tables.Add(Me.tableformulargutschrift1)
        Me.tableformularkostenvoranschlag1 = New formularkostenvoranschlag1DataTable()
        MyBase.Tables.Add(Me.tableformularkostenvoranschlag1)
        Me.tableformularlieferschein1 = New formularlieferschein1DataTable()
        MyBase.Tables.Add(Me.tableformularlieferschein1)
        Me.tableformularmahnung1 = New formularmahnung1DataTable()
        MyBase.Tables.Add(Me.tableformularmahnung1)
        Me.tablegutschriftnr2 = New gutschriftnr2DataTable()
        MyBase.Tables.Add(Me.tablegutschriftnr2)
        Me.tableinventur2 = New inventur2DataTable()
        MyBase.Tables.Add(Me.tableinventur2)
        Me.tablekalender1 = New kalender1DataTable()
        MyBase.Tables.Add(Me.tablekalender1)
        Me.tablekasselokal = New kasselokalDataTable()
        MyBase.Tables.Add(Me.tablekasselokal)
        Me.tablekassenbestand = New kassenbestandDataTable()
        MyBase.Tables.Add(Me.tablekassenbestand)
        Me.tablekassenbonnummer = New kassenbonnummerDataTable()
        MyBase.Tables.Add(Me.tablekassenbonnummer)
        Me.tablekassenbuch = New kassenbuchDataTable()
        MyBase.Tables.Add(Me.tablekassenbuch)
        Me.tablekassierer = New kassiererDataTable()
        MyBase.Tables.Add(Me.tablekassierer)
        Me.tablekategorie = New kategorieDataTable()
        MyBase.Tables.Add(Me.tablekategorie)
        Me.tablekostenvoranschlag1 = New kostenvoranschlag1DataTable()
        MyBase.Tables.Add(Me.tablekostenvoranschlag1)
        Me.tablekunden2 = New kunden2DataTable()
        MyBase.Tables.Add(Me.tablekunden2)
        Me.tablelieferart2 = New lieferart2DataTable()
        MyBase.Tables.Add(Me.tablelieferart2)
        Me.tablelieferscheinnr2 = New lieferscheinnr2DataTable()
        MyBase.Tables.Add(Me.tablelieferscheinnr2)
        Me.tablemahnung1 = New mahnung1DataTable()
        MyBase.Tables.Add(Me.tablemahnung1)
        Me.tablereparatur1 = New reparatur1DataTable()
        MyBase.Tables.Add(Me.tablereparatur1)
        Me.tablereparaturauftrag1 = New reparaturauftrag1DataTable()
        MyBase.Tables.Add(Me.tablereparaturauftrag1)
        Me.tablereparaturstart = New reparaturstartDataTable()
        MyBase.Tables.Add(Me.tablereparaturstart)
        Me.tablergnr2 = New rgnr2DataTable()
        MyBase.Tables.Add(Me.tablergnr2)
        Me.tablewoerterbuch = New woerterbuchDataTable()
        MyBase.Tables.Add(Me.tablewoerterbuch)
        Me.tablezahlungsbedingungen2 = New zahlungsbedingungen2DataTable()
        MyBase.Tables.Add(Me.tablezahlungsbedingungen2)
        Me.tableauftragbezahlt = New auftragbezahltDataTable()
        MyBase.Tables.Add(Me.tableauftragbezahlt)
        Me.tablebondruck = New bondruckDataTable()
        MyBase.Tables.Add(Me.tablebondruck)
        Me.tablesmstext = New smstextDataTable()
        MyBase.Tables.Add(Me.tablesmstext)
        Me.tableusers = New usersDataTable()
        MyBase.Tables.Add(Me.tableusers)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeauftrag() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializekunden() As Boolean
        Return false
    End Function
    
End Class
