' Defines a typed DataSet whose nested table classes store rows of ten columns: a Long id followed
' by nine string columns named name, lix, liy, rex, rey, fett, groesse, cb and text. Each table
' builds its columns in InitClass when it is constructed from nothing, and uses InitVars to rebind
' its cached column fields by name when the columns already exist, as after Clone or
' deserialization. Rows are added either whole or from ten values copied into ItemArray in column
' order. The base DataTable row notifications are re-raised as typed events that carry the typed
' row. A shared schema provider describes a table for XML serialization and adds the DataSet
' schema to a schema set unless an identical copy is already registered.
Partial Public Class dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class formularangebot1DataTable
        Inherits Global.System.Data.TypedTableBase(Of formularangebot1Row)
        
        ''' <summary>
        ''' Raised from OnRowDeleting after the base handler has run, while the row is still present
        ''' in the table.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event formularangebot1RowDeleting As formularangebot1RowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the deletion has been applied, with the row and action
        ''' taken from the base event arguments.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event formularangebot1RowDeleted As formularangebot1RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that already exists, normally one obtained from Newformularangebot1Row;
        ''' DataRowCollection.Add throws if the row belongs to another table or was already added
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addformularangebot1Row(ByVal row As formularangebot1Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and appends a row in a single call, so the argument order must match the column
        ''' order set up in InitClass. For example, Addformularangebot1Row(5, "a", ...) stores 5 in
        ''' id and "a" in name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addformularangebot1Row(ByVal id As Long, ByVal name As String, ByVal lix As String, ByVal liy As String, ByVal rex As String, ByVal rey As String, ByVal fett As String, ByVal groesse As String, ByVal cb As String, ByVal text As String) As formularangebot1Row
            ' NewRow creates the row through NewRowFromBuilder, which is why this cast to the
            ' typed row holds.
            Dim rowformularangebot1Row As formularangebot1Row = CType(Me.NewRow,formularangebot1Row)
            ' ItemArray assigns values by position, so this array has to list id first and text
            ' last, exactly as the columns were added.
            Dim columnValuesArray() As Object = New Object() {id, name, lix, liy, rex, rey, fett, groesse, cb, text}
            ' Assigning ItemArray converts each value to its column type and enforces MaxLength,
            ' so a string longer than 4000 characters is rejected at this point and the row is
            ' never added.
            rowformularangebot1Row.ItemArray = columnValuesArray
            ' Adding the row fires OnRowChanging and OnRowChanged with the Add action, so any
            ' typed Changing and Changed handlers run before this function returns.
            Me.Rows.Add(rowformularangebot1Row)
            Return rowformularangebot1Row
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but not the data, and it creates the new table through
        ''' CreateInstance, so the result is this typed class. Its cached column fields stay empty
        ''' until InitVars looks them up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As formularangebot1DataTable = CType(MyBase.Clone,formularangebot1DataTable)
            ' Without this call, the column fields of the copy would be unset even though its
            ' Columns collection is filled.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a fresh table of the same kind, as in
        ''' Clone. Returning a plain DataTable here would make the cast in Clone fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New formularangebot1DataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name in the existing Columns collection instead of creating it,
        ''' which is what a cloned or deserialized table needs. The by-name indexer returns Nothing
        ''' for an absent name, so a missing column leaves its field as Nothing rather than
        ''' throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnname = MyBase.Columns("name")
            Me.columnlix = MyBase.Columns("lix")
            Me.columnliy = MyBase.Columns("liy")
            Me.columnrex = MyBase.Columns("rex")
            Me.columnrey = MyBase.Columns("rey")
            Me.columnfett = MyBase.Columns("fett")
            Me.columngroesse = MyBase.Columns("groesse")
            Me.columncb = MyBase.Columns("cb")
            Me.columntext = MyBase.Columns("text")
        End Sub
        
        ''' <summary>
        ''' Creates the ten columns in the fixed order that the value-based Add method depends on.
        ''' Element mapping makes each column serialize as a child element in XML, and the Nothing
        ''' argument means no expression is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' id is the only non-string column, so it is the only one that has no MaxLength set
            ' below.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnlix = New Global.System.Data.DataColumn("lix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlix)
            Me.columnliy = New Global.System.Data.DataColumn("liy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnliy)
            Me.columnrex = New Global.System.Data.DataColumn("rex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrex)
            Me.columnrey = New Global.System.Data.DataColumn("rey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrey)
            Me.columnfett = New Global.System.Data.DataColumn("fett", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfett)
            Me.columngroesse = New Global.System.Data.DataColumn("groesse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroesse)
            Me.columncb = New Global.System.Data.DataColumn("cb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncb)
            Me.columntext = New Global.System.Data.DataColumn("text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntext)
            ' Limits each of the nine string columns to 4000 characters. Values that are longer
            ' fail when they are assigned to a row.
            Me.columnname.MaxLength = 4000
            Me.columnlix.MaxLength = 4000
            Me.columnliy.MaxLength = 4000
            Me.columnrex.MaxLength = 4000
            Me.columnrey.MaxLength = 4000
            Me.columnfett.MaxLength = 4000
            Me.columngroesse.MaxLength = 4000
            Me.columncb.MaxLength = 4000
            Me.columntext.MaxLength = 4000
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. It is not part of Rows until it is
        ''' passed to Addformularangebot1Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newformularangebot1Row() As formularangebot1Row
            Return CType(Me.NewRow,formularangebot1Row)
        End Function
        
        ''' <summary>
        ''' The base class creates every row through this override, so each row in the table is a
        ''' formularangebot1Row and the casts in the event raisers cannot fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New formularangebot1Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row type to use when it allocates typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(formularangebot1Row)
        End Function
        
        ''' <summary>
        ''' Runs the base notification first, then raises the typed event only if at least one
        ''' handler is attached, wrapping the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The implicit backing field of the event is Nothing while no handler is attached, so
            ' no event object is created in that case.
            If (Not (Me.formularangebot1RowChangedEvent) Is Nothing) Then
                RaiseEvent formularangebot1RowChanged(Me, New formularangebot1RowChangeEvent(CType(e.Row,formularangebot1Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed. An exception thrown by a typed handler propagates out
        ''' of the change operation to its caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.formularangebot1RowChangingEvent) Is Nothing) Then
                RaiseEvent formularangebot1RowChanging(Me, New formularangebot1RowChangeEvent(CType(e.Row,formularangebot1Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row has been deleted. Current values of the deleted row are no longer
        ''' readable through the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.formularangebot1RowDeletedEvent) Is Nothing) Then
                RaiseEvent formularangebot1RowDeleted(Me, New formularangebot1RowChangeEvent(CType(e.Row,formularangebot1Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before deletion, which is the last point at which handlers can still read the
        ''' row's current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.formularangebot1RowDeletingEvent) Is Nothing) Then
                RaiseEvent formularangebot1RowDeleting(Me, New formularangebot1RowChangeEvent(CType(e.Row,formularangebot1Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike calling Delete on the row, Rows.Remove takes the row out of the table at once, so
        ''' no Deleted state remains for change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeformularangebot1Row(ByVal row As formularangebot1Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Serves as the XML schema provider named in XmlSchemaProviderAttribute. It returns a
        ''' complex type made of an open sequence plus two fixed attributes. As a side effect, it
        ''' adds the DataSet schema to xs unless a byte-identical schema is already registered under
        ''' the same target namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dbDataSet = New dbDataSet()
            ' The first wildcard accepts zero to unbounded elements from the XML Schema namespace,
            ' with Decimal.MaxValue standing for unbounded. Lax processing validates only the
            ' elements whose schema is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace.
            ' MaxOccurs is left at its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' These fixed attributes record the DataSet namespace and the table type name, which
            ' lets a reader map the XML back to this table class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "formularangebot1DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If no schema is registered for the target namespace, the comparison is skipped and
            ' the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The new schema is serialized once into s1, and each registered candidate is
                    ' written into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 keeps bytes from a previous, longer candidate from
                        ' remaining in the stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length serves as a cheap filter, so the byte comparison only runs
                        ' for candidates that could match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first differing byte or
                            ' at the end of s1. For example, with two 500-byte streams that differ
                            ' at the tenth byte, the loop stops with s1.Position at 10, short of
                            ' 500.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already present and the method returns without adding a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams, including on the early Return inside
                    ' the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace had no schema or none of its schemas matched byte for
            ' byte, so the DataSet schema is added here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class formularauftragsbestaetigung1DataTable
        Inherits Global.System.Data.TypedTableBase(Of formularauftragsbestaetigung1Row)
        
        ''' <summary>
        ''' Sets TableName before the columns exist. BeginInit and EndInit bracket InitClass so that
        ''' column setup is finalized as one step at EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "formularauftragsbestaetigung1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without building any columns, so the
        ''' column properties return Nothing until InitVars runs. table.DataSet must not be Nothing,
        ''' because the comparisons read its properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only where the source table differs from
            ' its DataSet. Otherwise they stay unset here and follow whichever DataSet the table
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, that is, by culture name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data, and
            ' InitVars then binds the column fields to the restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' This and the following column properties return the fields assigned by InitClass or
        ''' InitVars. They give typed access to the columns for expressions, lookups and binding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property liyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnliy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property reyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fettColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfett
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property groesseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngroesse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntext
            End Get
        End Property
        
        ''' <summary>
        ''' Equals Rows.Count. Browsable(false) hides it from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' As the default property, it lets table(i) return the typed row. An index outside 0 to
        ''' Count - 1 throws from the Rows indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As formularauftragsbestaetigung1Row
            Get
                Return CType(Me.Rows(index),formularauftragsbestaetigung1Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of RowChanging; it carries the row as formularauftragsbestaetigung1Row
        ''' together with the change action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event formularauftragsbestaetigung1RowChanging As formularauftragsbestaetigung1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event formularauftragsbestaetigung1RowChanged As formularauftragsbestaetigung1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event formularauftragsbestaetigung1RowDeleting As formularauftragsbestaetigung1RowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowDeleted, raised after the row has been removed from the current
        ''' data.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event formularauftragsbestaetigung1RowDeleted As formularauftragsbestaetigung1RowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow and must not already be in any table, or
        ''' Rows.Add throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addformularauftragsbestaetigung1Row(ByVal row As formularauftragsbestaetigung1Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values must follow the column order id, name, lix, liy, rex, rey, fett, groesse, cb,
        ''' text, because ItemArray assigns them by position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addformularauftragsbestaetigung1Row(ByVal id As Long, ByVal name As String, ByVal lix As String, ByVal liy As String, ByVal rex As String, ByVal rey As String, ByVal fett As String, ByVal groesse As String, ByVal cb As String, ByVal text As String) As formularauftragsbestaetigung1Row
            Dim rowformularauftragsbestaetigung1Row As formularauftragsbestaetigung1Row = CType(Me.NewRow,formularauftragsbestaetigung1Row)
            Dim columnValuesArray() As Object = New Object() {id, name, lix, liy, rex, rey, fett, groesse, cb, text}
            ' Type conversion and the 4000-character limit are checked during this assignment,
            ' before the row joins the table.
            rowformularauftragsbestaetigung1Row.ItemArray = columnValuesArray
            ' Adding the row raises the Changing and Changed notifications with the Add action.
            Me.Rows.Add(rowformularauftragsbestaetigung1Row)
            Return rowformularauftragsbestaetigung1Row
        End Function
        
        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance, so the cast holds, and InitVars
        ''' then binds the column fields of the copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As formularauftragsbestaetigung1DataTable = CType(MyBase.Clone,formularauftragsbestaetigung1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base DataTable create instances of this typed class for Clone and similar
        ''' copies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New formularauftragsbestaetigung1DataTable()
        End Function
        
    End Class
    
End Class
