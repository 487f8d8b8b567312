'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dbDataSet2"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dbDataSet2
    Inherits Global.System.Data.DataSet
    
    Private tableangebotnr As angebotnrDataTable
    
    Private tableartikel As artikelDataTable
    
    Private tableauftrag As auftragDataTable
    
    Private tableauftrag2 As auftrag2DataTable
    
    Private tableauftragsbestnr As auftragsbestnrDataTable
    
    Private tableauftragzwei As auftragzweiDataTable
    
    Private tablebestellnr As bestellnrDataTable
    
    Private tableeinheit As einheitDataTable
    
    Private tableeinstellungen As einstellungenDataTable
    
    Private tableformular As formularDataTable
    
    Private tablegutschriftnr As gutschriftnrDataTable
    
    Private tableinventur As inventurDataTable
    
    Private tablekalender As kalenderDataTable
    
    Private tablekostenvoranschlag As kostenvoranschlagDataTable
    
    Private tablekunden As kundenDataTable
    
    Private tablelieferart As lieferartDataTable
    
    Private tablelieferscheinnr As lieferscheinnrDataTable
    
    Private tablereparatur As reparaturDataTable
    
    Private tablereparaturauftrag As reparaturauftragDataTable
    
    Private tablergnr As rgnrDataTable
    
    Private tablezahlungsbedingungen As zahlungsbedingungenDataTable
    
    Private tablekassenbuch As kassenbuchDataTable
    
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
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            If (Not (ds.Tables("gutschriftnr")) Is Nothing) Then
                MyBase.Tables.Add(New gutschriftnrDataTable(ds.Tables("gutschriftnr")))
            End If
            If (Not (ds.Tables("inventur")) Is Nothing) Then
                MyBase.Tables.Add(New inventurDataTable(ds.Tables("inventur")))
            End If
            If (Not (ds.Tables("kalender")) Is Nothing) Then
                MyBase.Tables.Add(New kalenderDataTable(ds.Tables("kalender")))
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
            If (Not (ds.Tables("reparatur")) Is Nothing) Then
                MyBase.Tables.Add(New reparaturDataTable(ds.Tables("reparatur")))
            End If
            If (Not (ds.Tables("reparaturauftrag")) Is Nothing) Then
                MyBase.Tables.Add(New reparaturauftragDataTable(ds.Tables("reparaturauftrag")))
            End If
            If (Not (ds.Tables("rgnr")) Is Nothing) Then
                MyBase.Tables.Add(New rgnrDataTable(ds.Tables("rgnr")))
            End If
            If (Not (ds.Tables("zahlungsbedingungen")) Is Nothing) Then
                MyBase.Tables.Add(New zahlungsbedingungenDataTable(ds.Tables("zahlungsbedingungen")))
            End If
            If (Not (ds.Tables("kassenbuch")) Is Nothing) Then
                MyBase.Tables.Add(New kassenbuchDataTable(ds.Tables("kassenbuch")))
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
    Public ReadOnly Property angebotnr() As angebotnrDataTable
        Get
            Return Me.tableangebotnr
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
    Public ReadOnly Property auftrag() As auftragDataTable
        Get
            Return Me.tableauftrag
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property auftrag2() As auftrag2DataTable
        Get
            Return Me.tableauftrag2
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
    Public ReadOnly Property auftragzwei() As auftragzweiDataTable
        Get
            Return Me.tableauftragzwei
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property bestellnr() As bestellnrDataTable
        Get
            Return Me.tablebestellnr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property einheit() As einheitDataTable
        Get
            Return Me.tableeinheit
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
    Public ReadOnly Property formular() As formularDataTable
        Get
            Return Me.tableformular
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
    Public ReadOnly Property inventur() As inventurDataTable
        Get
            Return Me.tableinventur
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kalender() As kalenderDataTable
        Get
            Return Me.tablekalender
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kostenvoranschlag() As kostenvoranschlagDataTable
        Get
            Return Me.tablekostenvoranschlag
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
    Public ReadOnly Property lieferart() As lieferartDataTable
        Get
            Return Me.tablelieferart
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
    Public ReadOnly Property reparatur() As reparaturDataTable
        Get
            Return Me.tablereparatur
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property reparaturauftrag() As reparaturauftragDataTable
        Get
            Return Me.tablereparaturauftrag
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
    Public ReadOnly Property zahlungsbedingungen() As zahlungsbedingungenDataTable
        Get
            Return Me.tablezahlungsbedingungen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kassenbuch() As kassenbuchDataTable
        Get
            Return Me.tablekassenbuch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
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
        Dim cln As dbDataSet2 = CType(MyBase.Clone,dbDataSet2)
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
            If (Not (ds.Tables("gutschriftnr")) Is Nothing) Then
                MyBase.Tables.Add(New gutschriftnrDataTable(ds.Tables("gutschriftnr")))
            End If
            If (Not (ds.Tables("inventur")) Is Nothing) Then
                MyBase.Tables.Add(New inventurDataTable(ds.Tables("inventur")))
            End If
            If (Not (ds.Tables("kalender")) Is Nothing) Then
                MyBase.Tables.Add(New kalenderDataTable(ds.Tables("kalender")))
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
            If (Not (ds.Tables("reparatur")) Is Nothing) Then
                MyBase.Tables.Add(New reparaturDataTable(ds.Tables("reparatur")))
            End If
            If (Not (ds.Tables("reparaturauftrag")) Is Nothing) Then
                MyBase.Tables.Add(New reparaturauftragDataTable(ds.Tables("reparaturauftrag")))
            End If
            If (Not (ds.Tables("rgnr")) Is Nothing) Then
                MyBase.Tables.Add(New rgnrDataTable(ds.Tables("rgnr")))
            End If
            If (Not (ds.Tables("zahlungsbedingungen")) Is Nothing) Then
                MyBase.Tables.Add(New zahlungsbedingungenDataTable(ds.Tables("zahlungsbedingungen")))
            End If
            If (Not (ds.Tables("kassenbuch")) Is Nothing) Then
                MyBase.Tables.Add(New kassenbuchDataTable(ds.Tables("kassenbuch")))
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
    
End Class
