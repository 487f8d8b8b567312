Partial Public Class dbDataSet1
    Partial Public Class angebotnrDataTable
        ''' <summary>
        ''' Creates a self-contained angebotnr table. The name is fixed first, then InitClass builds
        ''' both columns inside a BeginInit/EndInit bracket, so the table finishes its
        ''' initialization only after every column exists. The DebuggerNonUserCode attribute on this
        ''' and the other members makes the debugger step over them when it shows only user code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Set before InitClass, so the table already carries its final name while its columns
            ' are being added. The copy constructor below takes the name from its source table
            ' instead.
            Me.TableName = "angebotnr"
            ' BeginInit and EndInit stay paired around InitClass so that the column setup runs as
            ' one initialization step. EndInit has to remain the last call of the constructor.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Builds a typed table from an existing DataTable. It takes over table-level settings but
        ''' no columns and no rows. InitClass is not called here, so the column fields stay Nothing
        ''' until InitVars binds them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The name is copied unchanged, so this instance answers to the same table name as its
            ' source.
            Me.TableName = table.TableName
            ' table.DataSet is read without a check, so a source table that belongs to no DataSet
            ' raises a NullReferenceException here. CaseSensitive is written only when it differs
            ' from the DataSet's value. When the two agree, the property is left untouched and
            ' keeps following whichever DataSet this table later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by their name string. A source in "de-DE" under a DataSet in
            ' "en-US" has its Locale copied. Two cultures with the same name compare equal, so
            ' Locale is left unset for them.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' VB string comparison treats Nothing and an empty string as equal. A source whose
            ' namespace is Nothing, under a DataSet with an empty namespace, therefore has nothing
            ' copied.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison against the DataSet,
            ' unlike the three settings above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Returns the cached ID column. The field is Nothing until InitClass or InitVars has set
        ''' it, so a copy-constructed table needs InitVars before this is useful.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        ''' <summary>
        ''' Cached rgnr column, resolved the same way as IDColumn and Nothing under the same
        ''' conditions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rgnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrgnr
            End Get
        End Property
        ''' <summary>
        ''' Re-resolves the column fields from the live Columns collection by name. The strings must
        ''' match the names given in InitClass. The string indexer of DataColumnCollection returns
        ''' Nothing for an unknown name, so a mismatch leaves the field Nothing rather than failing
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnrgnr = MyBase.Columns("rgnr")
        End Sub
        ''' <summary>
        ''' Defines the schema from scratch. Each column is created and added first, and its rules
        ''' are then set on the column objects already in the collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ID holds Long values. Like every column in this table, it maps to an XML element
            ' when the table is written as XML.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnrgnr = New Global.System.Data.DataColumn("rgnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrgnr)
            ' Local keys count downward. With seed -1 and step -1, three rows added one after
            ' another get IDs -1, -2 and -3. All of these are negative, so none can equal a zero
            ' or positive ID already held.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' Nulls are rejected here. AutoIncrement meets this rule for rows added without an ID,
            ' while assigning DBNull explicitly raises NoNullAllowedException.
            Me.columnID.AllowDBNull = false
            ' Once a row is in the table, its ID can no longer be changed by assignment. Such a
            ' write raises ReadOnlyException.
            Me.columnID.ReadOnly = true
            ' Longer strings are refused on assignment. A value of 4000 characters is accepted,
            ' while one of 4001 raises an ArgumentException.
            Me.columnrgnr.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a new row object, for example from
        ''' NewRow. Every row of this table is therefore an angebotnrRow and not a plain DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New angebotnrRow(builder)
        End Function
        ''' <summary>
        ''' Tells the base DataTable which row class this table produces. It must name the same
        ''' class that NewRowFromBuilder creates, or the two would disagree about the row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(angebotnrRow)
        End Function
    End Class
    ''' <summary>
    ''' Event data for angebotnr row notifications. It pairs the affected typed row with the
    ''' DataRowAction that describes what happened to it, and both are fixed at construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class angebotnrRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Set once in the constructor and exposed read-only through Row and Action. No member of
        ''' the class writes them again.
        ''' </summary>
        Private eventRow As angebotnrRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores both arguments as given. A Nothing row is accepted and is later returned by Row
        ''' as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As angebotnrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' Hands handlers the typed row directly, so they reach its typed members without casting
        ''' from DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As angebotnrRow
            Get
                Return Me.eventRow
            End Get
        End Property
        ''' <summary>
        ''' The action passed at construction, a value of the DataRowAction enumeration such as Add,
        ''' Change or Delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Handler signature for angebotnr row events: the sender plus the typed event data defined
    ''' above.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub angebotnrRowChangeEventHandler(ByVal sender As Object, ByVal e As angebotnrRowChangeEvent)
    <Global.System.Serializable()>  _
    Partial Public Class artikelDataTable
        Inherits Global.System.Data.TypedTableBase(Of artikelRow)
        ''' <summary>
        ''' Column fields of the artikel table. InitClass creates them, InitVars re-binds them by
        ''' name, and the matching Column properties return them.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        Private columnArtikel As Global.System.Data.DataColumn
        ''' <summary>
        ''' Artikelnummer is a String column, so two numbers that differ only in leading zeros, such
        ''' as "007" and "7", are distinct values.
        ''' </summary>
        Private columnArtikelnummer As Global.System.Data.DataColumn
        Private columnBeschreibung As Global.System.Data.DataColumn
        ''' <summary>
        ''' Steuergruppe and Preisgruppe are held as text with the same 4000-character cap as the
        ''' other String columns.
        ''' </summary>
        Private columnSteuergruppe As Global.System.Data.DataColumn
        Private columnPreisgruppe As Global.System.Data.DataColumn
        Private columnLieferanten As Global.System.Data.DataColumn
        Private columnBild As Global.System.Data.DataColumn
        ''' <summary>
        ''' EKPreis is typed String, like every artikel column except ID. Prices are therefore kept
        ''' as text and must be parsed before any arithmetic.
        ''' </summary>
        Private columnEKPreis As Global.System.Data.DataColumn
        ''' <summary>
        ''' Warenbestand is also a String column. A stock figure is stored and compared as text, so
        ''' "12" sorts before "9".
        ''' </summary>
        Private columnWarenbestand As Global.System.Data.DataColumn
        ''' <summary>
        ''' Inventurjahr is another text column with the 4000-character cap applied in InitClass.
        ''' </summary>
        Private columnInventurjahr As Global.System.Data.DataColumn
        ''' <summary>
        ''' Uses the same setup order as the angebotnr table: the fixed name "artikel" is set, then
        ''' all eleven columns are built between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' This literal is the table's only name source for a standalone instance. Changing it
            ' changes the name under which a DataSet holds the table.
            Me.TableName = "artikel"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies table-level settings from an existing table under the same rules as the angebotnr
        ''' copy constructor. The source must belong to a DataSet, and no columns are created here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Left unset when equal to the DataSet's value, so the table keeps inheriting case
            ' sensitivity from its DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Compares culture names. For example, "de-DE" against "de-DE" copies nothing.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Copied without comparison, as in the other copy constructors.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' This and the following properties return cached DataColumn objects, which avoids a name
        ''' lookup on each access. Each one is Nothing until InitClass or InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ArtikelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtikel
            End Get
        End Property
        ''' <summary>
        ''' Returns the Artikelnummer column, whose values are text and not numbers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ArtikelnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtikelnummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BeschreibungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeschreibung
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SteuergruppeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuergruppe
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PreisgruppeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreisgruppe
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LieferantenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLieferanten
            End Get
        End Property
        ''' <summary>
        ''' Bild is declared as a String column. It holds text of up to 4000 characters, not a byte
        ''' array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBild
            End Get
        End Property
        ''' <summary>
        ''' The returned column carries String values. Reading a purchase price from it yields text
        ''' that the caller converts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EKPreisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEKPreis
            End Get
        End Property
        ''' <summary>
        ''' Stock values come back as strings from this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WarenbestandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWarenbestand
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InventurjahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInventurjahr
            End Get
        End Property
        ''' <summary>
        ''' Binds all eleven fields to the columns currently in the collection. Names are matched as
        ''' strings, so renaming a column in InitClass also needs the same rename here, or the field
        ''' stays Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnArtikel = MyBase.Columns("Artikel")
            Me.columnArtikelnummer = MyBase.Columns("Artikelnummer")
            Me.columnBeschreibung = MyBase.Columns("Beschreibung")
            Me.columnSteuergruppe = MyBase.Columns("Steuergruppe")
            Me.columnPreisgruppe = MyBase.Columns("Preisgruppe")
            Me.columnLieferanten = MyBase.Columns("Lieferanten")
            Me.columnBild = MyBase.Columns("Bild")
            Me.columnEKPreis = MyBase.Columns("EKPreis")
            Me.columnWarenbestand = MyBase.Columns("Warenbestand")
            Me.columnInventurjahr = MyBase.Columns("Inventurjahr")
        End Sub
        ''' <summary>
        ''' Creates the eleven artikel columns in a fixed order, which becomes their ordinal order:
        ''' ID is 0, Artikel is 1 and Inventurjahr is 10. Any access to a column by index depends on
        ''' this order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ID is the only non-String column in this table.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnArtikel = New Global.System.Data.DataColumn("Artikel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtikel)
            Me.columnArtikelnummer = New Global.System.Data.DataColumn("Artikelnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtikelnummer)
            Me.columnBeschreibung = New Global.System.Data.DataColumn("Beschreibung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeschreibung)
            Me.columnSteuergruppe = New Global.System.Data.DataColumn("Steuergruppe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuergruppe)
            Me.columnPreisgruppe = New Global.System.Data.DataColumn("Preisgruppe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreisgruppe)
            Me.columnLieferanten = New Global.System.Data.DataColumn("Lieferanten", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLieferanten)
            Me.columnBild = New Global.System.Data.DataColumn("Bild", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBild)
            ' EKPreis is created with GetType(String), which is why prices in this table are text.
            Me.columnEKPreis = New Global.System.Data.DataColumn("EKPreis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEKPreis)
            Me.columnWarenbestand = New Global.System.Data.DataColumn("Warenbestand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarenbestand)
            Me.columnInventurjahr = New Global.System.Data.DataColumn("Inventurjahr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInventurjahr)
            ' Same downward key scheme as angebotnr: the first new artikel row gets -1 and the
            ' next gets -2.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' ID may not be null and cannot be changed once its row is in the table.
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            ' Each of the ten text columns gets the same 4000-character cap. For example, a
            ' Beschreibung of 4001 characters is refused when it is assigned.
            Me.columnArtikel.MaxLength = 4000
            Me.columnArtikelnummer.MaxLength = 4000
            Me.columnBeschreibung.MaxLength = 4000
            Me.columnSteuergruppe.MaxLength = 4000
            Me.columnPreisgruppe.MaxLength = 4000
            Me.columnLieferanten.MaxLength = 4000
            Me.columnBild.MaxLength = 4000
            Me.columnEKPreis.MaxLength = 4000
            Me.columnWarenbestand.MaxLength = 4000
            Me.columnInventurjahr.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' Makes every row created by this table an artikelRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New artikelRow(builder)
        End Function
        ''' <summary>
        ''' Has to name the same class that NewRowFromBuilder constructs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(artikelRow)
        End Function
    End Class
    Partial Public Class auftragDataTable
        ''' <summary>
        ''' Builds the auftrag table with its own schema, in the same BeginInit, InitClass, EndInit
        ''' order as the other tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Fixed table name. The copy constructor below takes the source's name instead.
            Me.TableName = "auftrag"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copy constructor with the same rules as the others. Settings equal to the DataSet's are
        ''' left to inherit, and a source without a DataSet fails at the first comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        ''' <summary>
        ''' The auftrag column properties each return a cached column object, which is Nothing until
        ''' the corresponding field is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        ''' <summary>
        ''' Returns the rechnungsnummer column field without any lookup, so it reflects whatever
        ''' object InitClass or InitVars last stored there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rechnungsnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrechnungsnummer
            End Get
        End Property
        ''' <summary>
        ''' Returns the firma column. Like its neighbours, the property only reads the field and
        ''' never creates the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property firmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nachnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnachname
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vornameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvorname
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property strasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrasse
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hausnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhausnummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property plzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplz
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnort
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property landColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnland
            End Get
        End Property
        ''' <summary>
        ''' Returns the artikel column of this table. The field name is lower-case here, while the
        ''' artikel table uses columnArtikel.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property artikelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnartikel
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property beschreibungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbeschreibung
            End Get
        End Property
        ''' <summary>
        ''' Returns the anzahl column. Any conversion of its values is left to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property anzahlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanzahl
            End Get
        End Property
        ''' <summary>
        ''' prosteuer and geldsteuer are reached through separate properties, each returning its own
        ''' cached column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property prosteuerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprosteuer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property geldsteuerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngeldsteuer
            End Get
        End Property
        ''' <summary>
        ''' npreis and bpreis are two distinct columns, each with its own accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property npreisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnpreis
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bpreisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbpreis
            End Get
        End Property
        ''' <summary>
        ''' prorabatt and geldrabatt are likewise two separate columns with separate accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property prorabattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprorabatt
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property geldrabattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngeldrabatt
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property zahlungsbedingungenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzahlungsbedingungen
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lieferartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlieferart
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property artColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnart
            End Get
        End Property
        ''' <summary>
        ''' Returns the gesamtnetto column. gesamtsteuer and rechnungsbetrag below follow the same
        ''' pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gesamtnettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngesamtnetto
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gesamtsteuerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngesamtsteuer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rechnungsbetragColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrechnungsbetrag
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property anzahlungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanzahlung
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property forderungsbetragColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforderungsbetrag
            End Get
        End Property
        ''' <summary>
        ''' Returns the rechnungsdatum column as a plain DataColumn. Its value type is whatever the
        ''' column was created with.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rechnungsdatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrechnungsdatum
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property skontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskonto
            End Get
        End Property
        ''' <summary>
        ''' Returns the bild column. The name differs only in case from artikelColumn's neighbour
        ''' and from Bild in the artikel table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbild
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property artikelnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnartikelnummer
            End Get
        End Property
        ''' <summary>
        ''' Declares an event whose handlers receive an auftragRowChangeEvent. Attaching a handler
        ''' with AddHandler or Handles requires the auftragRowChangeEventHandler signature.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event auftragRowChanging As auftragRowChangeEventHandler
        ''' <summary>
        ''' Companion event with the same handler type. Subscribers tell the two apart only by which
        ''' event they attached to.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event auftragRowChanged As auftragRowChangeEventHandler
    End Class
    ''' <summary>
    ''' Event data for auftrag rows: the typed row and the DataRowAction, both fixed when the object
    ''' is created.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class auftragRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Written only by the constructor. Row and Action read them back.
        ''' </summary>
        Private eventRow As auftragRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Keeps the arguments as given, with no validation of either.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As auftragRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' Returns the typed auftrag row, so handlers need no cast from DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As auftragRow
            Get
                Return Me.eventRow
            End Get
        End Property
        ''' <summary>
        ''' Returns the DataRowAction supplied at construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Signature that every handler of auftragRowChanging and auftragRowChanged must match.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub auftragRowChangeEventHandler(ByVal sender As Object, ByVal e As auftragRowChangeEvent)
    ''' <summary>
    ''' Event data for auftragzwei rows, built the same way as the other row event classes: row plus
    ''' action, both read-only after construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class auftragzweiRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Both fields are assigned once in the constructor below.
        ''' </summary>
        Private eventRow As auftragzweiRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores the row and action unchanged. A Nothing row passes through to Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As auftragzweiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' Typed access to the affected auftragzwei row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As auftragzweiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        ''' <summary>
        ''' Returns the DataRowAction value captured at construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Handler signature for auftragzwei row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub auftragzweiRowChangeEventHandler(ByVal sender As Object, ByVal e As auftragzweiRowChangeEvent)
    Partial Public Class auftragsbestnrDataTable
        ''' <summary>
        ''' Copy constructor for auftragsbestnr, following the same rules as the other tables. Only
        ''' settings that differ from the DataSet are copied, and the columns are bound later by
        ''' InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        ''' <summary>
        ''' Binds ID and rgnr by name. The same two names appear in angebotnr, gutschriftnr and
        ''' lieferscheinnr, so these tables share one column layout while remaining separate
        ''' classes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnrgnr = MyBase.Columns("rgnr")
        End Sub
        ''' <summary>
        ''' Creates the two-column schema: ID first at ordinal 0, then rgnr at ordinal 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnrgnr = New Global.System.Data.DataColumn("rgnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrgnr)
            ' New rows are numbered -1, -2, -3 and so on, as in the other tables.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' Non-null, and fixed once the row has been added.
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            ' rgnr accepts at most 4000 characters.
            Me.columnrgnr.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' Produces auftragsbestnrRow objects. Its constructor casts the table back to
        ''' auftragsbestnrDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New auftragsbestnrRow(builder)
        End Function
        ''' <summary>
        ''' Must stay in step with NewRowFromBuilder above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(auftragsbestnrRow)
        End Function
    End Class
    Partial Public Class auftragsbestnrRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed back-reference to the owning table, set once in the constructor.
        ''' </summary>
        Private tableauftragsbestnr As auftragsbestnrDataTable
        ''' <summary>
        ''' Reached from the table's NewRowFromBuilder. The base constructor attaches the row to its
        ''' table first, which is why Me.Table is already available on the next line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' CType raises InvalidCastException if the builder belongs to a table of another
            ' class. This row type therefore works only inside an auftragsbestnrDataTable.
            Me.tableauftragsbestnr = CType(Me.Table,auftragsbestnrDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' Event data for auftragsbestnr rows, holding the row and the action unchanged.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class auftragsbestnrRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As auftragsbestnrRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Assigns both fields once. Nothing else changes them afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As auftragsbestnrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' Returns the row without a cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As auftragsbestnrRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Handler signature for auftragsbestnr row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub auftragsbestnrRowChangeEventHandler(ByVal sender As Object, ByVal e As auftragsbestnrRowChangeEvent)
    Partial Public Class einstellungenDataTable
        ''' <summary>
        ''' Builds the einstellungen table in the usual order: name, then BeginInit, InitClass and
        ''' EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Fixed name for a standalone instance.
            Me.TableName = "einstellungen"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies settings from an existing table. The source must belong to a DataSet, and only
        ''' CaseSensitive, Locale and Namespace values that differ from it are taken over.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Keeps the source's name.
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
            ' Copied as they are, with no comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class
    Partial Public Class einstellungenRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed back-reference set by the constructor and used instead of casting Me.Table
        ''' repeatedly.
        ''' </summary>
        Private tableeinstellungen As einstellungenDataTable
        ''' <summary>
        ''' Runs when the table creates a row object. The base constructor links the row to its
        ''' table before the cast below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Fails with InvalidCastException if the row's table is not an einstellungenDataTable.
            Me.tableeinstellungen = CType(Me.Table,einstellungenDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' Event data for einstellungen rows: the typed row and the DataRowAction, both immutable after
    ''' construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class einstellungenRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As einstellungenRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores the arguments unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As einstellungenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As einstellungenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Handler signature for einstellungen row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub einstellungenRowChangeEventHandler(ByVal sender As Object, ByVal e As einstellungenRowChangeEvent)
    Partial Public Class gutschriftnrDataTable
        ''' <summary>
        ''' Binds the two fields of gutschriftnr by the names "ID" and "rgnr". These have to match
        ''' the names used in InitClass below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnrgnr = MyBase.Columns("rgnr")
        End Sub
        ''' <summary>
        ''' Builds the same ID plus rgnr layout as the other number tables, in the same order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ID is added first and becomes ordinal 0.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnrgnr = New Global.System.Data.DataColumn("rgnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrgnr)
            ' The first new gutschriftnr row gets ID -1, the second -2.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' Rejects nulls, and the key cannot be changed once the row is in the table.
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            ' Values longer than 4000 characters are refused.
            Me.columnrgnr.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' Every row this table creates is a gutschriftnrRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New gutschriftnrRow(builder)
        End Function
        ''' <summary>
        ''' Names the class created just above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(gutschriftnrRow)
        End Function
    End Class
    Partial Public Class gutschriftnrRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Reference to the owning table, typed as gutschriftnrDataTable.
        ''' </summary>
        Private tablegutschriftnr As gutschriftnrDataTable
        ''' <summary>
        ''' Constructed through NewRowFromBuilder. The base DataRow constructor sets Me.Table before
        ''' the cast on the next line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the row belongs to a table of another class.
            Me.tablegutschriftnr = CType(Me.Table,gutschriftnrDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' Event data for gutschriftnr rows, following the same row-plus-action pattern.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class gutschriftnrRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As gutschriftnrRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Keeps both values as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As gutschriftnrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' Typed access to the affected gutschriftnr row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As gutschriftnrRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Handler signature for gutschriftnr row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub gutschriftnrRowChangeEventHandler(ByVal sender As Object, ByVal e As gutschriftnrRowChangeEvent)
    <Global.System.Serializable()>  _
    Partial Public Class inventurDataTable
        Inherits Global.System.Data.TypedTableBase(Of inventurRow)
        ''' <summary>
        ''' Column fields of the inventur table. They are created by InitClass, re-bound by InitVars
        ''' and used through the row and table members.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        Private columnArtikel As Global.System.Data.DataColumn
        Private columnArtikelnummer As Global.System.Data.DataColumn
        Private columnBeschreibung As Global.System.Data.DataColumn
        ''' <summary>
        ''' Steuer is a String column here, whereas artikel uses Steuergruppe.
        ''' </summary>
        Private columnSteuer As Global.System.Data.DataColumn
        ''' <summary>
        ''' VKPreis is held as text, so a price has to be parsed before calculation.
        ''' </summary>
        Private columnVKPreis As Global.System.Data.DataColumn
        Private columnLieferanten As Global.System.Data.DataColumn
        Private columnBild As Global.System.Data.DataColumn
        ''' <summary>
        ''' EKPreis is also text, with the same cap as in artikel.
        ''' </summary>
        Private columnEKPreis As Global.System.Data.DataColumn
        ''' <summary>
        ''' Warenbestand is text as well, so stock counts compare as strings: "100" sorts before
        ''' "20".
        ''' </summary>
        Private columnWarenbestand As Global.System.Data.DataColumn
        ''' <summary>
        ''' Jahr is a text column with a 4000-character cap and no check that the value is numeric.
        ''' </summary>
        Private columnJahr As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds the inventur table in the usual order: name, then BeginInit, InitClass and
        ''' EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Fixed name used for a standalone instance.
            Me.TableName = "inventur"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies table-level settings from a DataSet-owned table, under the same rules as the
        ''' other copy constructors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        ''' <summary>
        ''' Binds all eleven fields by name. "Steuer", "VKPreis" and "Jahr" are the names that
        ''' differ from artikel, so copying the artikel names here would leave those fields Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnArtikel = MyBase.Columns("Artikel")
            Me.columnArtikelnummer = MyBase.Columns("Artikelnummer")
            Me.columnBeschreibung = MyBase.Columns("Beschreibung")
            Me.columnSteuer = MyBase.Columns("Steuer")
            Me.columnVKPreis = MyBase.Columns("VKPreis")
            Me.columnLieferanten = MyBase.Columns("Lieferanten")
            Me.columnBild = MyBase.Columns("Bild")
            Me.columnEKPreis = MyBase.Columns("EKPreis")
            Me.columnWarenbestand = MyBase.Columns("Warenbestand")
            Me.columnJahr = MyBase.Columns("Jahr")
        End Sub
        ''' <summary>
        ''' Uses the same eleven-column pattern as artikel, with Steuer and VKPreis in place of
        ''' Steuergruppe and Preisgruppe and Jahr in place of Inventurjahr. Ordinals run from ID at
        ''' 0 to Jahr at 10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ID is the only Long column, and all ten others are created as String.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnArtikel = New Global.System.Data.DataColumn("Artikel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtikel)
            Me.columnArtikelnummer = New Global.System.Data.DataColumn("Artikelnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtikelnummer)
            Me.columnBeschreibung = New Global.System.Data.DataColumn("Beschreibung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeschreibung)
            ' Steuer is created at ordinal 4, between Beschreibung and VKPreis.
            Me.columnSteuer = New Global.System.Data.DataColumn("Steuer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuer)
            Me.columnVKPreis = New Global.System.Data.DataColumn("VKPreis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVKPreis)
            Me.columnLieferanten = New Global.System.Data.DataColumn("Lieferanten", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLieferanten)
            Me.columnBild = New Global.System.Data.DataColumn("Bild", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBild)
            Me.columnEKPreis = New Global.System.Data.DataColumn("EKPreis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEKPreis)
            Me.columnWarenbestand = New Global.System.Data.DataColumn("Warenbestand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarenbestand)
            ' Jahr is added last and becomes ordinal 10.
            Me.columnJahr = New Global.System.Data.DataColumn("Jahr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJahr)
            ' Local keys run -1, -2, -3 and so on, as in the other tables.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' ID is non-null and, as the next line sets, cannot be reassigned once its row is in
            ' the table.
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            ' The ten text columns share the 4000-character cap. For example, a Lieferanten value
            ' of 4001 characters is refused.
            Me.columnArtikel.MaxLength = 4000
            Me.columnArtikelnummer.MaxLength = 4000
            Me.columnBeschreibung.MaxLength = 4000
            Me.columnSteuer.MaxLength = 4000
            Me.columnVKPreis.MaxLength = 4000
            Me.columnLieferanten.MaxLength = 4000
            Me.columnBild.MaxLength = 4000
            Me.columnEKPreis.MaxLength = 4000
            Me.columnWarenbestand.MaxLength = 4000
            Me.columnJahr.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' Makes inventurRow the class of every row this table creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New inventurRow(builder)
        End Function
        ''' <summary>
        ''' Has to agree with NewRowFromBuilder above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(inventurRow)
        End Function
    End Class
    Partial Public Class inventurRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed back-reference to the owning inventur table.
        ''' </summary>
        Private tableinventur As inventurDataTable
        ''' <summary>
        ''' The base constructor attaches the row to its table, which makes Me.Table usable on the
        ''' next line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException for a table of another class.
            Me.tableinventur = CType(Me.Table,inventurDataTable)
        End Sub
    End Class
    Partial Public Class kundenDataTable
        ''' <summary>
        ''' Builds the kunden table with the same BeginInit, InitClass, EndInit bracket as the
        ''' others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Fixed table name for a standalone instance.
            Me.TableName = "kunden"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copy constructor under the usual rules. A source with no DataSet fails at the
        ''' CaseSensitive comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            ' Copied without comparison against the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Declares a kunden row event. Handlers receive a kundenRowChangeEvent carrying the row
        ''' and its action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kundenRowChanging As kundenRowChangeEventHandler
        ''' <summary>
        ''' Second event with the same handler type as kundenRowChanging.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kundenRowChanged As kundenRowChangeEventHandler
        ''' <summary>
        ''' The kunden table also declares deletion events, each using the same handler signature.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kundenRowDeleting As kundenRowChangeEventHandler
        ''' <summary>
        ''' Fourth kunden event. Every one of the four shares kundenRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kundenRowDeleted As kundenRowChangeEventHandler
    End Class
    Partial Public Class kundenRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed back-reference to the owning kunden table.
        ''' </summary>
        Private tablekunden As kundenDataTable
        ''' <summary>
        ''' Called with the builder that the table passes in. The base constructor links the row to
        ''' its table first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails with InvalidCastException if the table is not a kundenDataTable.
            Me.tablekunden = CType(Me.Table,kundenDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' Event data for kunden rows, read-only after construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class kundenRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As kundenRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores the row and action exactly as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As kundenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' Returns the affected row as a kundenRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As kundenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        ''' <summary>
        ''' Returns the action recorded at construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Handler signature shared by all four kunden events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub kundenRowChangeEventHandler(ByVal sender As Object, ByVal e As kundenRowChangeEvent)
    Partial Public Class lieferartDataTable
        ''' <summary>
        ''' Reports lieferartRow as this table's row class. The row constructor below casts its
        ''' table to lieferartDataTable, so the two must stay in step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lieferartRow)
        End Function
    End Class
    Partial Public Class lieferartRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed reference to the owning lieferart table.
        ''' </summary>
        Private tablelieferart As lieferartDataTable
        ''' <summary>
        ''' The base DataRow constructor runs first, so Me.Table is set before the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the row was built for a table of another class.
            Me.tablelieferart = CType(Me.Table,lieferartDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' Event data for lieferart rows: row and action, both fixed at construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class lieferartRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As lieferartRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Keeps the arguments unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As lieferartRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As lieferartRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Handler signature for lieferart row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub lieferartRowChangeEventHandler(ByVal sender As Object, ByVal e As lieferartRowChangeEvent)
    <Global.System.Serializable()>  _
    Partial Public Class lieferscheinnrDataTable
        Inherits Global.System.Data.TypedTableBase(Of lieferscheinnrRow)
        ''' <summary>
        ''' lieferscheinnr keeps the same two-column layout, ID plus rgnr, as the other number
        ''' tables.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        Private columnrgnr As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds the lieferscheinnr table: name first, then the columns inside BeginInit and
        ''' EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Fixed name for a standalone instance.
            Me.TableName = "lieferscheinnr"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies settings from a DataSet-owned source table. Only CaseSensitive, Locale and
        ''' Namespace values that differ from the DataSet are taken over.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        ''' <summary>
        ''' Binds the fields to the existing "ID" and "rgnr" columns. An unknown name leaves the
        ''' field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnrgnr = MyBase.Columns("rgnr")
        End Sub
        ''' <summary>
        ''' Creates ID at ordinal 0 and rgnr at ordinal 1, then applies their rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnrgnr = New Global.System.Data.DataColumn("rgnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrgnr)
            ' Negative keys again: the first added row gets -1 and the next gets -2.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' Non-null, and fixed once the row has been added.
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            ' rgnr values are limited to 4000 characters.
            Me.columnrgnr.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' Produces lieferscheinnrRow objects for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lieferscheinnrRow(builder)
        End Function
        ''' <summary>
        ''' Names the class created in NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lieferscheinnrRow)
        End Function
    End Class
    Partial Public Class lieferscheinnrRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed reference to the owning lieferscheinnr table.
        ''' </summary>
        Private tablelieferscheinnr As lieferscheinnrDataTable
        ''' <summary>
        ''' Called with the table's builder. The base constructor attaches the row before the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException for a table of any other class.
            Me.tablelieferscheinnr = CType(Me.Table,lieferscheinnrDataTable)
        End Sub
    End Class
    Partial Public Class rgnrDataTable
        ''' <summary>
        ''' Builds the rgnr table in the usual BeginInit, InitClass, EndInit order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Here the table itself is named "rgnr", the same string the number tables use as a
            ' column name.
            Me.TableName = "rgnr"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copy constructor with the shared rules. The source needs a DataSet, and matching
        ''' settings are left to inherit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
    End Class
    Partial Public Class rgnrRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed back-reference to the rgnr table.
        ''' </summary>
        Private tablergnr As rgnrDataTable
        ''' <summary>
        ''' The base constructor links the row to its table before the cast below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Fails with InvalidCastException if the table is not an rgnrDataTable.
            Me.tablergnr = CType(Me.Table,rgnrDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' Event data for rgnr rows, holding the row and action unchanged.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class rgnrRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As rgnrRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Assigns both fields once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As rgnrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As rgnrRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Handler signature for rgnr row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub rgnrRowChangeEventHandler(ByVal sender As Object, ByVal e As rgnrRowChangeEvent)
    Partial Public Class zahlungsbedingungenRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed back-reference to the zahlungsbedingungen table.
        ''' </summary>
        Private tablezahlungsbedingungen As zahlungsbedingungenDataTable
        ''' <summary>
        ''' Reached with a builder from the owning table. Me.Table is set by the base constructor
        ''' before the next line reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the owning table is of another class.
            Me.tablezahlungsbedingungen = CType(Me.Table,zahlungsbedingungenDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' Event data for zahlungsbedingungen rows: the typed row plus the DataRowAction, both
    ''' read-only after construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class zahlungsbedingungenRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As zahlungsbedingungenRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores the arguments as given. A Nothing row is returned by Row as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As zahlungsbedingungenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' Returns the typed zahlungsbedingungen row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As zahlungsbedingungenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Handler signature for zahlungsbedingungen row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub zahlungsbedingungenRowChangeEventHandler(ByVal sender As Object, ByVal e As zahlungsbedingungenRowChangeEvent)
End Class
