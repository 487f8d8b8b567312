Partial Public Class dbDataSet3
    ''' <summary>
    ''' InitClass builds the whole dataset schema in one pass. It first fixes the dataset-level XML
    ''' and constraint settings, then creates each typed table and registers it in MyBase.Tables.
    ''' Each typed field, such as tableangebotnr, and the Tables collection hold the same table
    ''' object, so rows added through either one are visible through the other. The Add calls run in
    ''' a fixed order, which also fixes each table's index when Tables starts out empty: angebotnr
    ''' is Tables(0), artikel Tables(1), auftrag Tables(2), and so on down to zahlungsbedingungen at
    ''' Tables(20).
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the set is written as XML or XSD.
        ' Renaming it changes the shape of saved XML, and that XML no longer matches when it is
        ' read back under the old name.
        Me.DataSetName = "dbDataSet3"
        ' An empty Prefix makes the XML writer emit elements without a namespace prefix, so the
        ' namespace is carried only by the default xmlns declaration.
        Me.Prefix = ""
        ' Sets the XML namespace for the set. A table whose own Namespace equals this value
        ' inherits it. The copy constructors of the tables below compare against the owning set's
        ' Namespace for exactly this reason, and they store a table-level value only when it
        ' differs.
        Me.Namespace = "http://tempuri.org/dbDataSet3.xsd"
        ' With EnforceConstraints on, unique and foreign-key constraints in the set are checked as
        ' rows change, and a violation throws a ConstraintException at the offending call. If a
        ' caller switches it off for a bulk load, switching it back on rechecks every row and
        ' throws if any row still breaks a constraint.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialization carry the full table and column layout along with the
        ' data. A deserialized copy can then rebuild its tables from the stream instead of relying
        ' only on the typed constructors.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each pair of lines creates a typed table and then attaches it to this set; the table's
        ' Sub New has already named it and built its columns. Creating the table before adding it
        ' means it is complete when it joins, so the set never holds a half-built table.
        ' Tables.Add throws a DuplicateNameException if a table with the same name and namespace
        ' is already present, so every table name here must stay distinct.
        Me.tableangebotnr = New angebotnrDataTable()
        ' Once a table is added, its Locale and CaseSensitive follow the set unless the table was
        ' given its own values. The copy constructors below rely on this rule.
        MyBase.Tables.Add(Me.tableangebotnr)
        ' artikel has twelve columns, and its ID sits at ordinal 10 rather than 0. The ordinal
        ' trace is in artikelDataTable.InitClass.
        Me.tableartikel = New artikelDataTable()
        MyBase.Tables.Add(Me.tableartikel)
        ' auftrag is the widest table whose fields appear below, with seventy cached column fields
        ' that include the single-letter series a to z.
        Me.tableauftrag = New auftragDataTable()
        MyBase.Tables.Add(Me.tableauftrag)
        Me.tableauftrag2 = New auftrag2DataTable()
        MyBase.Tables.Add(Me.tableauftrag2)
        ' auftragsbestnr has the same two-column layout as angebotnr and lieferscheinnr: an
        ' auto-numbered Long ID and an rgnr string capped at 4000 characters.
        Me.tableauftragsbestnr = New auftragsbestnrDataTable()
        MyBase.Tables.Add(Me.tableauftragsbestnr)
        Me.tableauftragzwei = New auftragzweiDataTable()
        MyBase.Tables.Add(Me.tableauftragzwei)
        Me.tablebestellnr = New bestellnrDataTable()
        MyBase.Tables.Add(Me.tablebestellnr)
        ' einheit spells its key column id in lower case, while most tables here use ID. XML
        ' element names are case-sensitive, so the two spellings produce different elements in
        ' written XML.
        Me.tableeinheit = New einheitDataTable()
        MyBase.Tables.Add(Me.tableeinheit)
        Me.tableeinstellungen = New einstellungenDataTable()
        MyBase.Tables.Add(Me.tableeinstellungen)
        Me.tableformular = New formularDataTable()
        MyBase.Tables.Add(Me.tableformular)
        Me.tablegutschriftnr = New gutschriftnrDataTable()
        MyBase.Tables.Add(Me.tablegutschriftnr)
        ' inventur carries many of the same item columns as artikel, but with partly different
        ' names, types and ordinals; its InitClass shows the differences.
        Me.tableinventur = New inventurDataTable()
        MyBase.Tables.Add(Me.tableinventur)
        Me.tablekalender = New kalenderDataTable()
        MyBase.Tables.Add(Me.tablekalender)
        Me.tablekostenvoranschlag = New kostenvoranschlagDataTable()
        MyBase.Tables.Add(Me.tablekostenvoranschlag)
        ' kunden exposes a main address block plus a second block of address accessors whose names
        ' start with LA.
        Me.tablekunden = New kundenDataTable()
        MyBase.Tables.Add(Me.tablekunden)
        Me.tablelieferart = New lieferartDataTable()
        MyBase.Tables.Add(Me.tablelieferart)
        Me.tablelieferscheinnr = New lieferscheinnrDataTable()
        MyBase.Tables.Add(Me.tablelieferscheinnr)
        ' reparatur stores datum, lieferdatum and auslieferdatum as Date. Apart from its Long id,
        ' every other column it builds is a string.
        Me.tablereparatur = New reparaturDataTable()
        MyBase.Tables.Add(Me.tablereparatur)
        ' reparaturauftrag exposes the same customer and item accessors as reparatur, and it adds
        ' gesamtnetto, gesamtsteuer and gesamtbrutto.
        Me.tablereparaturauftrag = New reparaturauftragDataTable()
        MyBase.Tables.Add(Me.tablereparaturauftrag)
        Me.tablergnr = New rgnrDataTable()
        MyBase.Tables.Add(Me.tablergnr)
        ' zahlungsbedingungen is added last, so it sits at Tables(20). Any code that reaches
        ' tables by index depends on the order of these Add calls.
        Me.tablezahlungsbedingungen = New zahlungsbedingungenDataTable()
        MyBase.Tables.Add(Me.tablezahlungsbedingungen)
    End Sub
    ''' <summary>
    ''' SchemaChanged has the signature of a CollectionChangeEventHandler, so it can be attached to
    ''' a CollectionChanged event. It reacts only to removals and ignores adds and refreshes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' e.Action can be Add, Remove or Refresh, and only Remove is handled. An addition leaves
        ' every cached member valid. A removal can leave a cached typed-table field pointing at a
        ' table that no longer belongs to the set.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' InitVars runs once per removal event, so removing several members in a row repeats
            ' it each time.
            Me.InitVars
        End If
    End Sub
    <Global.System.Serializable()>  _
    Partial Public Class angebotnrDataTable
        Inherits Global.System.Data.TypedTableBase(Of angebotnrRow)
        ''' <summary>
        ''' Caches the ID column so that IDColumn and the typed row code avoid a by-name lookup.
        ''' InitClass sets it when the table builds its own columns; InitVars sets it when the
        ''' columns already exist.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        ''' <summary>
        ''' Caches the rgnr string column, kept in step with columnID by the same two initializers.
        ''' </summary>
        Private columnrgnr As Global.System.Data.DataColumn
        ''' <summary>
        ''' The public constructor builds an empty angebotnr table with its full column set.
        ''' TableName is assigned before InitClass so the name is already in place while the columns
        ''' are added. BeginInit and EndInit bracket the schema work as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' The parameterless TypedTableBase constructor creates an empty table with no columns;
            ' all schema comes from the lines after it. TypedTableBase also lets the rows be
            ' enumerated as angebotnrRow, so they work with LINQ without a cast.
            MyBase.New
            ' The set uses this name to find the table in Tables, and it becomes the table's XML
            ' element name. It must match the name that other code and any saved XML use.
            Me.TableName = "angebotnr"
            ' BeginInit marks the table as initializing, so work that depends on the finished
            ' schema waits until EndInit.
            Me.BeginInit
            ' InitClass adds ID and rgnr and sets their rules; this call is what gives a newly
            ' constructed table its columns.
            Me.InitClass
            ' EndInit closes the initialization phase begun two lines earlier and applies anything
            ' that was held back during it.
            Me.EndInit
        End Sub
        ''' <summary>
        ''' This Friend constructor copies table-level settings from an existing DataTable but
        ''' builds no columns. columnID and columnrgnr stay unset until InitVars binds them to
        ''' columns added by some other means.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' The table starts empty, and no InitClass call follows, so no columns are created on
            ' this path.
            MyBase.New
            ' The source table's name is kept unchanged, so the copy appears under whatever name
            ' the source had.
            Me.TableName = table.TableName
            ' table.DataSet is dereferenced here, so the source table must already belong to a
            ' DataSet; a free-standing table fails with a NullReferenceException. CaseSensitive is
            ' copied only when it differs from the set's value, so a table that simply follows its
            ' set keeps following whichever set it later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture-name strings, for example de-DE against en-US.
            ' Only a table-specific culture is copied; otherwise the copy inherits the culture of
            ' the set it joins.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The XML namespace follows the same rule: a value equal to the set's namespace is
            ' left unset so it stays inherited.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix is copied every time, even when it is empty, because it has no set-level
            ' fallback check here.
            Me.Prefix = table.Prefix
            ' MinimumCapacity is the row storage the table reserves up front. Copying it keeps the
            ' copy's preallocation the same as the source's.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Returns the cached ID column for code that needs the DataColumn object itself, for
        ''' example for Select expressions, sorting or binding. It returns Nothing if neither
        ''' InitClass nor InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        ''' <summary>
        ''' Returns the cached rgnr column, under the same conditions as IDColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rgnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrgnr
            End Get
        End Property
        ''' <summary>
        ''' InitVars reads both column references again from Columns by name. It is needed whenever
        ''' the columns were created by something other than InitClass, as on the copy-constructor
        ''' path, so that the cached fields point at the live columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' A by-name lookup that finds no column returns Nothing instead of throwing. A table
            ' without an ID column therefore leaves columnID as Nothing, and the problem shows
            ' only when the field is used.
            Me.columnID = MyBase.Columns("ID")
            Me.columnrgnr = MyBase.Columns("rgnr")
        End Sub
        ''' <summary>
        ''' InitClass creates both columns, adds them in order and then sets their constraints. ID
        ''' ends at ordinal 0 and rgnr at ordinal 1, and positional access and XML output follow
        ''' that order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The four arguments are the column name, data type, expression and XML mapping. With
            ' no expression the column holds stored values rather than computed ones, and
            ' MappingType.Element writes it as a child element rather than an attribute.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            ' Columns.Add assigns the next free ordinal. It throws a DuplicateNameException if a
            ' column with the same name is already present.
            MyBase.Columns.Add(Me.columnID)
            Me.columnrgnr = New Global.System.Data.DataColumn("rgnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrgnr)
            ' ID is numbered automatically as each row is created, so callers never supply it.
            Me.columnID.AutoIncrement = true
            ' With seed -1 and step -1, new rows are numbered -1, -2, -3 and so on; the third row
            ' added in a session gets -3. The negative range keeps locally created keys apart from
            ' the non-negative keys a data source usually supplies for loaded rows.
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' ID may never hold DBNull, and assigning it throws a NoNullAllowedException. Together
            ' with AutoIncrement this gives every row a key.
            Me.columnID.AllowDBNull = false
            ' ReadOnly blocks any change to ID once the row is in the table, and an attempt throws
            ' a ReadOnlyException. The generated number therefore stays fixed while the row
            ' remains in the table.
            Me.columnID.ReadOnly = true
            ' Assigning rgnr a string longer than 4000 characters throws an ArgumentException.
            ' Shorter strings, empty strings and DBNull are all accepted.
            Me.columnrgnr.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' NewRowFromBuilder is the hook the base table calls whenever it needs a new row object,
        ''' for example from NewRow. Overriding it makes every row of this table an angebotnrRow
        ''' instead of a plain DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The builder ties the new row to this table, and the row's own constructor completes
            ' that link.
            Return New angebotnrRow(builder)
        End Function
        ''' <summary>
        ''' GetRowType tells the base table which row class it holds, so the row arrays it creates
        ''' are typed as angebotnrRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(angebotnrRow)
        End Function
    End Class
    <Global.System.Serializable()>  _
    Partial Public Class artikelDataTable
        Inherits Global.System.Data.TypedTableBase(Of artikelRow)
        ''' <summary>
        ''' artikel keeps one cached DataColumn field per column. InitClass assigns them as it
        ''' creates the columns, and InitVars assigns them again by name from an existing column
        ''' set.
        ''' </summary>
        Private columnArtikel As Global.System.Data.DataColumn
        ''' <summary>
        ''' InitClass declares Artikelnummer as Long, while inventur and reparatur declare their
        ''' item number as String. Copying an item number between these tables therefore needs a
        ''' conversion.
        ''' </summary>
        Private columnArtikelnummer As Global.System.Data.DataColumn
        Private columnBeschreibung As Global.System.Data.DataColumn
        Private columnSteuergruppe As Global.System.Data.DataColumn
        Private columnPreisgruppe As Global.System.Data.DataColumn
        Private columnBild As Global.System.Data.DataColumn
        ''' <summary>
        ''' EKPreis is a string column. Arithmetic on it needs parsing first, and unparsable text
        ''' fails only at that point, not when it is stored.
        ''' </summary>
        Private columnEKPreis As Global.System.Data.DataColumn
        ''' <summary>
        ''' Warenbestand is also text, so comparing two stock values as stored compares strings; for
        ''' example 9 sorts after 10.
        ''' </summary>
        Private columnWarenbestand As Global.System.Data.DataColumn
        Private columnInventurjahr As Global.System.Data.DataColumn
        Private columnLieferantennummer As Global.System.Data.DataColumn
        ''' <summary>
        ''' ID is the auto-numbered key, and because it is added late it ends up at ordinal 10.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        Private columneinheit As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds a new artikel table with all twelve columns in place. As in the other tables,
        ''' TableName is set first and the schema work is wrapped in BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "artikel"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies the name, Prefix and MinimumCapacity, plus any table-specific CaseSensitive,
        ''' Locale or Namespace, from another table, which must belong to a DataSet. No columns are
        ''' created here, so the cached column fields stay unset until InitVars runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Only values that differ from the owning set are preserved; matching values are left
            ' to inheritance from whatever set the copy joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The culture comparison goes through ToString, so two CultureInfo objects with the
            ' same name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Each accessor that follows returns its cached column object unchanged. All of them are
        ''' Nothing until InitClass or InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ArtikelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtikel
            End Get
        End Property
        ''' <summary>
        ''' Returns the Long Artikelnummer column at ordinal 1.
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
        Public ReadOnly Property BildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBild
            End Get
        End Property
        ''' <summary>
        ''' Returns the string EKPreis column at ordinal 6.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EKPreisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEKPreis
            End Get
        End Property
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
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LieferantennummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLieferantennummer
            End Get
        End Property
        ''' <summary>
        ''' Returns the auto-numbered key column at ordinal 10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        ''' <summary>
        ''' Returns the last column, einheit, at ordinal 11: a string limited to 4000 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property einheitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneinheit
            End Get
        End Property
        ''' <summary>
        ''' Binds all twelve fields again by name. A name spelled differently from the one InitClass
        ''' used would leave that field Nothing without any error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnArtikel = MyBase.Columns("Artikel")
            Me.columnArtikelnummer = MyBase.Columns("Artikelnummer")
            Me.columnBeschreibung = MyBase.Columns("Beschreibung")
            Me.columnSteuergruppe = MyBase.Columns("Steuergruppe")
            Me.columnPreisgruppe = MyBase.Columns("Preisgruppe")
            Me.columnBild = MyBase.Columns("Bild")
            Me.columnEKPreis = MyBase.Columns("EKPreis")
            Me.columnWarenbestand = MyBase.Columns("Warenbestand")
            Me.columnInventurjahr = MyBase.Columns("Inventurjahr")
            Me.columnLieferantennummer = MyBase.Columns("Lieferantennummer")
            ' The key is looked up here as ID in upper case, the same name InitClass gives it.
            Me.columnID = MyBase.Columns("ID")
            Me.columneinheit = MyBase.Columns("einheit")
        End Sub
        ''' <summary>
        ''' Creates the twelve artikel columns in this order, giving the ordinals Artikel 0,
        ''' Artikelnummer 1, Beschreibung 2, Steuergruppe 3, Preisgruppe 4, Bild 5, EKPreis 6,
        ''' Warenbestand 7, Inventurjahr 8, Lieferantennummer 9, ID 10 and einheit 11. The length
        ''' and key rules are applied afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Artikel is a plain string column with no expression, written as an XML element.
            Me.columnArtikel = New Global.System.Data.DataColumn("Artikel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtikel)
            ' Artikelnummer is the only Long column besides ID. A value assigned to it must
            ' convert to a 64-bit integer or the assignment fails.
            Me.columnArtikelnummer = New Global.System.Data.DataColumn("Artikelnummer", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtikelnummer)
            Me.columnBeschreibung = New Global.System.Data.DataColumn("Beschreibung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeschreibung)
            Me.columnSteuergruppe = New Global.System.Data.DataColumn("Steuergruppe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuergruppe)
            Me.columnPreisgruppe = New Global.System.Data.DataColumn("Preisgruppe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreisgruppe)
            ' Bild is typed String, so anything stored in it has to be carried as text.
            Me.columnBild = New Global.System.Data.DataColumn("Bild", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBild)
            Me.columnEKPreis = New Global.System.Data.DataColumn("EKPreis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEKPreis)
            Me.columnWarenbestand = New Global.System.Data.DataColumn("Warenbestand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarenbestand)
            ' Inventurjahr is text as well, so a comparison on it is a string comparison unless
            ' the value is parsed first.
            Me.columnInventurjahr = New Global.System.Data.DataColumn("Inventurjahr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInventurjahr)
            Me.columnLieferantennummer = New Global.System.Data.DataColumn("Lieferantennummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLieferantennummer)
            ' ID is added eleventh, after Lieferantennummer, so positional code must use index 10
            ' for it.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columneinheit = New Global.System.Data.DataColumn("einheit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneinheit)
            ' The 4000-character cap is set on each string column. Artikelnummer is skipped
            ' because it is Long, and a length limit has no meaning for it.
            Me.columnArtikel.MaxLength = 4000
            Me.columnBeschreibung.MaxLength = 4000
            Me.columnSteuergruppe.MaxLength = 4000
            Me.columnPreisgruppe.MaxLength = 4000
            Me.columnBild.MaxLength = 4000
            Me.columnEKPreis.MaxLength = 4000
            Me.columnWarenbestand.MaxLength = 4000
            Me.columnInventurjahr.MaxLength = 4000
            Me.columnLieferantennummer.MaxLength = 4000
            ' This is the same negative auto-numbering as the other key columns: the first new row
            ' gets -1 and the next -2.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' ID may not be DBNull and cannot change once the row is in the table.
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            ' einheit gets its cap after the ID settings; the order of these property assignments
            ' does not change the result.
            Me.columneinheit.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' Produces artikelRow objects for NewRow and for rows the table creates while loading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New artikelRow(builder)
        End Function
        ''' <summary>
        ''' Reports artikelRow as the element type of the row arrays this table creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(artikelRow)
        End Function
    End Class
    Partial Public Class auftragDataTable
        ''' <summary>
        ''' auftrag keeps one cached column field per column, and the accessor properties below read
        ''' these fields.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        ''' <summary>
        ''' Caches the rechnungsnummer column object, which rechnungsnummerColumn exposes.
        ''' </summary>
        Private columnrechnungsnummer As Global.System.Data.DataColumn
        Private columnfirma As Global.System.Data.DataColumn
        Private columnnachname As Global.System.Data.DataColumn
        Private columnvorname As Global.System.Data.DataColumn
        Private columnstrasse As Global.System.Data.DataColumn
        Private columnhausnummer As Global.System.Data.DataColumn
        Private columnplz As Global.System.Data.DataColumn
        Private columnort As Global.System.Data.DataColumn
        Private columnland As Global.System.Data.DataColumn
        ''' <summary>
        ''' The fields from columnartikel to columngeldrabatt sit on the same row as the name and
        ''' address fields above them, so a single auftrag row carries both groups.
        ''' </summary>
        Private columnartikel As Global.System.Data.DataColumn
        Private columnbeschreibung As Global.System.Data.DataColumn
        Private columnanzahl As Global.System.Data.DataColumn
        Private columnprosteuer As Global.System.Data.DataColumn
        Private columngeldsteuer As Global.System.Data.DataColumn
        Private columnnpreis As Global.System.Data.DataColumn
        Private columnbpreis As Global.System.Data.DataColumn
        Private columnprorabatt As Global.System.Data.DataColumn
        Private columngeldrabatt As Global.System.Data.DataColumn
        Private columnzahlungsbedingungen As Global.System.Data.DataColumn
        Private columnlieferart As Global.System.Data.DataColumn
        Private columnart As Global.System.Data.DataColumn
        ''' <summary>
        ''' gesamtnetto, gesamtsteuer, rechnungsbetrag, anzahlung and forderungsbetrag are separate
        ''' stored columns. Nothing in this class links their values to one another.
        ''' </summary>
        Private columngesamtnetto As Global.System.Data.DataColumn
        Private columngesamtsteuer As Global.System.Data.DataColumn
        Private columnrechnungsbetrag As Global.System.Data.DataColumn
        Private columnanzahlung As Global.System.Data.DataColumn
        Private columnforderungsbetrag As Global.System.Data.DataColumn
        Private columnrechnungsdatum As Global.System.Data.DataColumn
        Private columnskonto As Global.System.Data.DataColumn
        Private columnbild As Global.System.Data.DataColumn
        Private columnartikelnummer As Global.System.Data.DataColumn
        Private columnkundennummer As Global.System.Data.DataColumn
        Private columnvat As Global.System.Data.DataColumn
        ''' <summary>
        ''' The fields columna through columnz back the single-letter accessors aColumn through
        ''' zColumn.
        ''' </summary>
        Private columna As Global.System.Data.DataColumn
        Private columnb As Global.System.Data.DataColumn
        Private columnc As Global.System.Data.DataColumn
        Private columnd As Global.System.Data.DataColumn
        Private columne As Global.System.Data.DataColumn
        Private columnf As Global.System.Data.DataColumn
        Private columng As Global.System.Data.DataColumn
        Private columnh As Global.System.Data.DataColumn
        Private columni As Global.System.Data.DataColumn
        Private columnj As Global.System.Data.DataColumn
        Private columnk As Global.System.Data.DataColumn
        Private columnl As Global.System.Data.DataColumn
        Private columnm As Global.System.Data.DataColumn
        Private columnn As Global.System.Data.DataColumn
        Private columno As Global.System.Data.DataColumn
        Private columnp As Global.System.Data.DataColumn
        Private columnq As Global.System.Data.DataColumn
        Private columnr As Global.System.Data.DataColumn
        ''' <summary>
        ''' The field for column s is named _columns rather than columns. Visual Basic names are
        ''' case-insensitive, so columns would collide with the inherited Columns property. sColumn
        ''' returns this field.
        ''' </summary>
        Private _columns As Global.System.Data.DataColumn
        Private columnt As Global.System.Data.DataColumn
        Private columnu As Global.System.Data.DataColumn
        Private columnv As Global.System.Data.DataColumn
        Private columnw As Global.System.Data.DataColumn
        Private columnx As Global.System.Data.DataColumn
        Private columny As Global.System.Data.DataColumn
        Private columnz As Global.System.Data.DataColumn
        ''' <summary>
        ''' The fields from here down to columneinheit come after the lettered series and back the
        ''' remaining accessors.
        ''' </summary>
        Private columnauftragspraefix As Global.System.Data.DataColumn
        Private columnprojektnummer As Global.System.Data.DataColumn
        Private columncbprojektnummer As Global.System.Data.DataColumn
        Private columntbzusatztext As Global.System.Data.DataColumn
        Private columncbauftragszusammenfassung As Global.System.Data.DataColumn
        Private columntbschlusstext As Global.System.Data.DataColumn
        Private columnsg1 As Global.System.Data.DataColumn
        Private columnsg2 As Global.System.Data.DataColumn
        Private columnleeresextratextfeld As Global.System.Data.DataColumn
        Private columnanrede As Global.System.Data.DataColumn
        Private columneinheit As Global.System.Data.DataColumn
        ''' <summary>
        ''' Creates an empty table named auftrag and builds its columns inside a BeginInit/EndInit
        ''' pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name auftrag identifies this table in the set's Tables collection and in XML.
            Me.TableName = "auftrag"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' This copy constructor takes the name, Prefix and MinimumCapacity of an existing table,
        ''' plus any CaseSensitive, Locale or Namespace that differs from that table's set. It
        ''' creates no columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' The source must belong to a DataSet, because table.DataSet is read here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The Locale comparison uses ToString, so it compares culture names rather than
            ' CultureInfo object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' A namespace equal to the source set's namespace is not stored, so the copy keeps
            ' inheriting whatever namespace its own set has.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Each accessor returns its cached field, and all of them are Nothing until the columns
        ''' have been bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        ''' <summary>
        ''' Returns the cached rechnungsnummer column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rechnungsnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrechnungsnummer
            End Get
        End Property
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
        ''' artikelColumn through geldrabattColumn expose the columns that share a row with the name
        ''' and address data.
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
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property anzahlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanzahl
            End Get
        End Property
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
        ''' gesamtnettoColumn, gesamtsteuerColumn, rechnungsbetragColumn, anzahlungColumn and
        ''' forderungsbetragColumn return independent column objects; none of them is computed from
        ''' the others here.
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
        ''' Returns the rechnungsdatum column; its type is fixed wherever the column object is
        ''' created.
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
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kundennummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkundennummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat
            End Get
        End Property
        ''' <summary>
        ''' aColumn through zColumn each return the matching single-letter field. sColumn is the one
        ''' exception and returns _columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columna
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columne
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columng
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnh
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property iColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columni
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnj
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnl
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columno
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnq
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnr
            End Get
        End Property
        ''' <summary>
        ''' sColumn returns _columns rather than a field named columns, because that name would
        ''' clash with the inherited Columns property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columns
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property uColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnu
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnv
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property wColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnw
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnx
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columny
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property zColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnz
            End Get
        End Property
        ''' <summary>
        ''' The accessors after zColumn return the remaining fields, ending with einheitColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property auftragspraefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauftragspraefix
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property projektnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprojektnummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cbprojektnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncbprojektnummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbzusatztextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbzusatztext
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cbauftragszusammenfassungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncbauftragszusammenfassung
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbschlusstextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbschlusstext
            End Get
        End Property
        ''' <summary>
        ''' sg1Column and sg2Column return two separate fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sg1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsg1
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sg2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsg2
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property leeresextratextfeldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnleeresextratextfeld
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property anredeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanrede
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property einheitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneinheit
            End Get
        End Property
        ''' <summary>
        ''' Handlers of this event receive an auftragRowChangeEvent. Only code inside
        ''' auftragDataTable can raise it, because Visual Basic allows RaiseEvent only in the
        ''' declaring class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event auftragRowChanging As auftragRowChangeEventHandler
        ''' <summary>
        ''' Handlers attach with AddHandler, or through a Handles clause on a WithEvents variable,
        ''' and receive the row and its DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event auftragRowChanged As auftragRowChangeEventHandler
        ''' <summary>
        ''' auftragRowDeleting uses the same handler type as the change events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event auftragRowDeleting As auftragRowChangeEventHandler
        ''' <summary>
        ''' All four events share auftragRowChangeEventHandler, so one method with that signature
        ''' can be attached to any of them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event auftragRowDeleted As auftragRowChangeEventHandler
    End Class
    ''' <summary>
    ''' auftragRowChangeEvent bundles an auftragRow with the DataRowAction that applies to it. Both
    ''' are fixed at construction and can only be read afterwards.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class auftragRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' The row the event concerns, held by reference.
        ''' </summary>
        Private eventRow As auftragRow
        ''' <summary>
        ''' The kind of change, such as Add, Change, Delete or Commit.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As auftragRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As auftragRow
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
    ''' The handler signature for the auftrag row events: a sender and an auftragRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub auftragRowChangeEventHandler(ByVal sender As Object, ByVal e As auftragRowChangeEvent)
    ''' <summary>
    ''' auftrag2RowChangeEvent has the same shape as auftragRowChangeEvent but is typed for
    ''' auftrag2Row.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class auftrag2RowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' The auftrag2Row this event describes.
        ''' </summary>
        Private eventRow As auftrag2Row
        ''' <summary>
        ''' The action recorded for that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As auftrag2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As auftrag2Row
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
    ''' The handler signature for events that carry an auftrag2RowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub auftrag2RowChangeEventHandler(ByVal sender As Object, ByVal e As auftrag2RowChangeEvent)
    <Global.System.Serializable()>  _
    Partial Public Class auftragsbestnrDataTable
        Inherits Global.System.Data.TypedTableBase(Of auftragsbestnrRow)
        ''' <summary>
        ''' The cached key column, following the same rules as the angebotnr key.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        ''' <summary>
        ''' The cached rgnr column, a string capped at 4000 characters.
        ''' </summary>
        Private columnrgnr As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds auftragsbestnr with an auto-numbered Long ID and a 4000-character rgnr string,
        ''' inside BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' This name is how the set and XML identify the table.
            Me.TableName = "auftragsbestnr"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies the table-level settings from a table that belongs to a DataSet, without creating
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A CaseSensitive value is carried over only when it differs from the source's set.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The culture is copied only when its name differs from the set's culture name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied as they are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Binds ID and rgnr again by name; a missing name leaves its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnrgnr = MyBase.Columns("rgnr")
        End Sub
        ''' <summary>
        ''' Adds ID at ordinal 0 and rgnr at ordinal 1, then applies the key and length rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ID is a Long column with no expression, written as an XML element.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnrgnr = New Global.System.Data.DataColumn("rgnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrgnr)
            ' New rows receive -1, -2, -3 in turn, so the fifth row created gets -5.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' ID can be neither DBNull nor changed once the row is in the table.
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            ' rgnr accepts at most 4000 characters; a longer assignment throws an
            ' ArgumentException.
            Me.columnrgnr.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' Returns an auftragsbestnrRow for every row this table creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New auftragsbestnrRow(builder)
        End Function
        ''' <summary>
        ''' Reports auftragsbestnrRow as the row type, so the table's row arrays are typed to match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(auftragsbestnrRow)
        End Function
    End Class
    Partial Public Class auftragsbestnrRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' A typed back-reference to the owning table. It is set once in the constructor so that
        ''' typed members can reach the column objects without casting Me.Table again.
        ''' </summary>
        Private tableauftragsbestnr As auftragsbestnrDataTable
        ''' <summary>
        ''' Runs when the table creates a row. The base constructor attaches the row to the
        ''' builder's table, and the cast then stores that table in its typed form.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' CType throws an InvalidCastException if the builder belongs to a table of another
            ' type.
            Me.tableauftragsbestnr = CType(Me.Table,auftragsbestnrDataTable)
        End Sub
    End Class
    Partial Public Class auftragzweiDataTable
        ''' <summary>
        ''' Creates auftragzwei under that name and builds its columns between BeginInit and
        ''' EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table's name in the set and in XML.
            Me.TableName = "auftragzwei"
            ' Starts the initialization phase so schema-dependent work waits for EndInit.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies the table settings of a table that already belongs to a DataSet, without creating
        ''' any columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is stored only when it differs from the source set's setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The Locale is stored only when its culture name differs from the source set's.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The Namespace is stored only when it differs from the source set's.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix is copied every time.
            Me.Prefix = table.Prefix
            ' MinimumCapacity is copied every time, so the copy reserves the same initial row
            ' space.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class
    Partial Public Class auftragzweiRow
        ''' <summary>
        ''' The row constructor for auftragzwei attaches the row through the builder and caches the
        ''' owning table in typed form.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast throws an InvalidCastException if the row's table is not an
            ' auftragzweiDataTable.
            Me.tableauftragzwei = CType(Me.Table,auftragzweiDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' auftragzweiRowChangeEvent pairs an auftragzweiRow with a DataRowAction; both are read-only
    ''' after construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class auftragzweiRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' The row the event reports on.
        ''' </summary>
        Private eventRow As auftragzweiRow
        ''' <summary>
        ''' The change applied to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As auftragzweiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As auftragzweiRow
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
    ''' The handler signature for events that carry an auftragzweiRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub auftragzweiRowChangeEventHandler(ByVal sender As Object, ByVal e As auftragzweiRowChangeEvent)
    ''' <summary>
    ''' bestellnrRowChangeEvent pairs a bestellnrRow with the DataRowAction that applies to it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class bestellnrRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' The bestellnrRow this event carries.
        ''' </summary>
        Private eventRow As bestellnrRow
        ''' <summary>
        ''' The action recorded for the row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As bestellnrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As bestellnrRow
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
    ''' The handler signature for events that carry a bestellnrRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub bestellnrRowChangeEventHandler(ByVal sender As Object, ByVal e As bestellnrRowChangeEvent)
    Partial Public Class einheitDataTable
        ''' <summary>
        ''' Binds the two einheit columns again by name. The key is looked up as id in lower case,
        ''' the same name InitClass uses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' If no column named id exists, the lookup returns Nothing and columnid is left as
            ' Nothing.
            Me.columnid = MyBase.Columns("id")
            ' The second column, einheit, shares its name with the einheit columns of artikel,
            ' auftrag and reparatur, but it is a separate column object.
            Me.columneinheit = MyBase.Columns("einheit")
        End Sub
        ''' <summary>
        ''' Adds id at ordinal 0 and einheit at ordinal 1, then sets the key and length rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The key column is named id in lower case. Because XML element names are
            ' case-sensitive, XML written from this table uses id, not ID.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columneinheit = New Global.System.Data.DataColumn("einheit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneinheit)
            ' This is the same negative auto-number pattern: -1 for the first new row, then -2.
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            ' id may not be DBNull.
            Me.columnid.AllowDBNull = false
            ' id cannot change once the row is in the table.
            Me.columnid.ReadOnly = true
            ' einheit accepts up to 4000 characters.
            Me.columneinheit.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' Creates einheitRow objects for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New einheitRow(builder)
        End Function
        ''' <summary>
        ''' Reports einheitRow as the row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(einheitRow)
        End Function
    End Class
    ''' <summary>
    ''' einheitRowChangeEvent pairs an einheitRow with its DataRowAction; both are read-only after
    ''' construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class einheitRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' The einheitRow concerned.
        ''' </summary>
        Private eventRow As einheitRow
        ''' <summary>
        ''' The action applied to it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As einheitRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As einheitRow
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
    ''' The handler signature for events that carry an einheitRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub einheitRowChangeEventHandler(ByVal sender As Object, ByVal e As einheitRowChangeEvent)
    Partial Public Class einstellungenDataTable
        ''' <summary>
        ''' Creates the einstellungen table under that name and builds its columns inside BeginInit
        ''' and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name the set and XML use for this table.
            Me.TableName = "einstellungen"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies name, Prefix, MinimumCapacity and any differing CaseSensitive, Locale or
        ''' Namespace from a table that belongs to a DataSet; no columns are created.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Only a table-specific CaseSensitive value is kept.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Only a table-specific culture is kept, compared by culture name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Only a table-specific namespace is kept.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' These are the accessors for the einstellungen columns. Each returns its cached field and
        ''' is Nothing before the columns are bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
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
        ''' <summary>
        ''' stadtColumn has no same-named counterpart in auftrag, which uses ortColumn, so a copy by
        ''' column name between these tables would skip it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property stadtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstadt
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property landColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnland
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ansprechpartnerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnansprechpartner
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ustidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnustid
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property steuernummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsteuernummer
            End Get
        End Property
        ''' <summary>
        ''' bankColumn, blzColumn and kontonummerColumn return three separate fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbank
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property blzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnblz
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kontonummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkontonummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property telefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelefon
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property faxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfax
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property internetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninternet
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property logoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogo
            End Get
        End Property
        ''' <summary>
        ''' kdnrstartColumn through auftragsbestaetigungsstartColumn return the fields whose names
        ''' end in start. AngebotstartColumn is the only one of them with a capitalized first
        ''' letter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kdnrstartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkdnrstart
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rgnrstartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrgnrstart
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gutschriftstartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngutschriftstart
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AngebotstartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAngebotstart
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lieferscheinstartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlieferscheinstart
            End Get
        End Property
        ''' <summary>
        ''' Feld1 and Feld2 are separate columns. lieferart also has a Feld1 column, but it is a
        ''' different column object in a different table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld1
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property abstandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabstand
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Feld2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld2
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property auftragsbestaetigungsstartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauftragsbestaetigungsstart
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gespendetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngespendet
            End Get
        End Property
        ''' <summary>
        ''' aColumn through mColumn return this table's single-letter fields. They are separate from
        ''' the same-named columns of auftrag and kunden.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columna
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columne
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columng
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnh
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property iColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columni
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnj
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnl
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm
            End Get
        End Property
    End Class
    ''' <summary>
    ''' einstellungenRowChangeEvent pairs an einstellungenRow with its DataRowAction and exposes
    ''' both read-only.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class einstellungenRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' The row the event is about.
        ''' </summary>
        Private eventRow As einstellungenRow
        ''' <summary>
        ''' The action applied to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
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
    ''' The handler signature for events that carry an einstellungenRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub einstellungenRowChangeEventHandler(ByVal sender As Object, ByVal e As einstellungenRowChangeEvent)
    Partial Public Class formularRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' A typed link back to the owning formular table, set in the constructor.
        ''' </summary>
        Private tableformular As formularDataTable
        ''' <summary>
        ''' The table calls this when it creates a row. The base constructor attaches the row, then
        ''' the owning table is cached in its typed form.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast throws an InvalidCastException if the builder's table is not a
            ' formularDataTable.
            Me.tableformular = CType(Me.Table,formularDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' formularRowChangeEvent pairs a formularRow with its DataRowAction; neither can change after
    ''' construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class formularRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' The formularRow concerned.
        ''' </summary>
        Private eventRow As formularRow
        ''' <summary>
        ''' The recorded action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As formularRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As formularRow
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
    ''' The handler signature for events that carry a formularRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub formularRowChangeEventHandler(ByVal sender As Object, ByVal e As formularRowChangeEvent)
    Partial Public Class gutschriftnrDataTable
        ''' <summary>
        ''' Makes every row this table creates a gutschriftnrRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The builder links the new row to this table; the row's constructor then caches that
            ' table.
            Return New gutschriftnrRow(builder)
        End Function
        ''' <summary>
        ''' Reports gutschriftnrRow as the row type for typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(gutschriftnrRow)
        End Function
    End Class
    Partial Public Class gutschriftnrRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Caches the owning table in typed form.
        ''' </summary>
        Private tablegutschriftnr As gutschriftnrDataTable
        ''' <summary>
        ''' The base constructor attaches the row to the builder's table, and the next line keeps a
        ''' typed reference to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws an InvalidCastException if the table is not a gutschriftnrDataTable.
            Me.tablegutschriftnr = CType(Me.Table,gutschriftnrDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' gutschriftnrRowChangeEvent pairs a gutschriftnrRow with the DataRowAction applied to it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class gutschriftnrRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' The row the event describes.
        ''' </summary>
        Private eventRow As gutschriftnrRow
        ''' <summary>
        ''' The action recorded for it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As gutschriftnrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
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
    ''' The handler signature for events that carry a gutschriftnrRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub gutschriftnrRowChangeEventHandler(ByVal sender As Object, ByVal e As gutschriftnrRowChangeEvent)
    Partial Public Class inventurDataTable
        ''' <summary>
        ''' inventur stores its item columns under names that partly differ from artikel: Steuer and
        ''' VKPreis instead of Steuergruppe and Preisgruppe, Jahr instead of Inventurjahr, and
        ''' lieferantennummer in lower case. It has no einheit column.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        Private columnArtikel As Global.System.Data.DataColumn
        ''' <summary>
        ''' Artikelnummer is a string here, while artikel holds it as Long.
        ''' </summary>
        Private columnArtikelnummer As Global.System.Data.DataColumn
        Private columnBeschreibung As Global.System.Data.DataColumn
        Private columnSteuer As Global.System.Data.DataColumn
        ''' <summary>
        ''' VKPreis is text, so any price arithmetic has to parse it first.
        ''' </summary>
        Private columnVKPreis As Global.System.Data.DataColumn
        Private columnBild As Global.System.Data.DataColumn
        Private columnEKPreis As Global.System.Data.DataColumn
        Private columnWarenbestand As Global.System.Data.DataColumn
        ''' <summary>
        ''' Jahr is a string column, so year values compare as text.
        ''' </summary>
        Private columnJahr As Global.System.Data.DataColumn
        Private columnlieferantennummer As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds the inventur table with its eleven columns inside BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name the set and XML use for this table.
            Me.TableName = "inventur"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies the table-level settings from a table that belongs to a DataSet; it creates no
        ''' columns, so the cached fields wait for InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only if it differs from the source set's setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The culture is copied only if its name differs from the source set's culture.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only if it differs from the source set's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Binds all eleven fields again by name; any name not found leaves that field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnArtikel = MyBase.Columns("Artikel")
            Me.columnArtikelnummer = MyBase.Columns("Artikelnummer")
            Me.columnBeschreibung = MyBase.Columns("Beschreibung")
            Me.columnSteuer = MyBase.Columns("Steuer")
            Me.columnVKPreis = MyBase.Columns("VKPreis")
            Me.columnBild = MyBase.Columns("Bild")
            Me.columnEKPreis = MyBase.Columns("EKPreis")
            Me.columnWarenbestand = MyBase.Columns("Warenbestand")
            ' The lookup uses Jahr, not Inventurjahr, matching the name this table's InitClass
            ' gives the column.
            Me.columnJahr = MyBase.Columns("Jahr")
            Me.columnlieferantennummer = MyBase.Columns("lieferantennummer")
        End Sub
        ''' <summary>
        ''' Adds eleven columns. ID comes first here, at ordinal 0, while artikel puts its ID at
        ''' ordinal 10, so copying rows by position between the two tables would misalign every
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ID is the Long auto-number key at ordinal 0.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnArtikel = New Global.System.Data.DataColumn("Artikel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtikel)
            ' The item number is a string column in this table.
            Me.columnArtikelnummer = New Global.System.Data.DataColumn("Artikelnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtikelnummer)
            Me.columnBeschreibung = New Global.System.Data.DataColumn("Beschreibung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeschreibung)
            Me.columnSteuer = New Global.System.Data.DataColumn("Steuer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuer)
            Me.columnVKPreis = New Global.System.Data.DataColumn("VKPreis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVKPreis)
            Me.columnBild = New Global.System.Data.DataColumn("Bild", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBild)
            Me.columnEKPreis = New Global.System.Data.DataColumn("EKPreis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEKPreis)
            Me.columnWarenbestand = New Global.System.Data.DataColumn("Warenbestand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarenbestand)
            Me.columnJahr = New Global.System.Data.DataColumn("Jahr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJahr)
            ' lieferantennummer is written in lower case here, while artikel uses
            ' Lieferantennummer; XML element names differ accordingly.
            Me.columnlieferantennummer = New Global.System.Data.DataColumn("lieferantennummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlieferantennummer)
            ' New rows are numbered -1, -2, -3 and so on.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' ID may not be DBNull and cannot change once the row is in the table.
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            ' All ten string columns get the same 4000-character cap, and ID is the only column
            ' without one.
            Me.columnArtikel.MaxLength = 4000
            Me.columnArtikelnummer.MaxLength = 4000
            Me.columnBeschreibung.MaxLength = 4000
            Me.columnSteuer.MaxLength = 4000
            Me.columnVKPreis.MaxLength = 4000
            Me.columnBild.MaxLength = 4000
            Me.columnEKPreis.MaxLength = 4000
            Me.columnWarenbestand.MaxLength = 4000
            Me.columnJahr.MaxLength = 4000
            Me.columnlieferantennummer.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' Produces inventurRow objects for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New inventurRow(builder)
        End Function
        ''' <summary>
        ''' Reports inventurRow as the row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(inventurRow)
        End Function
    End Class
    Partial Public Class inventurRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' A typed back-reference to the owning inventur table.
        ''' </summary>
        Private tableinventur As inventurDataTable
        ''' <summary>
        ''' Attaches the row through the builder, then caches the typed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws an InvalidCastException if the row's table is not an inventurDataTable.
            Me.tableinventur = CType(Me.Table,inventurDataTable)
        End Sub
    End Class
    Partial Public Class kalenderRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' A typed back-reference to the owning kalender table.
        ''' </summary>
        Private tablekalender As kalenderDataTable
        ''' <summary>
        ''' The row constructor: the base attaches the row, then the typed table is cached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails with an InvalidCastException if the table is of another type.
            Me.tablekalender = CType(Me.Table,kalenderDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' kalenderRowChangeEvent pairs a kalenderRow with its DataRowAction, both read-only.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class kalenderRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' The row concerned.
        ''' </summary>
        Private eventRow As kalenderRow
        ''' <summary>
        ''' The action applied to it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As kalenderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As kalenderRow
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
    ''' The handler signature for events that carry a kalenderRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub kalenderRowChangeEventHandler(ByVal sender As Object, ByVal e As kalenderRowChangeEvent)
    Partial Public Class kostenvoranschlagRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' A typed back-reference to the owning kostenvoranschlag table.
        ''' </summary>
        Private tablekostenvoranschlag As kostenvoranschlagDataTable
        ''' <summary>
        ''' Attaches the row through the builder, then caches the table in typed form.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws an InvalidCastException if the builder's table is not a
            ' kostenvoranschlagDataTable.
            Me.tablekostenvoranschlag = CType(Me.Table,kostenvoranschlagDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' kostenvoranschlagRowChangeEvent pairs a kostenvoranschlagRow with its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class kostenvoranschlagRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' The row the event reports.
        ''' </summary>
        Private eventRow As kostenvoranschlagRow
        ''' <summary>
        ''' The action recorded for it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As kostenvoranschlagRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As kostenvoranschlagRow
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
    ''' The handler signature for events that carry a kostenvoranschlagRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub kostenvoranschlagRowChangeEventHandler(ByVal sender As Object, ByVal e As kostenvoranschlagRowChangeEvent)
    Partial Public Class kundenDataTable
        ''' <summary>
        ''' These are the accessors for kunden. Each returns its cached column field, which is
        ''' Nothing before the columns are bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KundennummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundennummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FirmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirma
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NachnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachname
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VornameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVorname
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StrasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrasse
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HausnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHausnummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLZ
            End Get
        End Property
        ''' <summary>
        ''' StadtColumn returns the town column of the main address; the LA block below has its own
        ''' LAStadtColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StadtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStadt
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLand
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZusatzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZusatz
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMail
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InternetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternet
            End Get
        End Property
        ''' <summary>
        ''' The LA-prefixed accessors, LAStrasse to LAZusatz, mirror Strasse, Hausnummer, PLZ,
        ''' Stadt, Land and Zusatz as a second, separate set of address columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LAStrasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAStrasse
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LAHausnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAHausnummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LAPLZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAPLZ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LAStadtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAStadt
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LALandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLALand
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LAZusatzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAZusatz
            End Get
        End Property
        ''' <summary>
        ''' PreisgruppeColumn here and artikel's PreisgruppeColumn return different column objects
        ''' from different tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PreisgruppeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreisgruppe
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RabattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRabatt
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZahlungsbedingungenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZahlungsbedingungen
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonstigesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonstiges
            End Get
        End Property
        ''' <summary>
        ''' letzterAuftragColumn and angelegtColumn return two independent fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property letzterAuftragColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnletzterAuftrag
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property angelegtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnangelegt
            End Get
        End Property
        ''' <summary>
        ''' BankColumn, BLZColumn and KontonummerColumn are capitalized here but lower case in
        ''' einstellungen, so the XML element names differ between the two tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBank
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BLZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLZ
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KontonummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontonummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property skontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskonto
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat
            End Get
        End Property
        ''' <summary>
        ''' aColumn to zColumn expose the single-letter fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columna
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columne
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columng
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnh
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property iColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columni
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnj
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnl
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columno
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnq
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnr
            End Get
        End Property
        ''' <summary>
        ''' sColumn reads _columns, because a field named columns would clash with the inherited
        ''' Columns property in case-insensitive Visual Basic.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columns
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property uColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnu
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnv
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property wColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnw
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnx
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columny
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property zColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnz
            End Get
        End Property
        ''' <summary>
        ''' IDColumn comes after the lettered series in this class. The order of the accessors says
        ''' nothing about column ordinals, which are set where the columns are added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        ''' <summary>
        ''' namezweiColumn and namedreiColumn return two separate fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property namezweiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnamezwei
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property namedreiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnamedrei
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property anredeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanrede
            End Get
        End Property
        ''' <summary>
        ''' telefonzweiColumn, handyColumn, handyzweiColumn, faxzweiColumn and emailzweiColumn
        ''' return the additional contact fields, each a separate column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property telefonzweiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelefonzwei
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property handyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhandy
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property handyzweiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhandyzwei
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property faxzweiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfaxzwei
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emailzweiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailzwei
            End Get
        End Property
        ''' <summary>
        ''' geburtstagColumn returns its field unchanged; its data type is fixed where the column
        ''' object is created.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property geburtstagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngeburtstag
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnation
            End Get
        End Property
        ''' <summary>
        ''' kreditrahmenColumn, baustelleColumn and bemerkungColumn are the last accessors and
        ''' return their cached fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kreditrahmenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkreditrahmen
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property baustelleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbaustelle
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbemerkung
            End Get
        End Property
        ''' <summary>
        ''' Handlers of this event receive a kundenRowChangeEvent. RaiseEvent for it is allowed only
        ''' inside kundenDataTable.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kundenRowChanging As kundenRowChangeEventHandler
        ''' <summary>
        ''' Handlers attach with AddHandler or a Handles clause and get the kundenRow together with
        ''' its DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kundenRowChanged As kundenRowChangeEventHandler
        ''' <summary>
        ''' kundenRowDeleting has the same handler type as the change events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kundenRowDeleting As kundenRowChangeEventHandler
        ''' <summary>
        ''' All four kunden events use kundenRowChangeEventHandler, so a single method can handle
        ''' any of them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kundenRowDeleted As kundenRowChangeEventHandler
    End Class
    Partial Public Class kundenRow
        ''' <summary>
        ''' The row constructor for kunden: the base attaches the row through the builder, then the
        ''' owning table is cached in typed form.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws an InvalidCastException if the table is not a kundenDataTable.
            Me.tablekunden = CType(Me.Table,kundenDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' kundenRowChangeEvent pairs a kundenRow with the DataRowAction applied to it; both are
    ''' read-only.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class kundenRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' The row the event concerns.
        ''' </summary>
        Private eventRow As kundenRow
        ''' <summary>
        ''' The kind of change.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As kundenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As kundenRow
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
    ''' The handler signature for the four kunden row events declared on kundenDataTable.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub kundenRowChangeEventHandler(ByVal sender As Object, ByVal e As kundenRowChangeEvent)
    Partial Public Class lieferartDataTable
        ''' <summary>
        ''' Binds ID and Feld1 again by name; a missing name leaves its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            ' Feld1 is this table's only data column besides ID.
            Me.columnFeld1 = MyBase.Columns("Feld1")
        End Sub
        ''' <summary>
        ''' Adds ID at ordinal 0 and Feld1 at ordinal 1, then applies the key and length rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ID is a Long column with no expression.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnFeld1 = New Global.System.Data.DataColumn("Feld1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld1)
            ' New rows are numbered -1, -2, -3 in turn.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' ID may not be DBNull and cannot change once the row is in the table.
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            ' Feld1 accepts at most 4000 characters.
            Me.columnFeld1.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' Produces lieferartRow objects for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lieferartRow(builder)
        End Function
        ''' <summary>
        ''' Reports lieferartRow as the row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lieferartRow)
        End Function
    End Class
    ''' <summary>
    ''' lieferartRowChangeEvent pairs a lieferartRow with its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class lieferartRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' The row concerned.
        ''' </summary>
        Private eventRow As lieferartRow
        ''' <summary>
        ''' The action applied to it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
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
    ''' The handler signature for events that carry a lieferartRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub lieferartRowChangeEventHandler(ByVal sender As Object, ByVal e As lieferartRowChangeEvent)
    <Global.System.Serializable()>  _
    Partial Public Class lieferscheinnrDataTable
        Inherits Global.System.Data.TypedTableBase(Of lieferscheinnrRow)
        ''' <summary>
        ''' The cached key column, following the same negative auto-number rules as angebotnr and
        ''' auftragsbestnr.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        ''' <summary>
        ''' The cached rgnr column; the name is the same as in angebotnr and auftragsbestnr, but
        ''' each table has its own column object.
        ''' </summary>
        Private columnrgnr As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds the lieferscheinnr table with its two columns inside BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name the set and XML use for this table.
            Me.TableName = "lieferscheinnr"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies the table-level settings from a table that belongs to a DataSet, without creating
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it differs from the source set's setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The culture is copied only when its name differs from the source set's culture.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when it differs from the source set's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Returns the cached ID column, or Nothing before binding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        ''' <summary>
        ''' Returns the cached rgnr column, or Nothing before binding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rgnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrgnr
            End Get
        End Property
        ''' <summary>
        ''' Binds both fields again by name from the existing columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnrgnr = MyBase.Columns("rgnr")
        End Sub
        ''' <summary>
        ''' Adds ID at ordinal 0 and rgnr at ordinal 1, then applies the rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnrgnr = New Global.System.Data.DataColumn("rgnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrgnr)
            ' With the key rules below, the first new row gets ID -1 and the second -2.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' ID can be neither DBNull nor changed after the row is in the table.
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            ' rgnr is capped at 4000 characters.
            Me.columnrgnr.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' Produces lieferscheinnrRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lieferscheinnrRow(builder)
        End Function
        ''' <summary>
        ''' Reports lieferscheinnrRow as the row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lieferscheinnrRow)
        End Function
    End Class
    <Global.System.Serializable()>  _
    Partial Public Class reparaturDataTable
        Inherits Global.System.Data.TypedTableBase(Of reparaturRow)
        ''' <summary>
        ''' reparatur keeps one cached field for each of its thirty-four columns. InitClass fills
        ''' them in ordinal order, and InitVars fills them again by name.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        Private columnauftragsnummer As Global.System.Data.DataColumn
        Private columnartikelnummer As Global.System.Data.DataColumn
        Private columnartikel As Global.System.Data.DataColumn
        Private columneinheit As Global.System.Data.DataColumn
        Private columnbeschreibung As Global.System.Data.DataColumn
        Private columnartikelbild As Global.System.Data.DataColumn
        ''' <summary>
        ''' preis is a string column, as are anzahl, steuer, prabatt and rabatt, so any total must
        ''' be computed after parsing these values.
        ''' </summary>
        Private columnpreis As Global.System.Data.DataColumn
        Private columnanzahl As Global.System.Data.DataColumn
        Private columnsteuer As Global.System.Data.DataColumn
        Private columnprabatt As Global.System.Data.DataColumn
        Private columnrabatt As Global.System.Data.DataColumn
        Private columnkundennummer As Global.System.Data.DataColumn
        Private columnfirma As Global.System.Data.DataColumn
        ''' <summary>
        ''' The surname column is called name here and nachname in auftrag, so a copy by column name
        ''' between the two tables would skip it.
        ''' </summary>
        Private columnname As Global.System.Data.DataColumn
        Private columnvorname As Global.System.Data.DataColumn
        Private columnstrasse As Global.System.Data.DataColumn
        Private columnhausnummer As Global.System.Data.DataColumn
        Private columnplz As Global.System.Data.DataColumn
        Private columnort As Global.System.Data.DataColumn
        Private columntelefon As Global.System.Data.DataColumn
        Private columnemail As Global.System.Data.DataColumn
        Private columnangenommenvon As Global.System.Data.DataColumn
        Private columngeraet As Global.System.Data.DataColumn
        Private columnseriennummer As Global.System.Data.DataColumn
        Private columnbemerkung As Global.System.Data.DataColumn
        Private columnzubehoer As Global.System.Data.DataColumn
        ''' <summary>
        ''' passwort is an ordinary string column with the same 4000-character cap as the others.
        ''' </summary>
        Private columnpasswort As Global.System.Data.DataColumn
        Private columnreparaturmax As Global.System.Data.DataColumn
        Private columncbausgeliefertam As Global.System.Data.DataColumn
        Private columnschadensbeschreibung As Global.System.Data.DataColumn
        ''' <summary>
        ''' datum, lieferdatum and auslieferdatum are Date columns, and they are the only columns
        ''' here without a MaxLength.
        ''' </summary>
        Private columndatum As Global.System.Data.DataColumn
        Private columnlieferdatum As Global.System.Data.DataColumn
        Private columnauslieferdatum As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds the reparatur table with all thirty-four columns inside BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name the set and XML use for this table.
            Me.TableName = "reparatur"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies the table-level settings from a table that belongs to a DataSet. It creates no
        ''' columns, so the cached fields wait for InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it differs from the source set's setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The culture is copied only when its name differs from the source set's culture.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when it differs from the source set's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' idColumn is spelled in lower case to match the column name id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property auftragsnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauftragsnummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property artikelnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnartikelnummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property artikelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnartikel
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property einheitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneinheit
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property beschreibungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbeschreibung
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property artikelbildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnartikelbild
            End Get
        End Property
        ''' <summary>
        ''' Returns the string preis column at ordinal 7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property preisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreis
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property anzahlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanzahl
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property steuerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsteuer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property prabattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprabatt
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rabattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrabatt
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kundennummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkundennummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property firmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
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
        Public ReadOnly Property telefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelefon
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property angenommenvonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnangenommenvon
            End Get
        End Property
        ''' <summary>
        ''' geraetColumn is the last accessor in this class; the columns after geraet are reached
        ''' through their fields or through Columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property geraetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngeraet
            End Get
        End Property
        ''' <summary>
        ''' Binds all thirty-four fields again by name. Each name matches the one InitClass uses,
        ''' including the lower-case id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnauftragsnummer = MyBase.Columns("auftragsnummer")
            Me.columnartikelnummer = MyBase.Columns("artikelnummer")
            Me.columnartikel = MyBase.Columns("artikel")
            Me.columneinheit = MyBase.Columns("einheit")
            Me.columnbeschreibung = MyBase.Columns("beschreibung")
            Me.columnartikelbild = MyBase.Columns("artikelbild")
            Me.columnpreis = MyBase.Columns("preis")
            Me.columnanzahl = MyBase.Columns("anzahl")
            Me.columnsteuer = MyBase.Columns("steuer")
            Me.columnprabatt = MyBase.Columns("prabatt")
            Me.columnrabatt = MyBase.Columns("rabatt")
            Me.columnkundennummer = MyBase.Columns("kundennummer")
            Me.columnfirma = MyBase.Columns("firma")
            Me.columnname = MyBase.Columns("name")
            Me.columnvorname = MyBase.Columns("vorname")
            Me.columnstrasse = MyBase.Columns("strasse")
            Me.columnhausnummer = MyBase.Columns("hausnummer")
            Me.columnplz = MyBase.Columns("plz")
            Me.columnort = MyBase.Columns("ort")
            Me.columntelefon = MyBase.Columns("telefon")
            Me.columnemail = MyBase.Columns("email")
            Me.columnangenommenvon = MyBase.Columns("angenommenvon")
            Me.columngeraet = MyBase.Columns("geraet")
            Me.columnseriennummer = MyBase.Columns("seriennummer")
            Me.columnbemerkung = MyBase.Columns("bemerkung")
            Me.columnzubehoer = MyBase.Columns("zubehoer")
            Me.columnpasswort = MyBase.Columns("passwort")
            Me.columnreparaturmax = MyBase.Columns("reparaturmax")
            Me.columncbausgeliefertam = MyBase.Columns("cbausgeliefertam")
            Me.columnschadensbeschreibung = MyBase.Columns("schadensbeschreibung")
            ' The three Date columns are looked up last, matching their position at the end of the
            ' column list.
            Me.columndatum = MyBase.Columns("datum")
            Me.columnlieferdatum = MyBase.Columns("lieferdatum")
            Me.columnauslieferdatum = MyBase.Columns("auslieferdatum")
        End Sub
        ''' <summary>
        ''' Adds the columns in this order, from id at ordinal 0 through auftragsnummer 1,
        ''' artikelnummer 2, artikel 3, einheit 4 and on to schadensbeschreibung 30, datum 31,
        ''' lieferdatum 32 and auslieferdatum 33. The rules are applied afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' id is the Long auto-number key at ordinal 0.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnauftragsnummer = New Global.System.Data.DataColumn("auftragsnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauftragsnummer)
            ' artikelnummer is a string here, while artikel stores the item number as Long.
            Me.columnartikelnummer = New Global.System.Data.DataColumn("artikelnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnartikelnummer)
            Me.columnartikel = New Global.System.Data.DataColumn("artikel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnartikel)
            Me.columneinheit = New Global.System.Data.DataColumn("einheit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneinheit)
            Me.columnbeschreibung = New Global.System.Data.DataColumn("beschreibung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbeschreibung)
            Me.columnartikelbild = New Global.System.Data.DataColumn("artikelbild", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnartikelbild)
            ' preis is stored as text, so a line total such as preis times anzahl has to be
            ' computed after parsing both values.
            Me.columnpreis = New Global.System.Data.DataColumn("preis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreis)
            Me.columnanzahl = New Global.System.Data.DataColumn("anzahl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanzahl)
            Me.columnsteuer = New Global.System.Data.DataColumn("steuer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsteuer)
            Me.columnprabatt = New Global.System.Data.DataColumn("prabatt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprabatt)
            Me.columnrabatt = New Global.System.Data.DataColumn("rabatt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrabatt)
            Me.columnkundennummer = New Global.System.Data.DataColumn("kundennummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkundennummer)
            Me.columnfirma = New Global.System.Data.DataColumn("firma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirma)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnvorname = New Global.System.Data.DataColumn("vorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvorname)
            Me.columnstrasse = New Global.System.Data.DataColumn("strasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrasse)
            Me.columnhausnummer = New Global.System.Data.DataColumn("hausnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhausnummer)
            Me.columnplz = New Global.System.Data.DataColumn("plz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplz)
            Me.columnort = New Global.System.Data.DataColumn("ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnort)
            Me.columntelefon = New Global.System.Data.DataColumn("telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelefon)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnangenommenvon = New Global.System.Data.DataColumn("angenommenvon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnangenommenvon)
            Me.columngeraet = New Global.System.Data.DataColumn("geraet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngeraet)
            Me.columnseriennummer = New Global.System.Data.DataColumn("seriennummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseriennummer)
            Me.columnbemerkung = New Global.System.Data.DataColumn("bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbemerkung)
            Me.columnzubehoer = New Global.System.Data.DataColumn("zubehoer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzubehoer)
            Me.columnpasswort = New Global.System.Data.DataColumn("passwort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpasswort)
            Me.columnreparaturmax = New Global.System.Data.DataColumn("reparaturmax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreparaturmax)
            Me.columncbausgeliefertam = New Global.System.Data.DataColumn("cbausgeliefertam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncbausgeliefertam)
            Me.columnschadensbeschreibung = New Global.System.Data.DataColumn("schadensbeschreibung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschadensbeschreibung)
            ' datum is Date typed, so an assigned value must convert to DateTime or the assignment
            ' fails.
            Me.columndatum = New Global.System.Data.DataColumn("datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatum)
            Me.columnlieferdatum = New Global.System.Data.DataColumn("lieferdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlieferdatum)
            ' auslieferdatum is the last column and sits at ordinal 33.
            Me.columnauslieferdatum = New Global.System.Data.DataColumn("auslieferdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauslieferdatum)
            ' New rows are numbered -1, -2, -3 and so on.
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            ' id may not be DBNull and cannot change once the row is in the table.
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            ' Every string column gets the 4000-character cap; only id and the three Date columns
            ' are left without one.
            Me.columnauftragsnummer.MaxLength = 4000
            Me.columnartikelnummer.MaxLength = 4000
            Me.columnartikel.MaxLength = 4000
            Me.columneinheit.MaxLength = 4000
            Me.columnbeschreibung.MaxLength = 4000
            Me.columnartikelbild.MaxLength = 4000
            Me.columnpreis.MaxLength = 4000
            Me.columnanzahl.MaxLength = 4000
            Me.columnsteuer.MaxLength = 4000
            Me.columnprabatt.MaxLength = 4000
            Me.columnrabatt.MaxLength = 4000
            Me.columnkundennummer.MaxLength = 4000
            Me.columnfirma.MaxLength = 4000
            Me.columnname.MaxLength = 4000
            Me.columnvorname.MaxLength = 4000
            Me.columnstrasse.MaxLength = 4000
            Me.columnhausnummer.MaxLength = 4000
            Me.columnplz.MaxLength = 4000
            Me.columnort.MaxLength = 4000
            Me.columntelefon.MaxLength = 4000
            Me.columnemail.MaxLength = 4000
            Me.columnangenommenvon.MaxLength = 4000
            Me.columngeraet.MaxLength = 4000
            Me.columnseriennummer.MaxLength = 4000
            Me.columnbemerkung.MaxLength = 4000
            Me.columnzubehoer.MaxLength = 4000
            Me.columnpasswort.MaxLength = 4000
            Me.columnreparaturmax.MaxLength = 4000
            Me.columncbausgeliefertam.MaxLength = 4000
            Me.columnschadensbeschreibung.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' Produces reparaturRow objects for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New reparaturRow(builder)
        End Function
        ''' <summary>
        ''' Reports reparaturRow as the row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(reparaturRow)
        End Function
    End Class
    Partial Public Class reparaturauftragDataTable
        ''' <summary>
        ''' Creates the reparaturauftrag table under that name and builds its columns inside
        ''' BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name the set and XML use for this table.
            Me.TableName = "reparaturauftrag"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies the table-level settings from a table that belongs to a DataSet, without creating
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it differs from the source set's setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The culture is copied only when its name differs from the source set's culture.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when it differs from the source set's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' These are the accessors for reparaturauftrag. Each returns its cached field, and each
        ''' field is Nothing until the columns are bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property auftragsnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauftragsnummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property artikelnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnartikelnummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property artikelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnartikel
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property einheitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneinheit
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property beschreibungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbeschreibung
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property artikelbildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnartikelbild
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property preisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreis
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property anzahlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanzahl
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property steuerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsteuer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property prabattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprabatt
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rabattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrabatt
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kundennummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkundennummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property firmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma
            End Get
        End Property
        ''' <summary>
        ''' The surname accessor is nameColumn here, the same as in reparatur.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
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
        Public ReadOnly Property telefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelefon
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property angenommenvonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnangenommenvon
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property geraetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngeraet
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property seriennummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseriennummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbemerkung
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property zubehoerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzubehoer
            End Get
        End Property
        ''' <summary>
        ''' passwortColumn returns its cached field like every other accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property passwortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpasswort
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property reparaturmaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreparaturmax
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cbausgeliefertamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncbausgeliefertam
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property schadensbeschreibungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnschadensbeschreibung
            End Get
        End Property
        ''' <summary>
        ''' gesamtnettoColumn, gesamtsteuerColumn and gesamtbruttoColumn have no counterparts in
        ''' reparatur, so copying between the two tables leaves these columns unfilled.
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
        Public ReadOnly Property gesamtbruttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngesamtbrutto
            End Get
        End Property
        ''' <summary>
        ''' datumColumn, lieferdatumColumn and auslieferdatumColumn return the date columns under
        ''' the same names reparatur uses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property datumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatum
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lieferdatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlieferdatum
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property auslieferdatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauslieferdatum
            End Get
        End Property
    End Class
    Partial Public Class reparaturauftragRow
        ''' <summary>
        ''' The row constructor for reparaturauftrag: the base attaches the row through the builder,
        ''' then the owning table is cached in typed form.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws an InvalidCastException if the table is not a reparaturauftragDataTable.
            Me.tablereparaturauftrag = CType(Me.Table,reparaturauftragDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' reparaturauftragRowChangeEvent pairs a reparaturauftragRow with its DataRowAction; both are
    ''' read-only.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class reparaturauftragRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' The row concerned.
        ''' </summary>
        Private eventRow As reparaturauftragRow
        ''' <summary>
        ''' The action applied to it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As reparaturauftragRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As reparaturauftragRow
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
    ''' The handler signature for events that carry a reparaturauftragRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub reparaturauftragRowChangeEventHandler(ByVal sender As Object, ByVal e As reparaturauftragRowChangeEvent)
    Partial Public Class rgnrRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' A typed back-reference to the owning rgnr table.
        ''' </summary>
        Private tablergnr As rgnrDataTable
        ''' <summary>
        ''' Attaches the row through the builder, then caches the table in typed form.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws an InvalidCastException if the builder's table is not an rgnrDataTable.
            Me.tablergnr = CType(Me.Table,rgnrDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' rgnrRowChangeEvent pairs an rgnrRow with its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class rgnrRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' The row the event reports.
        ''' </summary>
        Private eventRow As rgnrRow
        ''' <summary>
        ''' The action recorded for it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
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
    ''' The handler signature for events that carry an rgnrRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub rgnrRowChangeEventHandler(ByVal sender As Object, ByVal e As rgnrRowChangeEvent)
    Partial Public Class zahlungsbedingungenRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' A typed back-reference to the owning zahlungsbedingungen table.
        ''' </summary>
        Private tablezahlungsbedingungen As zahlungsbedingungenDataTable
        ''' <summary>
        ''' Attaches the row through the builder, then caches the typed table for later member
        ''' access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws an InvalidCastException if the table is not a zahlungsbedingungenDataTable.
            Me.tablezahlungsbedingungen = CType(Me.Table,zahlungsbedingungenDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' zahlungsbedingungenRowChangeEvent pairs a zahlungsbedingungenRow with its DataRowAction;
    ''' neither can change after construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class zahlungsbedingungenRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' The row concerned.
        ''' </summary>
        Private eventRow As zahlungsbedingungenRow
        ''' <summary>
        ''' The action applied to it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As zahlungsbedingungenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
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
    ''' The handler signature for events that carry a zahlungsbedingungenRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub zahlungsbedingungenRowChangeEventHandler(ByVal sender As Object, ByVal e As zahlungsbedingungenRowChangeEvent)
End Class
