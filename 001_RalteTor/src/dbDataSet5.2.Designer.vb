Partial Public Class dbDataSet5
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dbDataSet5 = CType(MyBase.Clone,dbDataSet5)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("angebotnr")) Is Nothing) Then
                MyBase.Tables.Add(New angebotnrDataTable(ds.Tables("angebotnr")))
            End If
            If (Not (ds.Tables("artikel")) Is Nothing) Then
                MyBase.Tables.Add(New artikelDataTable(ds.Tables("artikel")))
            End If
            If (Not (ds.Tables("auftrag")) Is Nothing) Then
                MyBase.Tables.Add(New auftragDataTable(ds.Tables("auftrag")))
            End If
            If (Not (ds.Tables("auftrag2")) Is Nothing) Then
                MyBase.Tables.Add(New auftrag2DataTable(ds.Tables("auftrag2")))
            End If
            If (Not (ds.Tables("auftragsbestnr")) Is Nothing) Then
                MyBase.Tables.Add(New auftragsbestnrDataTable(ds.Tables("auftragsbestnr")))
            End If
            If (Not (ds.Tables("auftragzwei")) Is Nothing) Then
                MyBase.Tables.Add(New auftragzweiDataTable(ds.Tables("auftragzwei")))
            End If
            If (Not (ds.Tables("bestellnr")) Is Nothing) Then
                MyBase.Tables.Add(New bestellnrDataTable(ds.Tables("bestellnr")))
            End If
            If (Not (ds.Tables("einheit")) Is Nothing) Then
                MyBase.Tables.Add(New einheitDataTable(ds.Tables("einheit")))
            End If
            If (Not (ds.Tables("einstellungen")) Is Nothing) Then
                MyBase.Tables.Add(New einstellungenDataTable(ds.Tables("einstellungen")))
            End If
            If (Not (ds.Tables("formular")) Is Nothing) Then
                MyBase.Tables.Add(New formularDataTable(ds.Tables("formular")))
            End If
            If (Not (ds.Tables("formularangebot")) Is Nothing) Then
                MyBase.Tables.Add(New formularangebotDataTable(ds.Tables("formularangebot")))
            End If
            If (Not (ds.Tables("formularauftragsbestaetigung")) Is Nothing) Then
                MyBase.Tables.Add(New formularauftragsbestaetigungDataTable(ds.Tables("formularauftragsbestaetigung")))
            End If
            If (Not (ds.Tables("formularbestellung")) Is Nothing) Then
                MyBase.Tables.Add(New formularbestellungDataTable(ds.Tables("formularbestellung")))
            End If
            If (Not (ds.Tables("formulargutschrift")) Is Nothing) Then
                MyBase.Tables.Add(New formulargutschriftDataTable(ds.Tables("formulargutschrift")))
            End If
            If (Not (ds.Tables("formularkostenvoranschlag")) Is Nothing) Then
                MyBase.Tables.Add(New formularkostenvoranschlagDataTable(ds.Tables("formularkostenvoranschlag")))
            End If
            If (Not (ds.Tables("formularlieferschein")) Is Nothing) Then
                MyBase.Tables.Add(New formularlieferscheinDataTable(ds.Tables("formularlieferschein")))
            End If
            If (Not (ds.Tables("formularmahnung")) Is Nothing) Then
                MyBase.Tables.Add(New formularmahnungDataTable(ds.Tables("formularmahnung")))
            End If
            If (Not (ds.Tables("gutschriftnr")) Is Nothing) Then
                MyBase.Tables.Add(New gutschriftnrDataTable(ds.Tables("gutschriftnr")))
            End If
            If (Not (ds.Tables("inventur")) Is Nothing) Then
                MyBase.Tables.Add(New inventurDataTable(ds.Tables("inventur")))
            End If
            If (Not (ds.Tables("kalender")) Is Nothing) Then
                MyBase.Tables.Add(New kalenderDataTable(ds.Tables("kalender")))
            End If
            If (Not (ds.Tables("kasselokal")) Is Nothing) Then
                MyBase.Tables.Add(New kasselokalDataTable(ds.Tables("kasselokal")))
            End If
            If (Not (ds.Tables("kasselokalspeicher")) Is Nothing) Then
                MyBase.Tables.Add(New kasselokalspeicherDataTable(ds.Tables("kasselokalspeicher")))
            End If
            If (Not (ds.Tables("kassenbonnummer")) Is Nothing) Then
                MyBase.Tables.Add(New kassenbonnummerDataTable(ds.Tables("kassenbonnummer")))
            End If
            If (Not (ds.Tables("kassenbuch")) Is Nothing) Then
                MyBase.Tables.Add(New kassenbuchDataTable(ds.Tables("kassenbuch")))
            End If
            If (Not (ds.Tables("kassierer")) Is Nothing) Then
                MyBase.Tables.Add(New kassiererDataTable(ds.Tables("kassierer")))
            End If
            If (Not (ds.Tables("kategorie")) Is Nothing) Then
                MyBase.Tables.Add(New kategorieDataTable(ds.Tables("kategorie")))
            End If
            If (Not (ds.Tables("kostenvoranschlag")) Is Nothing) Then
                MyBase.Tables.Add(New kostenvoranschlagDataTable(ds.Tables("kostenvoranschlag")))
            End If
            If (Not (ds.Tables("kunden")) Is Nothing) Then
                MyBase.Tables.Add(New kundenDataTable(ds.Tables("kunden")))
            End If
            If (Not (ds.Tables("lieferart")) Is Nothing) Then
                MyBase.Tables.Add(New lieferartDataTable(ds.Tables("lieferart")))
            End If
            If (Not (ds.Tables("lieferscheinnr")) Is Nothing) Then
                MyBase.Tables.Add(New lieferscheinnrDataTable(ds.Tables("lieferscheinnr")))
            End If
            If (Not (ds.Tables("mahnung")) Is Nothing) Then
                MyBase.Tables.Add(New mahnungDataTable(ds.Tables("mahnung")))
            End If
            If (Not (ds.Tables("reparatur")) Is Nothing) Then
                MyBase.Tables.Add(New reparaturDataTable(ds.Tables("reparatur")))
            End If
            If (Not (ds.Tables("reparaturauftrag")) Is Nothing) Then
                MyBase.Tables.Add(New reparaturauftragDataTable(ds.Tables("reparaturauftrag")))
            End If
            If (Not (ds.Tables("reparaturstart")) Is Nothing) Then
                MyBase.Tables.Add(New reparaturstartDataTable(ds.Tables("reparaturstart")))
            End If
            If (Not (ds.Tables("rgnr")) Is Nothing) Then
                MyBase.Tables.Add(New rgnrDataTable(ds.Tables("rgnr")))
            End If
            If (Not (ds.Tables("woerterbuch")) Is Nothing) Then
                MyBase.Tables.Add(New woerterbuchDataTable(ds.Tables("woerterbuch")))
            End If
            If (Not (ds.Tables("zahlungsbedingungen")) Is Nothing) Then
                MyBase.Tables.Add(New zahlungsbedingungenDataTable(ds.Tables("zahlungsbedingungen")))
            End If
            If (Not (ds.Tables("kassenbuch1")) Is Nothing) Then
                MyBase.Tables.Add(New kassenbuch1DataTable(ds.Tables("kassenbuch1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableangebotnr = CType(MyBase.Tables("angebotnr"),angebotnrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableangebotnr) Is Nothing) Then
                Me.tableangebotnr.InitVars
            End If
        End If
        Me.tableartikel = CType(MyBase.Tables("artikel"),artikelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableartikel) Is Nothing) Then
                Me.tableartikel.InitVars
            End If
        End If
        Me.tableauftrag = CType(MyBase.Tables("auftrag"),auftragDataTable)
        If (initTable = true) Then
            If (Not (Me.tableauftrag) Is Nothing) Then
                Me.tableauftrag.InitVars
            End If
        End If
        Me.tableauftrag2 = CType(MyBase.Tables("auftrag2"),auftrag2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableauftrag2) Is Nothing) Then
                Me.tableauftrag2.InitVars
            End If
        End If
        Me.tableauftragsbestnr = CType(MyBase.Tables("auftragsbestnr"),auftragsbestnrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableauftragsbestnr) Is Nothing) Then
                Me.tableauftragsbestnr.InitVars
            End If
        End If
        Me.tableauftragzwei = CType(MyBase.Tables("auftragzwei"),auftragzweiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableauftragzwei) Is Nothing) Then
                Me.tableauftragzwei.InitVars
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
        Me.tableeinstellungen = CType(MyBase.Tables("einstellungen"),einstellungenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableeinstellungen) Is Nothing) Then
                Me.tableeinstellungen.InitVars
            End If
        End If
        Me.tableformular = CType(MyBase.Tables("formular"),formularDataTable)
        If (initTable = true) Then
            If (Not (Me.tableformular) Is Nothing) Then
                Me.tableformular.InitVars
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
        Me.tablegutschriftnr = CType(MyBase.Tables("gutschriftnr"),gutschriftnrDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegutschriftnr) Is Nothing) Then
                Me.tablegutschriftnr.InitVars
            End If
        End If
        Me.tableinventur = CType(MyBase.Tables("inventur"),inventurDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinventur) Is Nothing) Then
                Me.tableinventur.InitVars
            End If
        End If
        Me.tablekalender = CType(MyBase.Tables("kalender"),kalenderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekalender) Is Nothing) Then
                Me.tablekalender.InitVars
            End If
        End If
        Me.tablekasselokal = CType(MyBase.Tables("kasselokal"),kasselokalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekasselokal) Is Nothing) Then
                Me.tablekasselokal.InitVars
            End If
        End If
        Me.tablekasselokalspeicher = CType(MyBase.Tables("kasselokalspeicher"),kasselokalspeicherDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekasselokalspeicher) Is Nothing) Then
                Me.tablekasselokalspeicher.InitVars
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
        Me.tablekostenvoranschlag = CType(MyBase.Tables("kostenvoranschlag"),kostenvoranschlagDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekostenvoranschlag) Is Nothing) Then
                Me.tablekostenvoranschlag.InitVars
            End If
        End If
        Me.tablekunden = CType(MyBase.Tables("kunden"),kundenDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekunden) Is Nothing) Then
                Me.tablekunden.InitVars
            End If
        End If
        Me.tablelieferart = CType(MyBase.Tables("lieferart"),lieferartDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelieferart) Is Nothing) Then
                Me.tablelieferart.InitVars
            End If
        End If
        Me.tablelieferscheinnr = CType(MyBase.Tables("lieferscheinnr"),lieferscheinnrDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelieferscheinnr) Is Nothing) Then
                Me.tablelieferscheinnr.InitVars
            End If
        End If
        Me.tablemahnung = CType(MyBase.Tables("mahnung"),mahnungDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemahnung) Is Nothing) Then
                Me.tablemahnung.InitVars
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
        Me.tablereparaturstart = CType(MyBase.Tables("reparaturstart"),reparaturstartDataTable)
        If (initTable = true) Then
            If (Not (Me.tablereparaturstart) Is Nothing) Then
                Me.tablereparaturstart.InitVars
            End If
        End If
        Me.tablergnr = CType(MyBase.Tables("rgnr"),rgnrDataTable)
        If (initTable = true) Then
            If (Not (Me.tablergnr) Is Nothing) Then
                Me.tablergnr.InitVars
            End If
        End If
        Me.tablewoerterbuch = CType(MyBase.Tables("woerterbuch"),woerterbuchDataTable)
        If (initTable = true) Then
            If (Not (Me.tablewoerterbuch) Is Nothing) Then
                Me.tablewoerterbuch.InitVars
            End If
        End If
        Me.tablezahlungsbedingungen = CType(MyBase.Tables("zahlungsbedingungen"),zahlungsbedingungenDataTable)
        If (initTable = true) Then
            If (Not (Me.tablezahlungsbedingungen) Is Nothing) Then
                Me.tablezahlungsbedingungen.InitVars
            End If
        End If
        Me.tablekassenbuch1 = CType(MyBase.Tables("kassenbuch1"),kassenbuch1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablekassenbuch1) Is Nothing) Then
                Me.tablekassenbuch1.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dbDataSet5"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dbDataSet5.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableangebotnr = New angebotnrDataTable()
        MyBase.Tables.Add(Me.tableangebotnr)
        Me.tableartikel = New artikelDataTable()
        MyBase.Tables.Add(Me.tableartikel)
        Me.tableauftrag = New auftragDataTable()
        MyBase.Tables.Add(Me.tableauftrag)
        Me.tableauftrag2 = New auftrag2DataTable()
        MyBase.Tables.Add(Me.tableauftrag2)
        Me.tableauftragsbestnr = New auftragsbestnrDataTable()
        MyBase.Tables.Add(Me.tableauftragsbestnr)
        Me.tableauftragzwei = New auftragzweiDataTable()
        MyBase.Tables.Add(Me.tableauftragzwei)
        Me.tablebestellnr = New bestellnrDataTable()
        MyBase.Tables.Add(Me.tablebestellnr)
        Me.tableeinheit = New einheitDataTable()
        MyBase.Tables.Add(Me.tableeinheit)
        Me.tableeinstellungen = New einstellungenDataTable()
        MyBase.Tables.Add(Me.tableeinstellungen)
        Me.tableformular = New formularDataTable()
        MyBase.Tables.Add(Me.tableformular)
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
        Me.tablegutschriftnr = New gutschriftnrDataTable()
        MyBase.Tables.Add(Me.tablegutschriftnr)
        Me.tableinventur = New inventurDataTable()
        MyBase.Tables.Add(Me.tableinventur)
        Me.tablekalender = New kalenderDataTable()
        MyBase.Tables.Add(Me.tablekalender)
        Me.tablekasselokal = New kasselokalDataTable()
        MyBase.Tables.Add(Me.tablekasselokal)
        Me.tablekasselokalspeicher = New kasselokalspeicherDataTable()
        MyBase.Tables.Add(Me.tablekasselokalspeicher)
        Me.tablekassenbonnummer = New kassenbonnummerDataTable()
        MyBase.Tables.Add(Me.tablekassenbonnummer)
        Me.tablekassenbuch = New kassenbuchDataTable()
        MyBase.Tables.Add(Me.tablekassenbuch)
        Me.tablekassierer = New kassiererDataTable()
        MyBase.Tables.Add(Me.tablekassierer)
        Me.tablekategorie = New kategorieDataTable()
        MyBase.Tables.Add(Me.tablekategorie)
        Me.tablekostenvoranschlag = New kostenvoranschlagDataTable()
        MyBase.Tables.Add(Me.tablekostenvoranschlag)
        Me.tablekunden = New kundenDataTable()
        MyBase.Tables.Add(Me.tablekunden)
        Me.tablelieferart = New lieferartDataTable()
        MyBase.Tables.Add(Me.tablelieferart)
        Me.tablelieferscheinnr = New lieferscheinnrDataTable()
        MyBase.Tables.Add(Me.tablelieferscheinnr)
        Me.tablemahnung = New mahnungDataTable()
        MyBase.Tables.Add(Me.tablemahnung)
        Me.tablereparatur = New reparaturDataTable()
        MyBase.Tables.Add(Me.tablereparatur)
        Me.tablereparaturauftrag = New reparaturauftragDataTable()
        MyBase.Tables.Add(Me.tablereparaturauftrag)
        Me.tablereparaturstart = New reparaturstartDataTable()
        MyBase.Tables.Add(Me.tablereparaturstart)
        Me.tablergnr = New rgnrDataTable()
        MyBase.Tables.Add(Me.tablergnr)
        Me.tablewoerterbuch = New woerterbuchDataTable()
        MyBase.Tables.Add(Me.tablewoerterbuch)
        Me.tablezahlungsbedingungen = New zahlungsbedingungenDataTable()
        MyBase.Tables.Add(Me.tablezahlungsbedingungen)
        Me.tablekassenbuch1 = New kassenbuch1DataTable()
        MyBase.Tables.Add(Me.tablekassenbuch1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeangebotnr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeartikel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeauftrag() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeauftrag2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeauftragsbestnr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeauftragzwei() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializebestellnr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeeinheit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeeinstellungen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeformular() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeformularangebot() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeformularauftragsbestaetigung() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeformularbestellung() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeformulargutschrift() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeformularkostenvoranschlag() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeformularlieferschein() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeformularmahnung() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializegutschriftnr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeinventur() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializekalender() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializekasselokal() As Boolean
        Return false
    End Function
    
End Class
