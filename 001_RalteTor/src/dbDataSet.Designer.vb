Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dbDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dbDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableauftrag As auftragDataTable
    
    Private tablekunden As kundenDataTable
    
    Private tableartikel As artikelDataTable
    
    Private tableeinstellungen As einstellungenDataTable
    
    Private tablelieferart As lieferartDataTable
    
    Private tablezahlungsbedingungen As zahlungsbedingungenDataTable
    
    Private tablergnr As rgnrDataTable
    
    Private tableangebotnr As angebotnrDataTable
    
    Private tableauftragsbestnr As auftragsbestnrDataTable
    
    Private tablegutschriftnr As gutschriftnrDataTable
    
    Private tablelieferscheinnr As lieferscheinnrDataTable
    
    Private tableinventur As inventurDataTable
    
    Private tableauftragzwei As auftragzweiDataTable
    
    Private tablekunden1 As kunden1DataTable
    
    Private tableangebotnr1 As angebotnr1DataTable
    
    Private tableartikel1 As artikel1DataTable
    
    Private tableauftrag1 As auftrag1DataTable
    
    Private tableauftrag2 As auftrag2DataTable
    
    Private tableauftragsbestnr1 As auftragsbestnr1DataTable
    
    Private tableauftragzwei1 As auftragzwei1DataTable
    
    Private tablebestellnr As bestellnrDataTable
    
    Private tableeinheit As einheitDataTable
    
    Private tableeinstellungen1 As einstellungen1DataTable
    
    Private tableformular As formularDataTable
    
    Private tablegutschriftnr1 As gutschriftnr1DataTable
    
    Private tableinventur1 As inventur1DataTable
    
    Private tablekalender As kalenderDataTable
    
    Private tablekostenvoranschlag As kostenvoranschlagDataTable
    
    Private tablelieferart1 As lieferart1DataTable
    
    Private tablelieferscheinnr1 As lieferscheinnr1DataTable
    
    Private tablergnr1 As rgnr1DataTable
    
    Private tablezahlungsbedingungen1 As zahlungsbedingungen1DataTable
    
    Private tablereparatur As reparaturDataTable
    
    Private tablereparaturauftrag As reparaturauftragDataTable
    
    Private tableformularangebot As formularangebotDataTable
    
    Private tableformularauftragsbestaetigung As formularauftragsbestaetigungDataTable
    
    Private tableformularbestellung As formularbestellungDataTable
    
    Private tableformulargutschrift As formulargutschriftDataTable
    
    Private tableformularkostenvoranschlag As formularkostenvoranschlagDataTable
    
    Private tableformularlieferschein As formularlieferscheinDataTable
    
    Private tableformularmahnung As formularmahnungDataTable
    
    Private tablemahnung As mahnungDataTable
    
    Private tablekasselokalspeicher As kasselokalspeicherDataTable
    
    Private tableangebotnr2 As angebotnr2DataTable
    
    Private tableartikel2 As artikel2DataTable
    
    Private tableauftrag3 As auftrag3DataTable
    
    Private tableauftrag21 As auftrag21DataTable
    
    Private tableauftragsbestnr2 As auftragsbestnr2DataTable
    
    Private tableauftragzwei2 As auftragzwei2DataTable
    
    Private tablebestellnr1 As bestellnr1DataTable
    
    Private tableeinheit1 As einheit1DataTable
    
    Private tableeinstellungen2 As einstellungen2DataTable
    
    Private tableformular1 As formular1DataTable
    
    Private tableformularangebot1 As formularangebot1DataTable
    
    Private tableformularauftragsbestaetigung1 As formularauftragsbestaetigung1DataTable
    
    Private tableformularbestellung1 As formularbestellung1DataTable
    
    Private tableformulargutschrift1 As formulargutschrift1DataTable
    
    Private tableformularkostenvoranschlag1 As formularkostenvoranschlag1DataTable
    
    Private tableformularlieferschein1 As formularlieferschein1DataTable
    
    Private tableformularmahnung1 As formularmahnung1DataTable
    
    Private tablegutschriftnr2 As gutschriftnr2DataTable
    
    Private tableinventur2 As inventur2DataTable
    
    Private tablekalender1 As kalender1DataTable
    
    Private tablekasselokal As kasselokalDataTable
    
    Private tablekassenbestand As kassenbestandDataTable
    
    Private tablekassenbonnummer As kassenbonnummerDataTable
    
    Private tablekassenbuch As kassenbuchDataTable
    
    Private tablekassierer As kassiererDataTable
    
    Private tablekategorie As kategorieDataTable
    
    Private tablekostenvoranschlag1 As kostenvoranschlag1DataTable
    
    Private tablekunden2 As kunden2DataTable
    
    Private tablelieferart2 As lieferart2DataTable
    
    Private tablelieferscheinnr2 As lieferscheinnr2DataTable
    
    Private tablemahnung1 As mahnung1DataTable
    
    Private tablereparatur1 As reparatur1DataTable
    
    Private tablereparaturauftrag1 As reparaturauftrag1DataTable
    
    Private tablereparaturstart As reparaturstartDataTable
    
    Private tablergnr2 As rgnr2DataTable
    
    Private tablewoerterbuch As woerterbuchDataTable
    
    Private tablezahlungsbedingungen2 As zahlungsbedingungen2DataTable
    
    Private tableauftragbezahlt As auftragbezahltDataTable
    
    Private tablebondruck As bondruckDataTable
    
    Private tablesmstext As smstextDataTable
    
    Private tableusers As usersDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("auftrag")) Is Nothing) Then
                MyBase.Tables.Add(New auftragDataTable(ds.Tables("auftrag")))
            End If
            If (Not (ds.Tables("kunden")) Is Nothing) Then
                MyBase.Tables.Add(New kundenDataTable(ds.Tables("kunden")))
            End If
            If (Not (ds.Tables("artikel")) Is Nothing) Then
                MyBase.Tables.Add(New artikelDataTable(ds.Tables("artikel")))
            End If
            If (Not (ds.Tables("einstellungen")) Is Nothing) Then
                MyBase.Tables.Add(New einstellungenDataTable(ds.Tables("einstellungen")))
            End If
            If (Not (ds.Tables("lieferart")) Is Nothing) Then
                MyBase.Tables.Add(New lieferartDataTable(ds.Tables("lieferart")))
            End If
            If (Not (ds.Tables("zahlungsbedingungen")) Is Nothing) Then
                MyBase.Tables.Add(New zahlungsbedingungenDataTable(ds.Tables("zahlungsbedingungen")))
            End If
            If (Not (ds.Tables("rgnr")) Is Nothing) Then
                MyBase.Tables.Add(New rgnrDataTable(ds.Tables("rgnr")))
            End If
            If (Not (ds.Tables("angebotnr")) Is Nothing) Then
                MyBase.Tables.Add(New angebotnrDataTable(ds.Tables("angebotnr")))
            End If
            If (Not (ds.Tables("auftragsbestnr")) Is Nothing) Then
                MyBase.Tables.Add(New auftragsbestnrDataTable(ds.Tables("auftragsbestnr")))
            End If
            If (Not (ds.Tables("gutschriftnr")) Is Nothing) Then
                MyBase.Tables.Add(New gutschriftnrDataTable(ds.Tables("gutschriftnr")))
            End If
            If (Not (ds.Tables("lieferscheinnr")) Is Nothing) Then
                MyBase.Tables.Add(New lieferscheinnrDataTable(ds.Tables("lieferscheinnr")))
            End If
            If (Not (ds.Tables("inventur")) Is Nothing) Then
                MyBase.Tables.Add(New inventurDataTable(ds.Tables("inventur")))
            End If
            If (Not (ds.Tables("auftragzwei")) Is Nothing) Then
                MyBase.Tables.Add(New auftragzweiDataTable(ds.Tables("auftragzwei")))
            End If
            If (Not (ds.Tables("kunden1")) Is Nothing) Then
                MyBase.Tables.Add(New kunden1DataTable(ds.Tables("kunden1")))
            End If
            If (Not (ds.Tables("angebotnr1")) Is Nothing) Then
                MyBase.Tables.Add(New angebotnr1DataTable(ds.Tables("angebotnr1")))
            End If
            If (Not (ds.Tables("artikel1")) Is Nothing) Then
                MyBase.Tables.Add(New artikel1DataTable(ds.Tables("artikel1")))
            End If
            If (Not (ds.Tables("auftrag1")) Is Nothing) Then
                MyBase.Tables.Add(New auftrag1DataTable(ds.Tables("auftrag1")))
            End If
            If (Not (ds.Tables("auftrag2")) Is Nothing) Then
                MyBase.Tables.Add(New auftrag2DataTable(ds.Tables("auftrag2")))
            End If
            If (Not (ds.Tables("auftragsbestnr1")) Is Nothing) Then
                MyBase.Tables.Add(New auftragsbestnr1DataTable(ds.Tables("auftragsbestnr1")))
            End If
            If (Not (ds.Tables("auftragzwei1")) Is Nothing) Then
                MyBase.Tables.Add(New auftragzwei1DataTable(ds.Tables("auftragzwei1")))
            End If
            If (Not (ds.Tables("bestellnr")) Is Nothing) Then
                MyBase.Tables.Add(New bestellnrDataTable(ds.Tables("bestellnr")))
            End If
            If (Not (ds.Tables("einheit")) Is Nothing) Then
                MyBase.Tables.Add(New einheitDataTable(ds.Tables("einheit")))
            End If
            If (Not (ds.Tables("einstellungen1")) Is Nothing) Then
                MyBase.Tables.Add(New einstellungen1DataTable(ds.Tables("einstellungen1")))
            End If
            If (Not (ds.Tables("formular")) Is Nothing) Then
                MyBase.Tables.Add(New formularDataTable(ds.Tables("formular")))
            End If
            If (Not (ds.Tables("gutschriftnr1")) Is Nothing) Then
                MyBase.Tables.Add(New gutschriftnr1DataTable(ds.Tables("gutschriftnr1")))
            End If
            If (Not (ds.Tables("inventur1")) Is Nothing) Then
                MyBase.Tables.Add(New inventur1DataTable(ds.Tables("inventur1")))
            End If
            If (Not (ds.Tables("kalender")) Is Nothing) Then
                MyBase.Tables.Add(New kalenderDataTable(ds.Tables("kalender")))
            End If
            If (Not (ds.Tables("kostenvoranschlag")) Is Nothing) Then
                MyBase.Tables.Add(New kostenvoranschlagDataTable(ds.Tables("kostenvoranschlag")))
            End If
            If (Not (ds.Tables("lieferart1")) Is Nothing) Then
                MyBase.Tables.Add(New lieferart1DataTable(ds.Tables("lieferart1")))
            End If
            If (Not (ds.Tables("lieferscheinnr1")) Is Nothing) Then
                MyBase.Tables.Add(New lieferscheinnr1DataTable(ds.Tables("lieferscheinnr1")))
            End If
            If (Not (ds.Tables("rgnr1")) Is Nothing) Then
                MyBase.Tables.Add(New rgnr1DataTable(ds.Tables("rgnr1")))
            End If
            If (Not (ds.Tables("zahlungsbedingungen1")) Is Nothing) Then
                MyBase.Tables.Add(New zahlungsbedingungen1DataTable(ds.Tables("zahlungsbedingungen1")))
            End If
            If (Not (ds.Tables("reparatur")) Is Nothing) Then
                MyBase.Tables.Add(New reparaturDataTable(ds.Tables("reparatur")))
            End If
            If (Not (ds.Tables("reparaturauftrag")) Is Nothing) Then
                MyBase.Tables.Add(New reparaturauftragDataTable(ds.Tables("reparaturauftrag")))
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
            If (Not (ds.Tables("mahnung")) Is Nothing) Then
                MyBase.Tables.Add(New mahnungDataTable(ds.Tables("mahnung")))
            End If
            If (Not (ds.Tables("kasselokalspeicher")) Is Nothing) Then
                MyBase.Tables.Add(New kasselokalspeicherDataTable(ds.Tables("kasselokalspeicher")))
            End If
            If (Not (ds.Tables("angebotnr2")) Is Nothing) Then
                MyBase.Tables.Add(New angebotnr2DataTable(ds.Tables("angebotnr2")))
            End If
            If (Not (ds.Tables("artikel2")) Is Nothing) Then
                MyBase.Tables.Add(New artikel2DataTable(ds.Tables("artikel2")))
            End If
            If (Not (ds.Tables("auftrag3")) Is Nothing) Then
                MyBase.Tables.Add(New auftrag3DataTable(ds.Tables("auftrag3")))
            End If
            If (Not (ds.Tables("auftrag21")) Is Nothing) Then
                MyBase.Tables.Add(New auftrag21DataTable(ds.Tables("auftrag21")))
            End If
            If (Not (ds.Tables("auftragsbestnr2")) Is Nothing) Then
                MyBase.Tables.Add(New auftragsbestnr2DataTable(ds.Tables("auftragsbestnr2")))
            End If
            If (Not (ds.Tables("auftragzwei2")) Is Nothing) Then
                MyBase.Tables.Add(New auftragzwei2DataTable(ds.Tables("auftragzwei2")))
            End If
            If (Not (ds.Tables("bestellnr1")) Is Nothing) Then
                MyBase.Tables.Add(New bestellnr1DataTable(ds.Tables("bestellnr1")))
            End If
            If (Not (ds.Tables("einheit1")) Is Nothing) Then
                MyBase.Tables.Add(New einheit1DataTable(ds.Tables("einheit1")))
            End If
            If (Not (ds.Tables("einstellungen2")) Is Nothing) Then
                MyBase.Tables.Add(New einstellungen2DataTable(ds.Tables("einstellungen2")))
            End If
            If (Not (ds.Tables("formular1")) Is Nothing) Then
                MyBase.Tables.Add(New formular1DataTable(ds.Tables("formular1")))
            End If
            If (Not (ds.Tables("formularangebot1")) Is Nothing) Then
                MyBase.Tables.Add(New formularangebot1DataTable(ds.Tables("formularangebot1")))
            End If
            If (Not (ds.Tables("formularauftragsbestaetigung1")) Is Nothing) Then
                MyBase.Tables.Add(New formularauftragsbestaetigung1DataTable(ds.Tables("formularauftragsbestaetigung1")))
            End If
            If (Not (ds.Tables("formularbestellung1")) Is Nothing) Then
                MyBase.Tables.Add(New formularbestellung1DataTable(ds.Tables("formularbestellung1")))
            End If
            If (Not (ds.Tables("formulargutschrift1")) Is Nothing) Then
                MyBase.Tables.Add(New formulargutschrift1DataTable(ds.Tables("formulargutschrift1")))
            End If
            If (Not (ds.Tables("formularkostenvoranschlag1")) Is Nothing) Then
                MyBase.Tables.Add(New formularkostenvoranschlag1DataTable(ds.Tables("formularkostenvoranschlag1")))
            End If
            If (Not (ds.Tables("formularlieferschein1")) Is Nothing) Then
                MyBase.Tables.Add(New formularlieferschein1DataTable(ds.Tables("formularlieferschein1")))
            End If
            If (Not (ds.Tables("formularmahnung1")) Is Nothing) Then
                MyBase.Tables.Add(New formularmahnung1DataTable(ds.Tables("formularmahnung1")))
            End If
            If (Not (ds.Tables("gutschriftnr2")) Is Nothing) Then
                MyBase.Tables.Add(New gutschriftnr2DataTable(ds.Tables("gutschriftnr2")))
            End If
            If (Not (ds.Tables("inventur2")) Is Nothing) Then
                MyBase.Tables.Add(New inventur2DataTable(ds.Tables("inventur2")))
            End If
            If (Not (ds.Tables("kalender1")) Is Nothing) Then
                MyBase.Tables.Add(New kalender1DataTable(ds.Tables("kalender1")))
            End If
            If (Not (ds.Tables("kasselokal")) Is Nothing) Then
                MyBase.Tables.Add(New kasselokalDataTable(ds.Tables("kasselokal")))
            End If
            If (Not (ds.Tables("kassenbestand")) Is Nothing) Then
                MyBase.Tables.Add(New kassenbestandDataTable(ds.Tables("kassenbestand")))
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
            If (Not (ds.Tables("kostenvoranschlag1")) Is Nothing) Then
                MyBase.Tables.Add(New kostenvoranschlag1DataTable(ds.Tables("kostenvoranschlag1")))
            End If
            If (Not (ds.Tables("kunden2")) Is Nothing) Then
                MyBase.Tables.Add(New kunden2DataTable(ds.Tables("kunden2")))
            End If
            If (Not (ds.Tables("lieferart2")) Is Nothing) Then
                MyBase.Tables.Add(New lieferart2DataTable(ds.Tables("lieferart2")))
            End If
            If (Not (ds.Tables("lieferscheinnr2")) Is Nothing) Then
                MyBase.Tables.Add(New lieferscheinnr2DataTable(ds.Tables("lieferscheinnr2")))
            End If
            If (Not (ds.Tables("mahnung1")) Is Nothing) Then
                MyBase.Tables.Add(New mahnung1DataTable(ds.Tables("mahnung1")))
            End If
            If (Not (ds.Tables("reparatur1")) Is Nothing) Then
                MyBase.Tables.Add(New reparatur1DataTable(ds.Tables("reparatur1")))
            End If
            If (Not (ds.Tables("reparaturauftrag1")) Is Nothing) Then
                MyBase.Tables.Add(New reparaturauftrag1DataTable(ds.Tables("reparaturauftrag1")))
            End If
            If (Not (ds.Tables("reparaturstart")) Is Nothing) Then
                MyBase.Tables.Add(New reparaturstartDataTable(ds.Tables("reparaturstart")))
            End If
            If (Not (ds.Tables("rgnr2")) Is Nothing) Then
                MyBase.Tables.Add(New rgnr2DataTable(ds.Tables("rgnr2")))
            End If
            If (Not (ds.Tables("woerterbuch")) Is Nothing) Then
                MyBase.Tables.Add(New woerterbuchDataTable(ds.Tables("woerterbuch")))
            End If
            If (Not (ds.Tables("zahlungsbedingungen2")) Is Nothing) Then
                MyBase.Tables.Add(New zahlungsbedingungen2DataTable(ds.Tables("zahlungsbedingungen2")))
            End If
            If (Not (ds.Tables("auftragbezahlt")) Is Nothing) Then
                MyBase.Tables.Add(New auftragbezahltDataTable(ds.Tables("auftragbezahlt")))
            End If
            If (Not (ds.Tables("bondruck")) Is Nothing) Then
                MyBase.Tables.Add(New bondruckDataTable(ds.Tables("bondruck")))
            End If
            If (Not (ds.Tables("smstext")) Is Nothing) Then
                MyBase.Tables.Add(New smstextDataTable(ds.Tables("smstext")))
            End If
            If (Not (ds.Tables("users")) Is Nothing) Then
                MyBase.Tables.Add(New usersDataTable(ds.Tables("users")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property auftrag() As auftragDataTable
        Get
            Return Me.tableauftrag
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kunden() As kundenDataTable
        Get
            Return Me.tablekunden
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property artikel() As artikelDataTable
        Get
            Return Me.tableartikel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property einstellungen() As einstellungenDataTable
        Get
            Return Me.tableeinstellungen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lieferart() As lieferartDataTable
        Get
            Return Me.tablelieferart
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property zahlungsbedingungen() As zahlungsbedingungenDataTable
        Get
            Return Me.tablezahlungsbedingungen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rgnr() As rgnrDataTable
        Get
            Return Me.tablergnr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property angebotnr() As angebotnrDataTable
        Get
            Return Me.tableangebotnr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property auftragsbestnr() As auftragsbestnrDataTable
        Get
            Return Me.tableauftragsbestnr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gutschriftnr() As gutschriftnrDataTable
        Get
            Return Me.tablegutschriftnr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lieferscheinnr() As lieferscheinnrDataTable
        Get
            Return Me.tablelieferscheinnr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property inventur() As inventurDataTable
        Get
            Return Me.tableinventur
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property auftragzwei() As auftragzweiDataTable
        Get
            Return Me.tableauftragzwei
        End Get
    End Property
    
End Class
