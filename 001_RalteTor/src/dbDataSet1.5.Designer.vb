<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dbDataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dbDataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableangebotnr As angebotnrDataTable
    
    Private tableartikel As artikelDataTable
    
    Private tableauftrag As auftragDataTable
    
    Private tableauftragzwei As auftragzweiDataTable
    
    Private tableauftragsbestnr As auftragsbestnrDataTable
    
    Private tableeinstellungen As einstellungenDataTable
    
    Private tablegutschriftnr As gutschriftnrDataTable
    
    Private tableinventur As inventurDataTable
    
    Private tablekunden As kundenDataTable
    
    Private tablelieferart As lieferartDataTable
    
    Private tablelieferscheinnr As lieferscheinnrDataTable
    
    Private tablergnr As rgnrDataTable
    
    Private tablezahlungsbedingungen As zahlungsbedingungenDataTable
    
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
            If (Not (ds.Tables("angebotnr")) Is Nothing) Then
                MyBase.Tables.Add(New angebotnrDataTable(ds.Tables("angebotnr")))
            End If
            If (Not (ds.Tables("artikel")) Is Nothing) Then
                MyBase.Tables.Add(New artikelDataTable(ds.Tables("artikel")))
            End If
            If (Not (ds.Tables("auftrag")) Is Nothing) Then
                MyBase.Tables.Add(New auftragDataTable(ds.Tables("auftrag")))
            End If
            If (Not (ds.Tables("auftragzwei")) Is Nothing) Then
                MyBase.Tables.Add(New auftragzweiDataTable(ds.Tables("auftragzwei")))
            End If
            If (Not (ds.Tables("auftragsbestnr")) Is Nothing) Then
                MyBase.Tables.Add(New auftragsbestnrDataTable(ds.Tables("auftragsbestnr")))
            End If
            If (Not (ds.Tables("einstellungen")) Is Nothing) Then
                MyBase.Tables.Add(New einstellungenDataTable(ds.Tables("einstellungen")))
            End If
            If (Not (ds.Tables("gutschriftnr")) Is Nothing) Then
                MyBase.Tables.Add(New gutschriftnrDataTable(ds.Tables("gutschriftnr")))
            End If
            If (Not (ds.Tables("inventur")) Is Nothing) Then
                MyBase.Tables.Add(New inventurDataTable(ds.Tables("inventur")))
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
            If (Not (ds.Tables("rgnr")) Is Nothing) Then
                MyBase.Tables.Add(New rgnrDataTable(ds.Tables("rgnr")))
            End If
            If (Not (ds.Tables("zahlungsbedingungen")) Is Nothing) Then
                MyBase.Tables.Add(New zahlungsbedingungenDataTable(ds.Tables("zahlungsbedingungen")))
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
    Public ReadOnly Property auftragzwei() As auftragzweiDataTable
        Get
            Return Me.tableauftragzwei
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
    Public ReadOnly Property einstellungen() As einstellungenDataTable
        Get
            Return Me.tableeinstellungen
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
        Dim cln As dbDataSet1 = CType(MyBase.Clone,dbDataSet1)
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
            If (Not (ds.Tables("auftragzwei")) Is Nothing) Then
                MyBase.Tables.Add(New auftragzweiDataTable(ds.Tables("auftragzwei")))
            End If
            If (Not (ds.Tables("auftragsbestnr")) Is Nothing) Then
                MyBase.Tables.Add(New auftragsbestnrDataTable(ds.Tables("auftragsbestnr")))
            End If
            If (Not (ds.Tables("einstellungen")) Is Nothing) Then
                MyBase.Tables.Add(New einstellungenDataTable(ds.Tables("einstellungen")))
            End If
            If (Not (ds.Tables("gutschriftnr")) Is Nothing) Then
                MyBase.Tables.Add(New gutschriftnrDataTable(ds.Tables("gutschriftnr")))
            End If
            If (Not (ds.Tables("inventur")) Is Nothing) Then
                MyBase.Tables.Add(New inventurDataTable(ds.Tables("inventur")))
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
            If (Not (ds.Tables("rgnr")) Is Nothing) Then
                MyBase.Tables.Add(New rgnrDataTable(ds.Tables("rgnr")))
            End If
            If (Not (ds.Tables("zahlungsbedingungen")) Is Nothing) Then
                MyBase.Tables.Add(New zahlungsbedingungenDataTable(ds.Tables("zahlungsbedingungen")))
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
        Me.tableauftragzwei = CType(MyBase.Tables("auftragzwei"),auftragzweiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableauftragzwei) Is Nothing) Then
                Me.tableauftragzwei.InitVars
            End If
        End If
        Me.tableauftragsbestnr = CType(MyBase.Tables("auftragsbestnr"),auftragsbestnrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableauftragsbestnr) Is Nothing) Then
                Me.tableauftragsbestnr.InitVars
            End If
        End If
        Me.tableeinstellungen = CType(MyBase.Tables("einstellungen"),einstellungenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableeinstellungen) Is Nothing) Then
                Me.tableeinstellungen.InitVars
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
        Me.tablergnr = CType(MyBase.Tables("rgnr"),rgnrDataTable)
        If (initTable = true) Then
            If (Not (Me.tablergnr) Is Nothing) Then
                Me.tablergnr.InitVars
            End If
        End If
        Me.tablezahlungsbedingungen = CType(MyBase.Tables("zahlungsbedingungen"),zahlungsbedingungenDataTable)
        If (initTable = true) Then
            If (Not (Me.tablezahlungsbedingungen) Is Nothing) Then
                Me.tablezahlungsbedingungen.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dbDataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dbDataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableangebotnr = New angebotnrDataTable()
        MyBase.Tables.Add(Me.tableangebotnr)
        Me.tableartikel = New artikelDataTable()
        MyBase.Tables.Add(Me.tableartikel)
        Me.tableauftrag = New auftragDataTable()
        MyBase.Tables.Add(Me.tableauftrag)
        Me.tableauftragzwei = New auftragzweiDataTable()
        MyBase.Tables.Add(Me.tableauftragzwei)
        Me.tableauftragsbestnr = New auftragsbestnrDataTable()
        MyBase.Tables.Add(Me.tableauftragsbestnr)
        Me.tableeinstellungen = New einstellungenDataTable()
        MyBase.Tables.Add(Me.tableeinstellungen)
        Me.tablegutschriftnr = New gutschriftnrDataTable()
        MyBase.Tables.Add(Me.tablegutschriftnr)
        Me.tableinventur = New inventurDataTable()
        MyBase.Tables.Add(Me.tableinventur)
        Me.tablekunden = New kundenDataTable()
        MyBase.Tables.Add(Me.tablekunden)
        Me.tablelieferart = New lieferartDataTable()
        MyBase.Tables.Add(Me.tablelieferart)
        Me.tablelieferscheinnr = New lieferscheinnrDataTable()
        MyBase.Tables.Add(Me.tablelieferscheinnr)
        Me.tablergnr = New rgnrDataTable()
        MyBase.Tables.Add(Me.tablergnr)
        Me.tablezahlungsbedingungen = New zahlungsbedingungenDataTable()
        MyBase.Tables.Add(Me.tablezahlungsbedingungen)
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
    Private Function ShouldSerializeauftragzwei() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeauftragsbestnr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeeinstellungen() As Boolean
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
    Private Function ShouldSerializekunden() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelieferart() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelieferscheinnr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializergnr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializezahlungsbedingungen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dbDataSet1 = New dbDataSet1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
End Class
