Partial Public Class dbDataSet2
    Inherits Global.System.Data.DataSet
    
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
        Me.tablekassenbuch = CType(MyBase.Tables("kassenbuch"),kassenbuchDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekassenbuch) Is Nothing) Then
                Me.tablekassenbuch.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dbDataSet2"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dbDataSet2.xsd"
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
        Me.tablegutschriftnr = New gutschriftnrDataTable()
        MyBase.Tables.Add(Me.tablegutschriftnr)
        Me.tableinventur = New inventurDataTable()
        MyBase.Tables.Add(Me.tableinventur)
        Me.tablekalender = New kalenderDataTable()
        MyBase.Tables.Add(Me.tablekalender)
        Me.tablekostenvoranschlag = New kostenvoranschlagDataTable()
        MyBase.Tables.Add(Me.tablekostenvoranschlag)
        Me.tablekunden = New kundenDataTable()
        MyBase.Tables.Add(Me.tablekunden)
        Me.tablelieferart = New lieferartDataTable()
        MyBase.Tables.Add(Me.tablelieferart)
        Me.tablelieferscheinnr = New lieferscheinnrDataTable()
        MyBase.Tables.Add(Me.tablelieferscheinnr)
        Me.tablereparatur = New reparaturDataTable()
        MyBase.Tables.Add(Me.tablereparatur)
        Me.tablereparaturauftrag = New reparaturauftragDataTable()
        MyBase.Tables.Add(Me.tablereparaturauftrag)
        Me.tablergnr = New rgnrDataTable()
        MyBase.Tables.Add(Me.tablergnr)
        Me.tablezahlungsbedingungen = New zahlungsbedingungenDataTable()
        MyBase.Tables.Add(Me.tablezahlungsbedingungen)
        Me.tablekassenbuch = New kassenbuchDataTable()
        MyBase.Tables.Add(Me.tablekassenbuch)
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
    Private Function ShouldSerializekostenvoranschlag() As Boolean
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
    Private Function ShouldSerializereparatur() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializereparaturauftrag() As Boolean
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
    Private Function ShouldSerializekassenbuch() As Boolean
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
        Dim ds As dbDataSet2 = New dbDataSet2()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class angebotnrDataTable
        Inherits Global.System.Data.TypedTableBase(Of angebotnrRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnrgnr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "angebotnr"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rgnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrgnr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As angebotnrRow
            Get
                Return CType(Me.Rows(index),angebotnrRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event angebotnrRowChanging As angebotnrRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event angebotnrRowChanged As angebotnrRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event angebotnrRowDeleting As angebotnrRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event angebotnrRowDeleted As angebotnrRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddangebotnrRow(ByVal row As angebotnrRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddangebotnrRow(ByVal rgnr As String) As angebotnrRow
            Dim rowangebotnrRow As angebotnrRow = CType(Me.NewRow,angebotnrRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, rgnr}
            rowangebotnrRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowangebotnrRow)
            Return rowangebotnrRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As angebotnrDataTable = CType(MyBase.Clone,angebotnrDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New angebotnrDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnrgnr = MyBase.Columns("rgnr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnrgnr = New Global.System.Data.DataColumn("rgnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrgnr)
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnrgnr.MaxLength = 4000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewangebotnrRow() As angebotnrRow
            Return CType(Me.NewRow,angebotnrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New angebotnrRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(angebotnrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent angebotnrRowChanged(Me, New angebotnrRowChangeEvent(CType(e.Row,angebotnrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent angebotnrRowChanging(Me, New angebotnrRowChangeEvent(CType(e.Row,angebotnrRow), e.Action))
        End Sub
        
    End Class
    
End Class
