Partial Public Class dbDataSet5
    ''' <summary>
    ''' Handles a CollectionChangeEventArgs notification and does work only for removals. The sender
    ''' argument is never read, so the same handler serves any collection it is attached to. The
    ''' DebuggerNonUserCode attribute makes the debugger step over it when Just My Code is enabled.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' CollectionChangeAction has three values: Add, Remove and Refresh. Add and Refresh skip
        ' the If block and leave everything unchanged. Only a Remove re-runs the binding step
        ' below.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' Me here is the dataset itself, so this calls dbDataSet5's own InitVars, not the
            ' Friend InitVars of any table class below. Whatever that method assigns is rebuilt
            ' after an item has been removed, so it no longer points at the removed item.
            Me.InitVars
        End If
    End Sub
    <Global.System.Serializable()>  _
    Partial Public Class angebotnrDataTable
        Inherits Global.System.Data.TypedTableBase(Of angebotnrRow)
        ''' <summary>
        ''' angebotnrDataTable holds a direct reference to each of its two columns, so the accessor
        ''' properties never need a lookup by name. Both fields are Nothing until InitClass creates
        ''' the columns or InitVars finds existing ones by name.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        ''' <summary>
        ''' Backs rgnrColumn. The same two fields, columnID and columnrgnr, appear in
        ''' auftragsbestnrDataTable, gutschriftnrDataTable and lieferscheinnrDataTable, which share
        ''' this two-column layout.
        ''' </summary>
        Private columnrgnr As Global.System.Data.DataColumn
        ''' <summary>
        ''' Parameterless constructor that builds the table from scratch. It sets the name first,
        ''' then defines the column schema between BeginInit and EndInit, so the new table is
        ''' complete before it is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before any column exists. A DataSet's Tables collection finds the
            ' table by this name, so any code that looks up "angebotnr" by string depends on this
            ' exact spelling.
            Me.TableName = "angebotnr"
            ' BeginInit puts the table into its initialization state. Checks such as constraint
            ' and expression evaluation are postponed until EndInit, instead of running after
            ' every single column is added.
            Me.BeginInit
            ' Creates and configures the ID and rgnr columns. It has to run inside the
            ' BeginInit/EndInit bracket that surrounds it.
            Me.InitClass
            ' Ends the initialization state, so from here on the table behaves as an ordinary,
            ' fully shaped DataTable.
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Friend constructor that takes its settings, but not its columns, from an existing
        ''' DataTable. No column is added here, so columnID and columnrgnr stay Nothing until
        ''' InitVars binds them by name. The source table must belong to a DataSet: every comparison
        ''' below reads table.DataSet, which throws a NullReferenceException when it is Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The name is copied without any condition, so the new table answers to the same name
            ' as the source.
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source overrides its DataSet's setting. When
            ' the two agree, nothing is assigned, and the new table keeps whatever default applies
            ' to it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which gives the culture name. Two distinct
            ' CultureInfo objects for the same culture, for example both "de-DE", count as equal,
            ' and the locale is then not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The XML namespace follows the same rule. A source namespace "urn:a" inside a DataSet
            ' using "urn:b" is copied; when both are "urn:a", the assignment is skipped.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison against the DataSet.
            Me.Prefix = table.Prefix
            ' MinimumCapacity only presizes internal storage for that many rows. It does not cap
            ' the number of rows the table can hold.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Returns the cached ID column object. Callers can pass it to a row indexer, for example
        ''' row(table.IDColumn), which avoids a lookup by name on every access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        ''' <summary>
        ''' Returns the cached rgnr column. This is Nothing if the table came from the Friend
        ''' constructor and InitVars has not run yet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rgnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrgnr
            End Get
        End Property
        ''' <summary>
        ''' Re-binds both column fields by name to the columns the table already holds, without
        ''' creating anything. This is the counterpart to InitClass for the case where the columns
        ''' exist and only the references must be refreshed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The string indexer of the column collection returns Nothing when no column has that
            ' name. A missing or renamed "ID" column therefore leaves columnID as Nothing instead
            ' of failing here, and the error shows up only when the field is first used.
            Me.columnID = MyBase.Columns("ID")
            Me.columnrgnr = MyBase.Columns("rgnr")
        End Sub
        ''' <summary>
        ''' Defines the schema in three steps: it creates each column with its name and CLR type,
        ''' adds it to the table, and then sets the key and length rules. It is called only from the
        ''' parameterless constructor, inside BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ID holds 64-bit integers (Long). The third argument, Nothing, means the column has
            ' no expression. MappingType.Element means the value is written as a child element,
            ' not as an XML attribute, when the table is serialized to XML.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            ' Columns get their ordinals in the order they are added. ID is ordinal 0 and rgnr is
            ' ordinal 1, so any code that reads row(0) or row(1) depends on this order.
            MyBase.Columns.Add(Me.columnID)
            ' rgnr holds text. Its length limit is set a few steps further down, once both columns
            ' are in place.
            Me.columnrgnr = New Global.System.Data.DataColumn("rgnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrgnr)
            ' With AutoIncrement on, the table fills in ID for each new row by itself. That is why
            ' AllowDBNull can be False below without every caller having to supply a value.
            Me.columnID.AutoIncrement = true
            ' The first new row gets -1. Together with the step below, locally created rows are
            ' numbered -1, -2, -3 and so on, so their IDs can never equal a non-negative ID loaded
            ' into the same table.
            Me.columnID.AutoIncrementSeed = -1
            ' Each further row is one lower than the previous one. After three calls to NewRow and
            ' Add, the rows hold -1, -2 and -3.
            Me.columnID.AutoIncrementStep = -1
            ' Every row must hold an ID. The auto-increment counter always supplies one, so this
            ' rule holds without any caller code.
            Me.columnID.AllowDBNull = false
            ' Once a row is in the table, ReadOnly blocks changes to ID: assigning to it raises a
            ' ReadOnlyException. IDs therefore keep the value that the counter or the loaded data
            ' gave them.
            Me.columnID.ReadOnly = true
            ' Longer strings are rejected when they are assigned. A 4000-character value is
            ' accepted and a 4001-character value raises an exception. MaxLength is meaningful
            ' only for string columns, which is why the Long column ID gets no such limit.
            Me.columnrgnr.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' NewRow and the loading of rows call this factory, so every row in this table is an
        ''' angebotnrRow rather than a plain DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The builder carries the table's internal row storage. It is handed unchanged to the
            ' row constructor, which attaches the new row to this table.
            Return New angebotnrRow(builder)
        End Function
        ''' <summary>
        ''' Tells the base table which row class this table produces. The base class uses it
        ''' wherever it needs the row type, for example to create correctly typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(angebotnrRow)
        End Function
    End Class
    Partial Public Class artikelDataTable
        ''' <summary>
        ''' Builds the artikel table in the same order as angebotnrDataTable. It sets the name, then
        ''' calls InitClass inside BeginInit/EndInit, so all columns exist before the table is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' "artikel" is the key under which the table is found in its DataSet, so lookups by
            ' string depend on this exact text.
            Me.TableName = "artikel"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies name, case sensitivity, locale, namespace, prefix and minimum capacity from an
        ''' existing table, but no columns. The source must belong to a DataSet, because
        ''' table.DataSet is read without a check for Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is set only if the source differs from its DataSet. Matching values
            ' are left alone, so the new table is not given an explicit override it does not need.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The locale comparison uses culture names, so "en-US" against "en-US" counts as equal
            ' even when the two CultureInfo objects are different instances.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix is always copied, whatever the DataSet's prefix is.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' The four artikel accessors each return a field held by this class. They give the same
        ''' DataColumn instance on every call and return Nothing if they are read before that field
        ''' is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ArtikelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArtikel
            End Get
        End Property
        ''' <summary>
        ''' ArtikelnummerColumn and ArtikelColumn are separate columns. Code that fills rows must
        ''' use the accessor for the intended one, since the names differ only by a suffix.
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
    End Class
    ''' <summary>
    ''' EventArgs that pairs an artikelRow with the DataRowAction applied to it. Both values are set
    ''' only in the constructor and are exposed through ReadOnly properties, so the object does not
    ''' change after it is created.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class artikelRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Holds a reference to the row itself, not a copy. A handler that edits e.Row is editing
        ''' the live row in its table.
        ''' </summary>
        Private eventRow As artikelRow
        ''' <summary>
        ''' Records what happened to the row, for example Add for a newly added row, Change for an
        ''' edit, Delete for a deletion and Commit after AcceptChanges.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores both arguments as given, without checks, so a Nothing row passes straight through
        ''' to the Row property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As artikelRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' Typed access to the affected row, so handlers work with artikelRow members directly and
        ''' need no cast from DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As artikelRow
            Get
                Return Me.eventRow
            End Get
        End Property
        ''' <summary>
        ''' Handlers can branch on this value. For example, comparing it with DataRowAction.Delete
        ''' tells a deletion apart from an edit of the same row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Handler signature for artikel row events: sender is the object raising the event and e
    ''' carries the typed row and action. Any method with this exact parameter list can be attached.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub artikelRowChangeEventHandler(ByVal sender As Object, ByVal e As artikelRowChangeEvent)
    Partial Public Class auftragDataTable
        ''' <summary>
        ''' auftragDataTable exposes one read-only accessor per column. Each returns a field of this
        ''' class and yields Nothing if it is read before that field has been bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hausnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhausnummer
            End Get
        End Property
        ''' <summary>
        ''' plzColumn, ortColumn and landColumn sit next to hausnummerColumn. The same address-style
        ''' names recur in auftragzweiDataTable and reparaturDataTable, each with its own column
        ''' objects.
        ''' </summary>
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
        ''' artikelColumn, beschreibungColumn and anzahlColumn have the same names as columns in
        ''' kassenbuchDataTable and reparaturDataTable. Each accessor returns a column of its own
        ''' table only, so a column from one table must not be used to index a row of another.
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
        ''' <summary>
        ''' prosteuerColumn and geldsteuerColumn are two distinct columns. Code that fills rows
        ''' decides which one it writes, and this class does not link the two.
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
        ''' npreisColumn and bpreisColumn are separate columns with no computed relation defined
        ''' here. Any value in one has to be written by code outside this accessor.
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
        ''' prorabattColumn and geldrabattColumn follow the same pairing as the two steuer columns
        ''' above: two stored columns, each filled independently.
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
        ''' gesamtnetto, gesamtsteuer and rechnungsbetrag are plain stored columns. Nothing in this
        ''' class derives one from another, so totals are only consistent if the code that writes
        ''' rows keeps them so.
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
        ''' <summary>
        ''' anzahlungColumn and forderungsbetragColumn come right after the totals. Like them, these
        ''' are independent stored columns.
        ''' </summary>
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
        ''' The rechnungsdatum accessor returns the column object only. The type of its values is
        ''' decided wherever that column is created, not here.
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
        ''' <summary>
        ''' artikelnummerColumn and kundennummerColumn give access to identifying text columns.
        ''' Lookups with Select or Find against them go through the column returned here.
        ''' </summary>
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
        ''' aColumn through zColumn form a run of twenty-six accessors, each returning the field
        ''' named column plus its letter. sColumn is the one exception further down.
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
        ''' sColumn is backed by the field _columns, not by a field named columns, so a search for
        ''' the usual name pattern will not find its backing field.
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
        ''' auftragspraefixColumn has a column of the same name in einstellungenDataTable. Each
        ''' accessor belongs to its own table and returns that table's column object.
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
        ''' <summary>
        ''' Names with a cb or tb prefix, such as cbprojektnummer and tbzusatztext, are used here
        ''' exactly as they stand; the accessor only returns the stored column.
        ''' </summary>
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
        ''' sg1Column and sg2Column are two separate accessors, each returning its own field.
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
        ''' <summary>
        ''' anredeColumn, einheitColumn and eanColumn close the list. A column named einheit also
        ''' exists in einheitDataTable and reparaturDataTable, each with its own column object.
        ''' </summary>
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
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnean
            End Get
        End Property
        ''' <summary>
        ''' Declared with auftragRowChangeEventHandler, so subscribers receive the affected
        ''' auftragRow together with its DataRowAction. The four events follow DataTable's own
        ''' RowChanging, RowChanged, RowDeleting and RowDeleted naming.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event auftragRowChanging As auftragRowChangeEventHandler
        ''' <summary>
        ''' The past-tense event of the change pair. Handlers attach with AddHandler or a Handles
        ''' clause, using the typed delegate declared after auftragRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event auftragRowChanged As auftragRowChangeEventHandler
        ''' <summary>
        ''' Deleting and Deleted form the pair for removals. A handler can tell them apart from the
        ''' change pair by which event it is attached to, and by e.Action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event auftragRowDeleting As auftragRowChangeEventHandler
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event auftragRowDeleted As auftragRowChangeEventHandler
    End Class
    ''' <summary>
    ''' EventArgs for auftrag rows. It pairs the row with the action and keeps both in private
    ''' fields that only the constructor writes.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class auftragRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' A reference to the live row, so handler code sees, and can alter, the row's current
        ''' values.
        ''' </summary>
        Private eventRow As auftragRow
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
    ''' Delegate for auftrag row events. It fixes the second parameter to auftragRowChangeEvent, so
    ''' a handler written for another table's args type cannot be attached.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub auftragRowChangeEventHandler(ByVal sender As Object, ByVal e As auftragRowChangeEvent)
    ''' <summary>
    ''' auftrag2RowChangeEvent follows the same pattern but carries an auftrag2Row. It is a separate
    ''' type from the auftragzwei event class further down.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class auftrag2RowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Typed row reference for the auftrag2 event, kept as given by the constructor.
        ''' </summary>
        Private eventRow As auftrag2Row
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
    ''' Handler signature for auftrag2 events, with the typed args as its second parameter.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub auftrag2RowChangeEventHandler(ByVal sender As Object, ByVal e As auftrag2RowChangeEvent)
    <Global.System.Serializable()>  _
    Partial Public Class auftragsbestnrDataTable
        Inherits Global.System.Data.TypedTableBase(Of auftragsbestnrRow)
        ''' <summary>
        ''' auftragsbestnrDataTable has the same two-column shape as angebotnrDataTable: a Long ID
        ''' counted down from -1 and a text rgnr of at most 4000 characters. The Serializable
        ''' attribute above the class allows it to be serialized.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        ''' <summary>
        ''' Backs the rgnr column, which is created in InitClass and re-bound in InitVars.
        ''' </summary>
        Private columnrgnr As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds the table from nothing: it sets the name, then defines the columns between
        ''' BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' "auftragsbestnr" is the table's lookup key inside its DataSet.
            Me.TableName = "auftragsbestnr"
            Me.BeginInit
            ' Runs the column setup while the table is in its initialization state, so checks wait
            ' until EndInit.
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Friend constructor that copies table-level settings from another DataTable but adds no
        ''' columns. It throws a NullReferenceException if that table has no DataSet, because
        ''' table.DataSet is read directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copies CaseSensitive only when it differs from the source's DataSet, so settings
            ' that match are not turned into explicit overrides.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Compares cultures by name through ToString before copying the locale.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only if the source overrides its DataSet's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied from the source table.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Looks up both columns by name on the existing collection. A missing column yields
        ''' Nothing rather than an error here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The lookup uses "ID" in upper case, matching the name that InitClass gives the
            ' column.
            Me.columnID = MyBase.Columns("ID")
            Me.columnrgnr = MyBase.Columns("rgnr")
        End Sub
        ''' <summary>
        ''' Creates the ID and rgnr columns in that order, so ID has ordinal 0 and rgnr ordinal 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ID is a Long column, with no expression and element mapping for XML.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            ' rgnr is a String column. Its 4000-character limit is set after both columns have
            ' been added.
            Me.columnrgnr = New Global.System.Data.DataColumn("rgnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrgnr)
            ' The table itself fills ID on each new row, so callers never supply it.
            Me.columnID.AutoIncrement = true
            ' The first new row receives -1.
            Me.columnID.AutoIncrementSeed = -1
            ' Each following row is one lower: -1, -2, -3. None of these can equal a non-negative
            ' ID loaded into the same table.
            Me.columnID.AutoIncrementStep = -1
            ' ID may not be null, which the counter above always satisfies.
            Me.columnID.AllowDBNull = false
            ' After a row has been added, its ID cannot be reassigned; trying raises a
            ' ReadOnlyException.
            Me.columnID.ReadOnly = true
            ' An rgnr of 4001 characters is rejected with an exception, while 4000 characters
            ' pass.
            Me.columnrgnr.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' Makes every row that NewRow creates in this table an auftragsbestnrRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New auftragsbestnrRow(builder)
        End Function
        ''' <summary>
        ''' Reports auftragsbestnrRow as the row type, so base-class code that builds row arrays
        ''' creates arrays of that class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(auftragsbestnrRow)
        End Function
    End Class
    Partial Public Class auftragsbestnrRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed back-reference to the owning table. It is set once in the constructor, so row
        ''' members can reach the table's column objects without casting Me.Table each time.
        ''' </summary>
        Private tableauftragsbestnr As auftragsbestnrDataTable
        ''' <summary>
        ''' Friend constructor, so only code in this assembly, in practice the table's
        ''' NewRowFromBuilder, can create rows of this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base DataRow constructor attaches the row to its table through the builder.
            ' Me.Table is valid only after this call, which is why the cast comes second.
            MyBase.New(rb)
            ' CType throws an InvalidCastException if the owning table is not an
            ' auftragsbestnrDataTable. Rows created through this table's NewRowFromBuilder always
            ' meet that condition.
            Me.tableauftragsbestnr = CType(Me.Table,auftragsbestnrDataTable)
        End Sub
    End Class
    Partial Public Class auftragzweiDataTable
        ''' <summary>
        ''' Builds the auftragzwei table in the usual order: name, then BeginInit, InitClass and
        ''' EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' "auftragzwei" is the string under which this table is registered in its DataSet.
            Me.TableName = "auftragzwei"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies settings but no columns from a table that must belong to a DataSet. Case
        ''' sensitivity, locale and namespace are copied only where they differ from that DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Applies the source's CaseSensitive only as an override of its DataSet's setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Two cultures with the same name, such as "fr-FR", count as equal here, and no locale
            ' is assigned.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix is taken over in every case.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' auftragzweiDataTable's accessors begin with rechnungsnummerColumn. Each returns a field
        ''' of this class, so each returns Nothing until that field is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rechnungsnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrechnungsnummer
            End Get
        End Property
        ''' <summary>
        ''' firma, nachname, vorname, strasse and hausnummer are separate columns. Each accessor
        ''' returns only its own field.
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
        ''' <summary>
        ''' plz, ort and land complete the address-style columns of this table.
        ''' </summary>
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
    End Class
    Partial Public Class auftragzweiRow
        ''' <summary>
        ''' Friend row constructor. It passes the builder to DataRow, then caches the owning table
        ''' under its typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' This call attaches the row to its table, and the typed cast below depends on it.
            MyBase.New(rb)
            ' Stores the owning table as an auftragzweiDataTable. The cast fails with an
            ' InvalidCastException for rows of any other table class.
            Me.tableauftragzwei = CType(Me.Table,auftragzweiDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' Typed EventArgs for auftragzwei rows, holding the row and its action for handlers.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class auftragzweiRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Reference to the affected row, not a snapshot of its values.
        ''' </summary>
        Private eventRow As auftragzweiRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Both values are stored unvalidated, and the base constructor runs first.
        ''' </summary>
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
    ''' Handler type for auftragzwei row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub auftragzweiRowChangeEventHandler(ByVal sender As Object, ByVal e As auftragzweiRowChangeEvent)
    ''' <summary>
    ''' EventArgs carrying a bestellnrRow and the DataRowAction applied to it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class bestellnrRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Stores the live bestellnrRow that the event concerns.
        ''' </summary>
        Private eventRow As bestellnrRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Takes the row and action as given.
        ''' </summary>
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
    ''' Handler type whose second parameter is bestellnrRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub bestellnrRowChangeEventHandler(ByVal sender As Object, ByVal e As bestellnrRowChangeEvent)
    Partial Public Class einheitDataTable
        ''' <summary>
        ''' Binds einheitDataTable's two column fields by name to columns that already exist,
        ''' returning Nothing for any that are absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' This table names its key column "id" in lower case, unlike the "ID" of
            ' angebotnrDataTable. The lookup string here must match the name InitClass uses.
            Me.columnid = MyBase.Columns("id")
            Me.columneinheit = MyBase.Columns("einheit")
        End Sub
        ''' <summary>
        ''' Creates einheitDataTable's schema: a Long key named id, which gets ordinal 0, and a text
        ''' column einheit, which gets ordinal 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The key column is a 64-bit integer with element mapping.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            ' einheit holds text of at most 4000 characters, as set below.
            Me.columneinheit = New Global.System.Data.DataColumn("einheit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneinheit)
            ' The key is filled in automatically for each new row.
            Me.columnid.AutoIncrement = true
            ' Counting starts at -1 for the first locally created row.
            Me.columnid.AutoIncrementSeed = -1
            ' It steps down by one each time, giving -1, -2, -3 for three new rows.
            Me.columnid.AutoIncrementStep = -1
            ' The key is never null, because the counter always supplies it.
            Me.columnid.AllowDBNull = false
            ' The key is fixed once the row has been added; writing to it raises a
            ' ReadOnlyException.
            Me.columnid.ReadOnly = true
            ' A unit text longer than 4000 characters is rejected when it is assigned.
            Me.columneinheit.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' Every row created by this table is an einheitRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New einheitRow(builder)
        End Function
        ''' <summary>
        ''' The base table uses this row type when it builds typed arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(einheitRow)
        End Function
    End Class
    ''' <summary>
    ''' EventArgs carrying an einheitRow and the action applied to it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class einheitRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' A reference to the live row, so edits through it reach the table.
        ''' </summary>
        Private eventRow As einheitRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' No check is made on either argument.
        ''' </summary>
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
    ''' Handler signature for einheit row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub einheitRowChangeEventHandler(ByVal sender As Object, ByVal e As einheitRowChangeEvent)
    Partial Public Class einstellungenDataTable
        ''' <summary>
        ''' einstellungenDataTable keeps one DataColumn field for every column it exposes. The
        ''' accessor properties below return these fields directly, with no lookup by name.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        ''' <summary>
        ''' The firma through land fields hold address-style columns, named after the columns they
        ''' back.
        ''' </summary>
        Private columnfirma As Global.System.Data.DataColumn
        Private columnnachname As Global.System.Data.DataColumn
        Private columnvorname As Global.System.Data.DataColumn
        Private columnstrasse As Global.System.Data.DataColumn
        Private columnhausnummer As Global.System.Data.DataColumn
        Private columnplz As Global.System.Data.DataColumn
        Private columnstadt As Global.System.Data.DataColumn
        Private columnland As Global.System.Data.DataColumn
        ''' <summary>
        ''' ansprechpartner, ustid and steuernummer are separate fields, each backing its own
        ''' accessor.
        ''' </summary>
        Private columnansprechpartner As Global.System.Data.DataColumn
        Private columnustid As Global.System.Data.DataColumn
        Private columnsteuernummer As Global.System.Data.DataColumn
        ''' <summary>
        ''' bank, blz and kontonummer back three separate accessors. No relation between the three
        ''' is expressed in this class.
        ''' </summary>
        Private columnbank As Global.System.Data.DataColumn
        Private columnblz As Global.System.Data.DataColumn
        Private columnkontonummer As Global.System.Data.DataColumn
        ''' <summary>
        ''' The contact-style fields for telefon, fax, email and internet follow, each with its own
        ''' accessor.
        ''' </summary>
        Private columntelefon As Global.System.Data.DataColumn
        Private columnfax As Global.System.Data.DataColumn
        Private columnemail As Global.System.Data.DataColumn
        Private columninternet As Global.System.Data.DataColumn
        ''' <summary>
        ''' columnlogo backs logoColumn. Its data type is set wherever the column is created, not in
        ''' this declaration.
        ''' </summary>
        Private columnlogo As Global.System.Data.DataColumn
        ''' <summary>
        ''' kdnrstart, rgnrstart, gutschriftstart, Angebotstart and lieferscheinstart back five
        ''' separate accessors. Their names share the suffix start, which mahnungstart and
        ''' reparaturstart further down also use.
        ''' </summary>
        Private columnkdnrstart As Global.System.Data.DataColumn
        Private columnrgnrstart As Global.System.Data.DataColumn
        Private columngutschriftstart As Global.System.Data.DataColumn
        Private columnAngebotstart As Global.System.Data.DataColumn
        Private columnlieferscheinstart As Global.System.Data.DataColumn
        ''' <summary>
        ''' Feld1 and Feld2 are kept as the field names of two separate columns. A column named
        ''' Feld1 also exists in lieferartDataTable, with its own column object.
        ''' </summary>
        Private columnFeld1 As Global.System.Data.DataColumn
        Private columnabstand As Global.System.Data.DataColumn
        Private columnFeld2 As Global.System.Data.DataColumn
        ''' <summary>
        ''' auftragsbestaetigungsstart is one more column with the start suffix, declared apart from
        ''' the group above.
        ''' </summary>
        Private columnauftragsbestaetigungsstart As Global.System.Data.DataColumn
        Private columngespendet As Global.System.Data.DataColumn
        ''' <summary>
        ''' The fields columna through columnz back the aColumn through zColumn accessors, with one
        ''' exception: the field for s is named _columns.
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
        ''' This is the one field in the lettered run whose name does not follow the
        ''' column-plus-letter pattern. sColumn returns it.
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
        ''' bestellung, kostenvoranschlag and auftragspraefix come after the lettered run.
        ''' auftragspraefix also names a column in auftragDataTable.
        ''' </summary>
        Private columnbestellung As Global.System.Data.DataColumn
        Private columnkostenvoranschlag As Global.System.Data.DataColumn
        Private columnauftragspraefix As Global.System.Data.DataColumn
        ''' <summary>
        ''' fensterx and fenstery are two separate column fields, each with its own accessor.
        ''' </summary>
        Private columnfensterx As Global.System.Data.DataColumn
        Private columnfenstery As Global.System.Data.DataColumn
        Private columncomboboxauftragsart As Global.System.Data.DataColumn
        ''' <summary>
        ''' debug is an ordinary column field like the others; its accessor returns it unchanged.
        ''' </summary>
        Private columndebug As Global.System.Data.DataColumn
        ''' <summary>
        ''' The sms and email user fields each back an accessor; all of them are plain column
        ''' references.
        ''' </summary>
        Private columnsmsbenutzer As Global.System.Data.DataColumn
        Private columnsmspasswort As Global.System.Data.DataColumn
        Private columnsmsnummer As Global.System.Data.DataColumn
        Private columnemailbenutzer As Global.System.Data.DataColumn
        ''' <summary>
        ''' namezwei, namedrei, anrede and the contact fields after them repeat names used in
        ''' kundenDataTable. Each table has its own column objects.
        ''' </summary>
        Private columnnamezwei As Global.System.Data.DataColumn
        Private columnnamedrei As Global.System.Data.DataColumn
        Private columnanrede As Global.System.Data.DataColumn
        Private columntelefonzwei As Global.System.Data.DataColumn
        Private columnhandy As Global.System.Data.DataColumn
        Private columnhandyzwei As Global.System.Data.DataColumn
        Private columnfaxzwei As Global.System.Data.DataColumn
        Private columnemailzwei As Global.System.Data.DataColumn
        Private columngeburtstag As Global.System.Data.DataColumn
        Private columnnation As Global.System.Data.DataColumn
        Private columnkreditrahmen As Global.System.Data.DataColumn
        Private columnbaustelle As Global.System.Data.DataColumn
        Private columnbemerkung As Global.System.Data.DataColumn
        ''' <summary>
        ''' agb, reparatur and mahnungstart are independent column fields.
        ''' </summary>
        Private columnagb As Global.System.Data.DataColumn
        Private columnreparatur As Global.System.Data.DataColumn
        Private columnmahnungstart As Global.System.Data.DataColumn
        Private columnkurzbezeichnung As Global.System.Data.DataColumn
        Private columnreparaturstart As Global.System.Data.DataColumn
        ''' <summary>
        ''' waehrung and the three numbered steuersatz fields each back their own accessor. Nothing
        ''' here ties the three rates together.
        ''' </summary>
        Private columnwaehrung As Global.System.Data.DataColumn
        Private columnsteuersatz1 As Global.System.Data.DataColumn
        Private columnsteuersatz2 As Global.System.Data.DataColumn
        Private columnsteuersatz3 As Global.System.Data.DataColumn
        ''' <summary>
        ''' landesformat is followed by the run of fields whose names start with sql.
        ''' </summary>
        Private columnlandesformat As Global.System.Data.DataColumn
        ''' <summary>
        ''' The sql-prefixed fields hold column references only. Whatever values the columns contain
        ''' live in the table's rows, not in these fields.
        ''' </summary>
        Private columnsqlauswahl As Global.System.Data.DataColumn
        Private columnsqlserver As Global.System.Data.DataColumn
        Private columnsqluid As Global.System.Data.DataColumn
        Private columnsqlpasswort As Global.System.Data.DataColumn
        Private columnsqlport As Global.System.Data.DataColumn
        Private columnsqlsslmode As Global.System.Data.DataColumn
        Private columnsqldb As Global.System.Data.DataColumn
        Private columnsqlprotocol As Global.System.Data.DataColumn
        Private columnsqltimeout As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds the einstellungen table: name first, then the schema inside BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' "einstellungen" is the lookup key of this table in its DataSet.
            Me.TableName = "einstellungen"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies table settings, not columns, from an existing table that must belong to a
        ''' DataSet. Case sensitivity, locale and namespace are taken over only where they differ
        ''' from that DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Avoids setting CaseSensitive when the source just follows its DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' A locale is copied only when its name differs from the DataSet's.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' IDColumn returns columnID, the first of the many cached column fields of this table.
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
        ''' <summary>
        ''' logoColumn gives access to the logo column. How its values are stored depends on the
        ''' data type set where the column is created.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property logoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogo
            End Get
        End Property
        ''' <summary>
        ''' The accessors for the start-suffixed columns each return their own field. They do not
        ''' compute anything from one another.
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
        ''' Feld1Column and Feld2Column return separate fields, so the two names refer to separate
        ''' columns.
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
        ''' <summary>
        ''' gespendetColumn returns its field like every other accessor in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gespendetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngespendet
            End Get
        End Property
        ''' <summary>
        ''' aColumn through zColumn return columna through columnz in order, except for sColumn.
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
        ''' sColumn returns _columns, the one field in the lettered run named differently.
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
        ''' bestellungColumn and kostenvoranschlagColumn follow the lettered accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bestellungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbestellung
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kostenvoranschlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkostenvoranschlag
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property auftragspraefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauftragspraefix
            End Get
        End Property
        ''' <summary>
        ''' fensterxColumn and fensteryColumn expose two separate columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fensterxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfensterx
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fensteryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfenstery
            End Get
        End Property
        ''' <summary>
        ''' comboboxauftragsartColumn returns its field directly; the accessor does no other work.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property comboboxauftragsartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomboboxauftragsart
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property debugColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndebug
            End Get
        End Property
        ''' <summary>
        ''' The sms accessors and emailbenutzerColumn expose plain column objects. Values are read
        ''' per row through them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property smsbenutzerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmsbenutzer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property smspasswortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmspasswort
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property smsnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmsnummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emailbenutzerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailbenutzer
            End Get
        End Property
        ''' <summary>
        ''' namezwei through bemerkung mirror the same-named accessors of kundenDataTable, but
        ''' return this table's own columns.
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
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property agbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnagb
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property reparaturColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreparatur
            End Get
        End Property
        ''' <summary>
        ''' mahnungstartColumn and reparaturstartColumn complete the start-suffixed accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mahnungstartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmahnungstart
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kurzbezeichnungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkurzbezeichnung
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property reparaturstartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreparaturstart
            End Get
        End Property
        ''' <summary>
        ''' waehrungColumn and the steuersatz accessors expose independent columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property waehrungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwaehrung
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property steuersatz1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsteuersatz1
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property steuersatz2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsteuersatz2
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property steuersatz3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsteuersatz3
            End Get
        End Property
        ''' <summary>
        ''' landesformatColumn precedes the sql-prefixed accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property landesformatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlandesformat
            End Get
        End Property
        ''' <summary>
        ''' The sql-prefixed accessors return column objects only. Reading a setting still requires
        ''' a row, for example row(table.sqlserverColumn).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sqlauswahlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsqlauswahl
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sqlserverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsqlserver
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sqluidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsqluid
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sqlpasswortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsqlpasswort
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sqlportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsqlport
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sqlsslmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsqlsslmode
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sqldbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsqldb
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sqlprotocolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsqlprotocol
            End Get
        End Property
        ''' <summary>
        ''' Event declared with the einstellungen handler type. Subscribers receive the affected
        ''' einstellungenRow and its DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event einstellungenRowChanging As einstellungenRowChangeEventHandler
        ''' <summary>
        ''' The past-tense partner of the Changing event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event einstellungenRowChanged As einstellungenRowChangeEventHandler
        ''' <summary>
        ''' Deleting and Deleted form the pair for row removals.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event einstellungenRowDeleting As einstellungenRowChangeEventHandler
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event einstellungenRowDeleted As einstellungenRowChangeEventHandler
    End Class
    ''' <summary>
    ''' EventArgs for einstellungen rows, holding the row and action set in the constructor.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class einstellungenRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' A reference to the live row.
        ''' </summary>
        Private eventRow As einstellungenRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores both arguments unchecked.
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
    ''' Handler type for einstellungen row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub einstellungenRowChangeEventHandler(ByVal sender As Object, ByVal e As einstellungenRowChangeEvent)
    Partial Public Class formularRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed back-reference from a formular row to its formularDataTable, set once when the row
        ''' is built.
        ''' </summary>
        Private tableformular As formularDataTable
        ''' <summary>
        ''' Friend constructor, reached through the table's row factory, that builds a formularRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Attaches the row through the builder before Me.Table is read.
            MyBase.New(rb)
            ' Caches the owning table under its typed class. This fails with an
            ' InvalidCastException if the owning table has another class.
            Me.tableformular = CType(Me.Table,formularDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' EventArgs carrying a formularRow and its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class formularRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Live row reference for handlers.
        ''' </summary>
        Private eventRow As formularRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores the row and action without checks.
        ''' </summary>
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
    ''' Handler signature for formular row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub formularRowChangeEventHandler(ByVal sender As Object, ByVal e As formularRowChangeEvent)
    Partial Public Class formularangebotRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed owner of a formularangebot row.
        ''' </summary>
        Private tableformularangebot As formularangebotDataTable
        ''' <summary>
        ''' Row constructor used when a formularangebot table creates a row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Attaches the row to its table first, so the cast below has a table to read.
            MyBase.New(rb)
            ' Typed cast of the owner. Rows only come from a formularangebotDataTable, so it holds
            ' for them.
            Me.tableformularangebot = CType(Me.Table,formularangebotDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' EventArgs for formularangebot rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class formularangebotRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Live reference to the affected row.
        ''' </summary>
        Private eventRow As formularangebotRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores the row and action unvalidated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As formularangebotRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As formularangebotRow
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
    ''' Handler type for formularangebot row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub formularangebotRowChangeEventHandler(ByVal sender As Object, ByVal e As formularangebotRowChangeEvent)
    Partial Public Class formularauftragsbestaetigungRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owner reference of a formularauftragsbestaetigung row.
        ''' </summary>
        Private tableformularauftragsbestaetigung As formularauftragsbestaetigungDataTable
        ''' <summary>
        ''' Row constructor, reached through the owning table's factory.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Base call attaching the row to its table.
            MyBase.New(rb)
            ' Caches the owner as formularauftragsbestaetigungDataTable; a table of another class
            ' causes an InvalidCastException.
            Me.tableformularauftragsbestaetigung = CType(Me.Table,formularauftragsbestaetigungDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' EventArgs for formularauftragsbestaetigung rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class formularauftragsbestaetigungRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Stores the live row, not a copy.
        ''' </summary>
        Private eventRow As formularauftragsbestaetigungRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Takes both arguments as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As formularauftragsbestaetigungRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As formularauftragsbestaetigungRow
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
    ''' Handler signature for formularauftragsbestaetigung events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub formularauftragsbestaetigungRowChangeEventHandler(ByVal sender As Object, ByVal e As formularauftragsbestaetigungRowChangeEvent)
    Partial Public Class formularbestellungRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owner reference of a formularbestellung row.
        ''' </summary>
        Private tableformularbestellung As formularbestellungDataTable
        ''' <summary>
        ''' Row constructor, called with a builder supplied by the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Attaches the row through the builder.
            MyBase.New(rb)
            ' Caches the typed owner so row members avoid repeated casts.
            Me.tableformularbestellung = CType(Me.Table,formularbestellungDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' EventArgs for formularbestellung rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class formularbestellungRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As formularbestellungRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' No validation of the row or the action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As formularbestellungRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As formularbestellungRow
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
    ''' Handler type for formularbestellung events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub formularbestellungRowChangeEventHandler(ByVal sender As Object, ByVal e As formularbestellungRowChangeEvent)
    Partial Public Class formulargutschriftRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owner reference of a formulargutschrift row.
        ''' </summary>
        Private tableformulargutschrift As formulargutschriftDataTable
        ''' <summary>
        ''' Row constructor for formulargutschrift.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor runs before Me.Table is used.
            MyBase.New(rb)
            ' Typed cast of the owning table, stored for the row's lifetime.
            Me.tableformulargutschrift = CType(Me.Table,formulargutschriftDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' EventArgs for formulargutschrift rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class formulargutschriftRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Reference to the affected row.
        ''' </summary>
        Private eventRow As formulargutschriftRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores both values as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As formulargutschriftRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As formulargutschriftRow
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
    ''' Handler signature for formulargutschrift row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub formulargutschriftRowChangeEventHandler(ByVal sender As Object, ByVal e As formulargutschriftRowChangeEvent)
    Partial Public Class formularkostenvoranschlagRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owner reference of a formularkostenvoranschlag row.
        ''' </summary>
        Private tableformularkostenvoranschlag As formularkostenvoranschlagDataTable
        ''' <summary>
        ''' Row constructor for formularkostenvoranschlag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Attaches the row first.
            MyBase.New(rb)
            ' Caches the owner under its typed class.
            Me.tableformularkostenvoranschlag = CType(Me.Table,formularkostenvoranschlagDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' EventArgs for formularkostenvoranschlag rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class formularkostenvoranschlagRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As formularkostenvoranschlagRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' No checks on the arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As formularkostenvoranschlagRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As formularkostenvoranschlagRow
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
    ''' Handler type for formularkostenvoranschlag events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub formularkostenvoranschlagRowChangeEventHandler(ByVal sender As Object, ByVal e As formularkostenvoranschlagRowChangeEvent)
    <Global.System.Serializable()>  _
    Partial Public Class formularlieferscheinDataTable
        Inherits Global.System.Data.TypedTableBase(Of formularlieferscheinRow)
        ''' <summary>
        ''' formularlieferscheinDataTable has ten columns. The key id is a Long, and the other nine
        ''' are strings limited to 4000 characters. Each field caches one of them.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        ''' <summary>
        ''' name and the fields after it hold text, even where the content may look numeric.
        ''' Comparisons and sorting on them are therefore textual, so "10" sorts before "9".
        ''' </summary>
        Private columnname As Global.System.Data.DataColumn
        Private columnlix As Global.System.Data.DataColumn
        Private columnliy As Global.System.Data.DataColumn
        Private columnrex As Global.System.Data.DataColumn
        Private columnrey As Global.System.Data.DataColumn
        ''' <summary>
        ''' fett and groesse are String columns, so any numeric or true/false meaning has to be
        ''' parsed by the code that reads them.
        ''' </summary>
        Private columnfett As Global.System.Data.DataColumn
        Private columngroesse As Global.System.Data.DataColumn
        Private columncb As Global.System.Data.DataColumn
        Private columntext As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds the table: sets the name, then adds all ten columns inside BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' "formularlieferschein" is the table's key within its DataSet.
            Me.TableName = "formularlieferschein"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies settings but no columns from an existing table that must have a DataSet. The
        ''' column fields are filled later by InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only as an override of the DataSet's setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name before copying.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when it differs from the DataSet's.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Re-binds all ten fields by name to existing columns. Each lookup returns Nothing for an
        ''' absent name, so a schema without "text", for example, leaves columntext as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' "id" is in lower case here, matching the name used in InitClass.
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
        ''' Creates the ten columns in a fixed order, so id has ordinal 0, name ordinal 1 and text
        ''' ordinal 9. Code that reads row(i) by position relies on this order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The key column is a Long with element mapping and no expression.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            ' Every column after id is created as a String.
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
            ' id is assigned automatically for every new row.
            Me.columnid.AutoIncrement = true
            ' The first new row gets -1.
            Me.columnid.AutoIncrementSeed = -1
            ' Later rows count down: -1, -2, -3, so no local ID can equal a non-negative ID loaded
            ' into this table.
            Me.columnid.AutoIncrementStep = -1
            ' Every row must carry an id, and the counter always provides one.
            Me.columnid.AllowDBNull = false
            ' An id cannot be changed once its row is in the table.
            Me.columnid.ReadOnly = true
            ' The nine text columns each accept up to 4000 characters. A longer value, for example
            ' 4001 characters in name, is rejected when it is assigned.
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
        ''' Makes NewRow return formularlieferscheinRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New formularlieferscheinRow(builder)
        End Function
        ''' <summary>
        ''' The base table uses this row type wherever it creates typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(formularlieferscheinRow)
        End Function
    End Class
    Partial Public Class formularlieferscheinRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owner of a formularlieferschein row, cached once so row members avoid casting
        ''' Me.Table.
        ''' </summary>
        Private tableformularlieferschein As formularlieferscheinDataTable
        ''' <summary>
        ''' Friend row constructor, reached through the table's factory.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Attaches the row before the cast below reads Me.Table.
            MyBase.New(rb)
            ' Cast of the owning table; it throws an InvalidCastException for an owner of any
            ' other class.
            Me.tableformularlieferschein = CType(Me.Table,formularlieferscheinDataTable)
        End Sub
    End Class
    Partial Public Class formularmahnungDataTable
        ''' <summary>
        ''' Builds the formularmahnung table in the usual order: name, then InitClass between
        ''' BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' "formularmahnung" is the key used to find this table in its DataSet.
            Me.TableName = "formularmahnung"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies table-level settings from an existing table that belongs to a DataSet, without
        ''' adding columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it overrides the DataSet's value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' A locale is copied only if its culture name differs from the DataSet's.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class
    Partial Public Class formularmahnungRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owner reference of a formularmahnung row.
        ''' </summary>
        Private tableformularmahnung As formularmahnungDataTable
        ''' <summary>
        ''' Row constructor used by the table's factory.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Attaches the row to its table through the builder.
            MyBase.New(rb)
            ' Caches the owner under its typed class.
            Me.tableformularmahnung = CType(Me.Table,formularmahnungDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' EventArgs for formularmahnung rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class formularmahnungRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As formularmahnungRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores both arguments unchecked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As formularmahnungRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As formularmahnungRow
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
    ''' Handler type for formularmahnung events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub formularmahnungRowChangeEventHandler(ByVal sender As Object, ByVal e As formularmahnungRowChangeEvent)
    Partial Public Class gutschriftnrDataTable
        ''' <summary>
        ''' gutschriftnrDataTable's schema matches angebotnrDataTable: an ID counted down from -1
        ''' and a text rgnr of at most 4000 characters, with ordinals 0 and 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ID is a Long column and is added first.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            ' rgnr is a String column and is added second.
            Me.columnrgnr = New Global.System.Data.DataColumn("rgnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrgnr)
            ' ID is filled in automatically on each new row.
            Me.columnID.AutoIncrement = true
            ' Counting starts at -1.
            Me.columnID.AutoIncrementSeed = -1
            ' It decreases by one per row: -1, -2, -3.
            Me.columnID.AutoIncrementStep = -1
            ' ID must always be present, and the counter always supplies it.
            Me.columnID.AllowDBNull = false
            ' ID cannot be reassigned once its row has been added.
            Me.columnID.ReadOnly = true
            ' rgnr values longer than 4000 characters raise an exception when they are assigned.
            Me.columnrgnr.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' New rows of this table are gutschriftnrRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New gutschriftnrRow(builder)
        End Function
        ''' <summary>
        ''' Reports gutschriftnrRow as the row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(gutschriftnrRow)
        End Function
    End Class
    ''' <summary>
    ''' EventArgs for gutschriftnr rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class gutschriftnrRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As gutschriftnrRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores the row and action unvalidated.
        ''' </summary>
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
    ''' Handler signature for gutschriftnr row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub gutschriftnrRowChangeEventHandler(ByVal sender As Object, ByVal e As gutschriftnrRowChangeEvent)
    Partial Public Class inventurDataTable
        ''' <summary>
        ''' inventurDataTable caches twelve columns. ID and ean hold Long values; the other ten hold
        ''' text limited to 4000 characters.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        Private columnArtikel As Global.System.Data.DataColumn
        Private columnArtikelnummer As Global.System.Data.DataColumn
        Private columnBeschreibung As Global.System.Data.DataColumn
        ''' <summary>
        ''' Steuer, VKPreis and EKPreis are String columns. Their values are text, so arithmetic
        ''' needs a conversion, and sorting compares characters: "100" comes before "20".
        ''' </summary>
        Private columnSteuer As Global.System.Data.DataColumn
        Private columnVKPreis As Global.System.Data.DataColumn
        Private columnBild As Global.System.Data.DataColumn
        Private columnEKPreis As Global.System.Data.DataColumn
        ''' <summary>
        ''' Warenbestand and Jahr are also text, so a stock count or year is read back as a string.
        ''' </summary>
        Private columnWarenbestand As Global.System.Data.DataColumn
        Private columnJahr As Global.System.Data.DataColumn
        Private columnlieferantennummer As Global.System.Data.DataColumn
        ''' <summary>
        ''' ean is a Long column. A code with leading zeros loses them, so 04012345 is stored and
        ''' returned as 4012345.
        ''' </summary>
        Private columnean As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds the inventur table: sets the name, then creates its twelve columns inside
        ''' BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' "inventur" is the table's lookup key within its DataSet.
            Me.TableName = "inventur"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies settings, not columns, from a table that must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only as an override.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name before copying.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' The inventur accessors return the cached fields and yield Nothing before those fields
        ''' are bound.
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
        Public ReadOnly Property SteuerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuer
            End Get
        End Property
        ''' <summary>
        ''' VKPreisColumn and EKPreisColumn return two separate text columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VKPreisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVKPreis
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBild
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EKPreisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEKPreis
            End Get
        End Property
        ''' <summary>
        ''' WarenbestandColumn gives access to a text column, so callers must parse its value before
        ''' any arithmetic.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WarenbestandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWarenbestand
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJahr
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lieferantennummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlieferantennummer
            End Get
        End Property
        ''' <summary>
        ''' eanColumn returns the Long column, so values read through it are 64-bit integers, not
        ''' strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnean
            End Get
        End Property
        ''' <summary>
        ''' Re-binds all twelve fields by name. Any name that is absent in the existing schema
        ''' leaves its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            ' Names are mixed case, such as "Artikel" and "VKPreis", and must match the names used
            ' in InitClass.
            Me.columnArtikel = MyBase.Columns("Artikel")
            Me.columnArtikelnummer = MyBase.Columns("Artikelnummer")
            Me.columnBeschreibung = MyBase.Columns("Beschreibung")
            Me.columnSteuer = MyBase.Columns("Steuer")
            Me.columnVKPreis = MyBase.Columns("VKPreis")
            Me.columnBild = MyBase.Columns("Bild")
            Me.columnEKPreis = MyBase.Columns("EKPreis")
            Me.columnWarenbestand = MyBase.Columns("Warenbestand")
            Me.columnJahr = MyBase.Columns("Jahr")
            Me.columnlieferantennummer = MyBase.Columns("lieferantennummer")
            Me.columnean = MyBase.Columns("ean")
        End Sub
        ''' <summary>
        ''' Creates the twelve columns in order. ID gets ordinal 0, Artikel 1, and so on up to ean
        ''' at 11.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The key is a Long with element mapping.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            ' Artikel through lieferantennummer are created as String columns.
            Me.columnArtikel = New Global.System.Data.DataColumn("Artikel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtikel)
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
            Me.columnlieferantennummer = New Global.System.Data.DataColumn("lieferantennummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlieferantennummer)
            ' ean is the second Long column in this table. It gets no length limit below, because
            ' MaxLength applies only to string columns.
            Me.columnean = New Global.System.Data.DataColumn("ean", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnean)
            ' ID is filled in automatically for each new row.
            Me.columnID.AutoIncrement = true
            ' The first new row gets -1.
            Me.columnID.AutoIncrementSeed = -1
            ' Each later row steps down by one: -1, -2, -3.
            Me.columnID.AutoIncrementStep = -1
            ' ID is never null, because the counter always fills it.
            Me.columnID.AllowDBNull = false
            ' ID is locked against changes once its row has been added.
            Me.columnID.ReadOnly = true
            ' The ten String columns each reject values longer than 4000 characters. ID and ean
            ' are left out because they are not strings.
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
        ''' NewRow on this table yields inventurRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New inventurRow(builder)
        End Function
        ''' <summary>
        ''' The base class uses this type when it needs typed arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(inventurRow)
        End Function
    End Class
    ''' <summary>
    ''' EventArgs carrying a kalenderRow and its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class kalenderRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Live reference to the affected row.
        ''' </summary>
        Private eventRow As kalenderRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores both arguments without checking them.
        ''' </summary>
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
    ''' Handler signature for kalender row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub kalenderRowChangeEventHandler(ByVal sender As Object, ByVal e As kalenderRowChangeEvent)
    Partial Public Class kasselokalRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owner reference of a kasselokal row.
        ''' </summary>
        Private tablekasselokal As kasselokalDataTable
        ''' <summary>
        ''' Row constructor reached through the table's factory.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Attaches the row to its table.
            MyBase.New(rb)
            ' Caches the owner as a kasselokalDataTable; an owner of any other class causes an
            ' InvalidCastException.
            Me.tablekasselokal = CType(Me.Table,kasselokalDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' EventArgs for kasselokal rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class kasselokalRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As kasselokalRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' No validation of the arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As kasselokalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As kasselokalRow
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
    ''' Handler type for kasselokal events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub kasselokalRowChangeEventHandler(ByVal sender As Object, ByVal e As kasselokalRowChangeEvent)
    Partial Public Class kasselokalspeicherDataTable
        ''' <summary>
        ''' Builds the kasselokalspeicher table, creating its eight columns inside
        ''' BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' "kasselokalspeicher" is the table's key in its DataSet.
            Me.TableName = "kasselokalspeicher"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies settings, not columns, from a table that belongs to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it differs from the DataSet's.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' A locale is copied only when its culture name differs.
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
        ''' <summary>
        ''' kassiererColumn and the accessors after it return cached fields, which are Nothing until
        ''' bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kassiererColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkassierer
            End Get
        End Property
        ''' <summary>
        ''' kasseauf and kassezu are text columns, while their date partners kasseaufdate and
        ''' kassezudate are Date columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kasseaufColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkasseauf
            End Get
        End Property
        ''' <summary>
        ''' Returns the Date column, so values read through it are Date values, not strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kasseaufdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkasseaufdate
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kassezuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkassezu
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kassezudateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkassezudate
            End Get
        End Property
        ''' <summary>
        ''' kassenbonnummerColumn returns this table's own column. A column of that name also exists
        ''' in kassenbonnummerDataTable and kassenbuchDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kassenbonnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkassenbonnummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bondruckerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbondrucker
            End Get
        End Property
        ''' <summary>
        ''' Re-binds the eight fields by name. An absent column leaves its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnkassierer = MyBase.Columns("kassierer")
            Me.columnkasseauf = MyBase.Columns("kasseauf")
            Me.columnkasseaufdate = MyBase.Columns("kasseaufdate")
            Me.columnkassezu = MyBase.Columns("kassezu")
            Me.columnkassezudate = MyBase.Columns("kassezudate")
            Me.columnkassenbonnummer = MyBase.Columns("kassenbonnummer")
            Me.columnbondrucker = MyBase.Columns("bondrucker")
        End Sub
        ''' <summary>
        ''' Creates the eight columns in order: id (0), kassierer (1), kasseauf (2), kasseaufdate
        ''' (3), kassezu (4), kassezudate (5), kassenbonnummer (6), bondrucker (7).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The key is a Long column.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnkassierer = New Global.System.Data.DataColumn("kassierer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkassierer)
            Me.columnkasseauf = New Global.System.Data.DataColumn("kasseauf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkasseauf)
            ' kasseaufdate has type Date. A value assigned to it is converted to Date, so a string
            ' that cannot be parsed as a date is rejected.
            Me.columnkasseaufdate = New Global.System.Data.DataColumn("kasseaufdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkasseaufdate)
            Me.columnkassezu = New Global.System.Data.DataColumn("kassezu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkassezu)
            ' kassezudate is the second Date column, with the same conversion rule.
            Me.columnkassezudate = New Global.System.Data.DataColumn("kassezudate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkassezudate)
            Me.columnkassenbonnummer = New Global.System.Data.DataColumn("kassenbonnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkassenbonnummer)
            Me.columnbondrucker = New Global.System.Data.DataColumn("bondrucker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbondrucker)
            ' id is filled in automatically for new rows.
            Me.columnid.AutoIncrement = true
            ' Counting starts at -1.
            Me.columnid.AutoIncrementSeed = -1
            ' It decreases by one per row: -1, -2, -3.
            Me.columnid.AutoIncrementStep = -1
            ' id is never null.
            Me.columnid.AllowDBNull = false
            ' id cannot be changed once the row is in the table.
            Me.columnid.ReadOnly = true
            ' Only the five String columns get the 4000-character limit. The two Date columns and
            ' the Long key get none.
            Me.columnkassierer.MaxLength = 4000
            Me.columnkasseauf.MaxLength = 4000
            Me.columnkassezu.MaxLength = 4000
            Me.columnkassenbonnummer.MaxLength = 4000
            Me.columnbondrucker.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' New rows are kasselokalspeicherRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New kasselokalspeicherRow(builder)
        End Function
        ''' <summary>
        ''' Reports kasselokalspeicherRow as the row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(kasselokalspeicherRow)
        End Function
    End Class
    Partial Public Class kasselokalspeicherRow
        ''' <summary>
        ''' Friend row constructor for kasselokalspeicher rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Attaches the row through the builder.
            MyBase.New(rb)
            ' Caches the owner as kasselokalspeicherDataTable; an owner of any other class causes
            ' an InvalidCastException.
            Me.tablekasselokalspeicher = CType(Me.Table,kasselokalspeicherDataTable)
        End Sub
    End Class
    <Global.System.Serializable()>  _
    Partial Public Class kassenbonnummerDataTable
        Inherits Global.System.Data.TypedTableBase(Of kassenbonnummerRow)
        ''' <summary>
        ''' kassenbonnummerDataTable has two columns: a Long id counted down from -1 and a text
        ''' kassenbonnummer of at most 4000 characters.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        Private columnkassenbonnummer As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds the table: name, then column setup inside BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' "kassenbonnummer" is both this table's name and the name of its text column, so a
            ' lookup must say whether it wants the table or the column.
            Me.TableName = "kassenbonnummer"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies settings from a table with a DataSet, without columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only as an override.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Returns the cached key column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        ''' <summary>
        ''' Returns this table's own kassenbonnummer column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kassenbonnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkassenbonnummer
            End Get
        End Property
        ''' <summary>
        ''' Re-binds both fields by name, leaving Nothing for any that are absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnkassenbonnummer = MyBase.Columns("kassenbonnummer")
        End Sub
        ''' <summary>
        ''' Creates id at ordinal 0 and kassenbonnummer at ordinal 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' id is a Long column.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            ' kassenbonnummer is a String column, so a number such as 00042 keeps its leading
            ' zeros as text.
            Me.columnkassenbonnummer = New Global.System.Data.DataColumn("kassenbonnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkassenbonnummer)
            ' id is assigned automatically.
            Me.columnid.AutoIncrement = true
            ' It starts at -1.
            Me.columnid.AutoIncrementSeed = -1
            ' It steps down by one per row: -1, -2, -3.
            Me.columnid.AutoIncrementStep = -1
            ' id is never null.
            Me.columnid.AllowDBNull = false
            ' id is locked once the row is added.
            Me.columnid.ReadOnly = true
            ' A kassenbonnummer longer than 4000 characters is rejected.
            Me.columnkassenbonnummer.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' New rows are kassenbonnummerRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New kassenbonnummerRow(builder)
        End Function
        ''' <summary>
        ''' Reports the typed row class to the base table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(kassenbonnummerRow)
        End Function
    End Class
    Partial Public Class kassenbuchDataTable
        ''' <summary>
        ''' Builds the kassenbuch table: name, then InitClass inside BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' "kassenbuch" is the table's key in its DataSet.
            Me.TableName = "kassenbuch"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies settings, not columns, from a table that belongs to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it overrides the DataSet's setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' A locale is copied only if its name differs.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' kassenbuchDataTable's accessors each return a cached field, or Nothing before it is
        ''' bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property datumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatum
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kassenbonnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkassenbonnummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property artikelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnartikel
            End Get
        End Property
        ''' <summary>
        ''' preisColumn, anzahlColumn and gesamtColumn are three separate stored columns. This class
        ''' computes none of them from the others.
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
        Public ReadOnly Property gesamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngesamt
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property artikelnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnartikelnummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property steuerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsteuer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property artikelidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnartikelid
            End Get
        End Property
        ''' <summary>
        ''' gesamtnetto, gesamtbrutto and the three numbered gesamtsteuer columns are stored
        ''' independently, so any totals are only consistent if the code that writes rows keeps them
        ''' so.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gesamtnettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngesamtnetto
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gesamtbruttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngesamtbrutto
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gesamtsteuer1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngesamtsteuer1
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gesamtsteuer2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngesamtsteuer2
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gesamtsteuer3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngesamtsteuer3
            End Get
        End Property
        ''' <summary>
        ''' kassierernrColumn and kassiererColumn are distinct columns. Both names recur in the
        ''' kassierer-related tables, each with its own column objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kassierernrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkassierernr
            End Get
        End Property
        ''' <summary>
        ''' kasseaufdateColumn returns this table's column of that name, separate from the one in
        ''' kasselokalspeicherDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kasseaufdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkasseaufdate
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kassiererColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkassierer
            End Get
        End Property
        ''' <summary>
        ''' zahlartColumn and kassenbestandColumn expose two more independent columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property zahlartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzahlart
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kassenbestandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkassenbestand
            End Get
        End Property
        ''' <summary>
        ''' pidColumn and gegebenColumn are the last two accessors; each returns its own field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpid
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gegebenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngegeben
            End Get
        End Property
        ''' <summary>
        ''' Event typed with kassenbuchRowChangeEventHandler, so subscribers receive a kassenbuchRow
        ''' and its action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kassenbuchRowChanging As kassenbuchRowChangeEventHandler
        ''' <summary>
        ''' The past-tense partner of kassenbuchRowChanging.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event kassenbuchRowChanged As kassenbuchRowChangeEventHandler
    End Class
    ''' <summary>
    ''' EventArgs for kassenbuch rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class kassenbuchRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As kassenbuchRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores the row and action unvalidated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As kassenbuchRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As kassenbuchRow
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
    ''' Handler signature for kassenbuch row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub kassenbuchRowChangeEventHandler(ByVal sender As Object, ByVal e As kassenbuchRowChangeEvent)
    Partial Public Class kassiererDataTable
        ''' <summary>
        ''' Re-binds kassiererDataTable's four fields by name. Any absent name leaves Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Lower-case "id", matching InitClass.
            Me.columnid = MyBase.Columns("id")
            Me.columnkassierername = MyBase.Columns("kassierername")
            Me.columnkassierpasswort = MyBase.Columns("kassierpasswort")
            Me.columnkassierer = MyBase.Columns("kassierer")
        End Sub
        ''' <summary>
        ''' Creates id (0), kassierername (1), kassierpasswort (2) and kassierer (3).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The key is a Long column.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            ' The other three columns are created as String.
            Me.columnkassierername = New Global.System.Data.DataColumn("kassierername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkassierername)
            Me.columnkassierpasswort = New Global.System.Data.DataColumn("kassierpasswort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkassierpasswort)
            Me.columnkassierer = New Global.System.Data.DataColumn("kassierer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkassierer)
            ' id is filled in automatically.
            Me.columnid.AutoIncrement = true
            ' It starts at -1.
            Me.columnid.AutoIncrementSeed = -1
            ' It counts down by one: -1, -2, -3.
            Me.columnid.AutoIncrementStep = -1
            ' id is never null.
            Me.columnid.AllowDBNull = false
            ' id is locked once the row has been added.
            Me.columnid.ReadOnly = true
            ' The three text columns each reject values longer than 4000 characters.
            Me.columnkassierername.MaxLength = 4000
            Me.columnkassierpasswort.MaxLength = 4000
            Me.columnkassierer.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' New rows are kassiererRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New kassiererRow(builder)
        End Function
        ''' <summary>
        ''' Reports kassiererRow as the row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(kassiererRow)
        End Function
    End Class
    Partial Public Class kassiererRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owner reference of a kassierer row.
        ''' </summary>
        Private tablekassierer As kassiererDataTable
        ''' <summary>
        ''' Row constructor reached through the table's factory.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Attaches the row to its table first.
            MyBase.New(rb)
            ' Caches the owner under its typed class; an owner of any other class causes an
            ' InvalidCastException.
            Me.tablekassierer = CType(Me.Table,kassiererDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' EventArgs for kassierer rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class kassiererRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As kassiererRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' No checks on either argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As kassiererRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As kassiererRow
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
    ''' Handler type for kassierer row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub kassiererRowChangeEventHandler(ByVal sender As Object, ByVal e As kassiererRowChangeEvent)
    Partial Public Class kategorieDataTable
        ''' <summary>
        ''' kategorieDataTable caches four columns: a Long id and three text columns limited to 4000
        ''' characters each.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        Private columnkategorie As Global.System.Data.DataColumn
        Private columnunterkategorie As Global.System.Data.DataColumn
        Private columnkategoriebild As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds the kategorie table: name, then its four columns inside BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' "kategorie" names both the table and one of its columns.
            Me.TableName = "kategorie"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies settings, not columns, from a table that belongs to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only as an override.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Re-binds the four fields by name. An absent column leaves its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnkategorie = MyBase.Columns("kategorie")
            Me.columnunterkategorie = MyBase.Columns("unterkategorie")
            Me.columnkategoriebild = MyBase.Columns("kategoriebild")
        End Sub
        ''' <summary>
        ''' Creates id (0), kategorie (1), unterkategorie (2) and kategoriebild (3).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The key is a Long column.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            ' kategorie, unterkategorie and kategoriebild are String columns. The picture column
            ' therefore holds text, not image bytes.
            Me.columnkategorie = New Global.System.Data.DataColumn("kategorie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkategorie)
            Me.columnunterkategorie = New Global.System.Data.DataColumn("unterkategorie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunterkategorie)
            Me.columnkategoriebild = New Global.System.Data.DataColumn("kategoriebild", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkategoriebild)
            ' id is filled in automatically.
            Me.columnid.AutoIncrement = true
            ' It starts at -1.
            Me.columnid.AutoIncrementSeed = -1
            ' It decreases by one per row: -1, -2, -3.
            Me.columnid.AutoIncrementStep = -1
            ' id is never null.
            Me.columnid.AllowDBNull = false
            ' id cannot be changed after the row has been added.
            Me.columnid.ReadOnly = true
            ' Each text column accepts at most 4000 characters.
            Me.columnkategorie.MaxLength = 4000
            Me.columnunterkategorie.MaxLength = 4000
            Me.columnkategoriebild.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' New rows are kategorieRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New kategorieRow(builder)
        End Function
        ''' <summary>
        ''' Reports kategorieRow as the row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(kategorieRow)
        End Function
    End Class
    Partial Public Class kategorieRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owner reference of a kategorie row.
        ''' </summary>
        Private tablekategorie As kategorieDataTable
        ''' <summary>
        ''' Row constructor used by the table's factory.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Attaches the row through the builder.
            MyBase.New(rb)
            ' Caches the typed owner.
            Me.tablekategorie = CType(Me.Table,kategorieDataTable)
        End Sub
    End Class
    Partial Public Class kostenvoranschlagRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owner reference of a kostenvoranschlag row.
        ''' </summary>
        Private tablekostenvoranschlag As kostenvoranschlagDataTable
        ''' <summary>
        ''' Friend row constructor for kostenvoranschlag rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Attaches the row to its table.
            MyBase.New(rb)
            ' Casts the owner to kostenvoranschlagDataTable; an owner of any other class causes an
            ' InvalidCastException.
            Me.tablekostenvoranschlag = CType(Me.Table,kostenvoranschlagDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' EventArgs for kostenvoranschlag rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class kostenvoranschlagRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As kostenvoranschlagRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores both arguments as given.
        ''' </summary>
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
    ''' Handler signature for kostenvoranschlag events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub kostenvoranschlagRowChangeEventHandler(ByVal sender As Object, ByVal e As kostenvoranschlagRowChangeEvent)
    Partial Public Class kundenDataTable
        ''' <summary>
        ''' kundenDataTable's accessors each return a cached field, or Nothing until that field is
        ''' bound.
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
        ''' <summary>
        ''' StrasseColumn through LandColumn cover the main address. The LA-prefixed accessors
        ''' further down cover a second, separate set of columns.
        ''' </summary>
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
        ''' LAStrasse through LAZusatz each return their own column, distinct from the unprefixed
        ''' address columns above them.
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
        ''' PreisgruppeColumn, RabattColumn and ZahlungsbedingungenColumn expose three independent
        ''' columns.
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
        ''' letzterAuftragColumn and angelegtColumn return plain column objects; this class does not
        ''' keep their values up to date.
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
        ''' BankColumn, BLZColumn and KontonummerColumn expose the banking columns of this table.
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
        ''' aColumn through zColumn return columna through columnz, except sColumn.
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
        ''' sColumn returns _columns, the one lettered field with a different naming pattern.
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
        ''' IDColumn is declared after the lettered accessors. The order in which accessors are
        ''' declared says nothing about column ordinals.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        ''' <summary>
        ''' namezweiColumn through bemerkungColumn share their names with accessors of
        ''' einstellungenDataTable, but return this table's own column objects.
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
    End Class
    Partial Public Class kundenRow
        ''' <summary>
        ''' Friend row constructor for kunden rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Attaches the row before Me.Table is read.
            MyBase.New(rb)
            ' Caches the owner as kundenDataTable; an owner of any other class causes an
            ' InvalidCastException.
            Me.tablekunden = CType(Me.Table,kundenDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' EventArgs for kunden rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class kundenRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As kundenRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' No validation of the arguments.
        ''' </summary>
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
    ''' Handler type for kunden row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub kundenRowChangeEventHandler(ByVal sender As Object, ByVal e As kundenRowChangeEvent)
    Partial Public Class lieferartDataTable
        ''' <summary>
        ''' Re-binds lieferartDataTable's two fields, ID and Feld1, by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFeld1 = MyBase.Columns("Feld1")
        End Sub
        ''' <summary>
        ''' Creates ID at ordinal 0 and Feld1 at ordinal 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ID is a Long column.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            ' Feld1 is a String column.
            Me.columnFeld1 = New Global.System.Data.DataColumn("Feld1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld1)
            ' ID is filled in automatically.
            Me.columnID.AutoIncrement = true
            ' It starts at -1.
            Me.columnID.AutoIncrementSeed = -1
            ' It decreases by one per row.
            Me.columnID.AutoIncrementStep = -1
            ' ID is never null.
            Me.columnID.AllowDBNull = false
            ' ID is locked once its row is in the table.
            Me.columnID.ReadOnly = true
            ' Feld1 values longer than 4000 characters are rejected.
            Me.columnFeld1.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' New rows are lieferartRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lieferartRow(builder)
        End Function
        ''' <summary>
        ''' Reports lieferartRow as the row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lieferartRow)
        End Function
    End Class
    ''' <summary>
    ''' EventArgs for lieferart rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class lieferartRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As lieferartRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores both arguments unchecked.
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
    ''' Handler signature for lieferart events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub lieferartRowChangeEventHandler(ByVal sender As Object, ByVal e As lieferartRowChangeEvent)
    <Global.System.Serializable()>  _
    Partial Public Class lieferscheinnrDataTable
        Inherits Global.System.Data.TypedTableBase(Of lieferscheinnrRow)
        ''' <summary>
        ''' lieferscheinnrDataTable uses the same ID/rgnr layout as angebotnrDataTable: a Long ID
        ''' counted down from -1 and a text rgnr of at most 4000 characters.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        Private columnrgnr As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds the table: name, then both columns inside BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' "lieferscheinnr" is the table's key in its DataSet.
            Me.TableName = "lieferscheinnr"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies settings, not columns, from a table with a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it differs from the DataSet's.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Returns the cached ID column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        ''' <summary>
        ''' Returns the cached rgnr column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rgnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrgnr
            End Get
        End Property
        ''' <summary>
        ''' Re-binds both fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnrgnr = MyBase.Columns("rgnr")
        End Sub
        ''' <summary>
        ''' Creates ID (0) and rgnr (1).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ID is a Long column.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            ' rgnr is a String column.
            Me.columnrgnr = New Global.System.Data.DataColumn("rgnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrgnr)
            ' ID is filled in automatically.
            Me.columnID.AutoIncrement = true
            ' It starts at -1.
            Me.columnID.AutoIncrementSeed = -1
            ' It steps down: -1, -2, -3.
            Me.columnID.AutoIncrementStep = -1
            ' ID is never null.
            Me.columnID.AllowDBNull = false
            ' ID is locked after the row has been added.
            Me.columnID.ReadOnly = true
            ' rgnr is limited to 4000 characters.
            Me.columnrgnr.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' New rows are lieferscheinnrRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lieferscheinnrRow(builder)
        End Function
        ''' <summary>
        ''' Reports the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lieferscheinnrRow)
        End Function
    End Class
    <Global.System.Serializable()>  _
    Partial Public Class mahnungDataTable
        Inherits Global.System.Data.TypedTableBase(Of mahnungRow)
        ''' <summary>
        ''' mahnungDataTable has two columns: a Long id counted down from -1 and a text mahnung of
        ''' at most 4000 characters.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        Private columnmahnung As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds the table: name, then its columns inside BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' "mahnung" names both the table and its text column.
            Me.TableName = "mahnung"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies settings, not columns, from a table that belongs to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only as an override.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Returns the cached key column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        ''' <summary>
        ''' Returns the cached mahnung column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mahnungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmahnung
            End Get
        End Property
        ''' <summary>
        ''' Re-binds both fields by name, giving Nothing for any that are absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnmahnung = MyBase.Columns("mahnung")
        End Sub
        ''' <summary>
        ''' Creates id (0) and mahnung (1).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' id is a Long column.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            ' mahnung is a String column.
            Me.columnmahnung = New Global.System.Data.DataColumn("mahnung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmahnung)
            ' id is filled in automatically.
            Me.columnid.AutoIncrement = true
            ' It starts at -1.
            Me.columnid.AutoIncrementSeed = -1
            ' It decreases by one per row.
            Me.columnid.AutoIncrementStep = -1
            ' id is never null.
            Me.columnid.AllowDBNull = false
            ' id cannot be changed after the row has been added.
            Me.columnid.ReadOnly = true
            ' mahnung values over 4000 characters are rejected.
            Me.columnmahnung.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' New rows are mahnungRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New mahnungRow(builder)
        End Function
        ''' <summary>
        ''' Reports mahnungRow as the row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(mahnungRow)
        End Function
    End Class
    <Global.System.Serializable()>  _
    Partial Public Class reparaturDataTable
        Inherits Global.System.Data.TypedTableBase(Of reparaturRow)
        ''' <summary>
        ''' reparaturDataTable caches 38 columns: a Long id, three Date columns (datum, lieferdatum,
        ''' auslieferdatum) and 34 String columns limited to 4000 characters each.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        Private columnauftragsnummer As Global.System.Data.DataColumn
        Private columnartikelnummer As Global.System.Data.DataColumn
        Private columnartikel As Global.System.Data.DataColumn
        Private columneinheit As Global.System.Data.DataColumn
        Private columnbeschreibung As Global.System.Data.DataColumn
        Private columnartikelbild As Global.System.Data.DataColumn
        ''' <summary>
        ''' preis, anzahl, steuer, prabatt and rabatt are String columns. Amounts come back as text,
        ''' so arithmetic needs a conversion, and a comparison such as "9" &gt; "10" is true.
        ''' </summary>
        Private columnpreis As Global.System.Data.DataColumn
        Private columnanzahl As Global.System.Data.DataColumn
        Private columnsteuer As Global.System.Data.DataColumn
        Private columnprabatt As Global.System.Data.DataColumn
        Private columnrabatt As Global.System.Data.DataColumn
        Private columnkundennummer As Global.System.Data.DataColumn
        Private columnfirma As Global.System.Data.DataColumn
        Private columnname As Global.System.Data.DataColumn
        Private columnvorname As Global.System.Data.DataColumn
        Private columnstrasse As Global.System.Data.DataColumn
        Private columnhausnummer As Global.System.Data.DataColumn
        Private columnplz As Global.System.Data.DataColumn
        Private columnort As Global.System.Data.DataColumn
        Private columntelefon As Global.System.Data.DataColumn
        Private columnemail As Global.System.Data.DataColumn
        ''' <summary>
        ''' angenommenvon through schadensbeschreibung are text fields that describe the job.
        ''' </summary>
        Private columnangenommenvon As Global.System.Data.DataColumn
        Private columngeraet As Global.System.Data.DataColumn
        Private columnseriennummer As Global.System.Data.DataColumn
        Private columnbemerkung As Global.System.Data.DataColumn
        Private columnzubehoer As Global.System.Data.DataColumn
        Private columnpasswort As Global.System.Data.DataColumn
        Private columnreparaturmax As Global.System.Data.DataColumn
        Private columncbausgeliefertam As Global.System.Data.DataColumn
        Private columnschadensbeschreibung As Global.System.Data.DataColumn
        ''' <summary>
        ''' gesamtnetto, gesamtsteuer and gesamtbrutto are stored as text, and this class does not
        ''' compute them from the line values.
        ''' </summary>
        Private columngesamtnetto As Global.System.Data.DataColumn
        Private columngesamtsteuer As Global.System.Data.DataColumn
        Private columngesamtbrutto As Global.System.Data.DataColumn
        ''' <summary>
        ''' datum, lieferdatum and auslieferdatum are the only Date columns in this table.
        ''' </summary>
        Private columndatum As Global.System.Data.DataColumn
        Private columnlieferdatum As Global.System.Data.DataColumn
        Private columnauslieferdatum As Global.System.Data.DataColumn
        Private columnanrede As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds the reparatur table: name, then all 38 columns inside BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' "reparatur" is this table's key in its DataSet.
            Me.TableName = "reparatur"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies settings, not columns, from a table that belongs to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only as an override.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' The reparatur accessors each return a cached field, or Nothing before it is bound.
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
        ''' preisColumn gives access to a String column, so a price is read as text.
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
        ''' <summary>
        ''' reparaturmaxColumn and cbausgeliefertamColumn return String columns, whatever their
        ''' names suggest.
        ''' </summary>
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
        ''' The three gesamt accessors return text columns that are stored independently.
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
        ''' datumColumn, lieferdatumColumn and auslieferdatumColumn return Date columns.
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
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property anredeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanrede
            End Get
        End Property
        ''' <summary>
        ''' Re-binds all 38 fields by name. Any name absent in the existing schema leaves its field
        ''' as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The key is looked up as lower-case "id".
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
            Me.columngesamtnetto = MyBase.Columns("gesamtnetto")
            Me.columngesamtsteuer = MyBase.Columns("gesamtsteuer")
            Me.columngesamtbrutto = MyBase.Columns("gesamtbrutto")
            Me.columndatum = MyBase.Columns("datum")
            Me.columnlieferdatum = MyBase.Columns("lieferdatum")
            Me.columnauslieferdatum = MyBase.Columns("auslieferdatum")
            Me.columnanrede = MyBase.Columns("anrede")
        End Sub
        ''' <summary>
        ''' Creates the 38 columns in a fixed order, from id at ordinal 0 to anrede at ordinal 37.
        ''' datum sits at 34, lieferdatum at 35 and auslieferdatum at 36.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' id is a Long column.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            ' Everything from auftragsnummer to gesamtbrutto is created as String.
            Me.columnauftragsnummer = New Global.System.Data.DataColumn("auftragsnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauftragsnummer)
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
            Me.columngesamtnetto = New Global.System.Data.DataColumn("gesamtnetto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngesamtnetto)
            Me.columngesamtsteuer = New Global.System.Data.DataColumn("gesamtsteuer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngesamtsteuer)
            Me.columngesamtbrutto = New Global.System.Data.DataColumn("gesamtbrutto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngesamtbrutto)
            ' datum is a Date column, so values assigned to it must convert to Date.
            Me.columndatum = New Global.System.Data.DataColumn("datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatum)
            ' lieferdatum follows the same Date conversion rule.
            Me.columnlieferdatum = New Global.System.Data.DataColumn("lieferdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlieferdatum)
            ' auslieferdatum is the third Date column.
            Me.columnauslieferdatum = New Global.System.Data.DataColumn("auslieferdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauslieferdatum)
            ' anrede is created last, as a String, and so takes ordinal 37.
            Me.columnanrede = New Global.System.Data.DataColumn("anrede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanrede)
            ' id is filled in automatically.
            Me.columnid.AutoIncrement = true
            ' It starts at -1.
            Me.columnid.AutoIncrementSeed = -1
            ' It decreases by one per row.
            Me.columnid.AutoIncrementStep = -1
            ' id is never null.
            Me.columnid.AllowDBNull = false
            ' id is locked after its row has been added.
            Me.columnid.ReadOnly = true
            ' Each of the 34 String columns gets the 4000-character limit. The Date and Long
            ' columns are left out because MaxLength applies only to strings.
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
            ' passwort has the same 4000-character text limit as every other String column here.
            Me.columnpasswort.MaxLength = 4000
            Me.columnreparaturmax.MaxLength = 4000
            Me.columncbausgeliefertam.MaxLength = 4000
            Me.columnschadensbeschreibung.MaxLength = 4000
            Me.columngesamtnetto.MaxLength = 4000
            Me.columngesamtsteuer.MaxLength = 4000
            Me.columngesamtbrutto.MaxLength = 4000
            Me.columnanrede.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' New rows are reparaturRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New reparaturRow(builder)
        End Function
        ''' <summary>
        ''' Reports reparaturRow as the row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(reparaturRow)
        End Function
    End Class
    Partial Public Class reparaturauftragDataTable
        ''' <summary>
        ''' Builds the reparaturauftrag table: name, then InitClass inside BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' "reparaturauftrag" is the table's key in its DataSet.
            Me.TableName = "reparaturauftrag"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies settings, not columns, from a table with a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it overrides the DataSet's setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' reparaturauftragDataTable's accessors return its cached fields. Their names largely
        ''' match reparaturDataTable's, but the column objects are separate.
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
        ''' preisColumn through rabattColumn return this table's own columns. Their data types are
        ''' set where the columns are created, not here.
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
        ''' <summary>
        ''' angenommenvonColumn through zubehoerColumn expose the job-description columns.
        ''' </summary>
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
        ''' <summary>
        ''' auslieferdatumColumn and anredeColumn are the last accessors of this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property auslieferdatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauslieferdatum
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property anredeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanrede
            End Get
        End Property
        ''' <summary>
        ''' Event typed with reparaturauftragRowChangeEventHandler. Subscribers receive the row and
        ''' its action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event reparaturauftragRowChanging As reparaturauftragRowChangeEventHandler
        ''' <summary>
        ''' The past-tense partner of the Changing event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event reparaturauftragRowChanged As reparaturauftragRowChangeEventHandler
        ''' <summary>
        ''' Deleting and Deleted form the pair for removals.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event reparaturauftragRowDeleting As reparaturauftragRowChangeEventHandler
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event reparaturauftragRowDeleted As reparaturauftragRowChangeEventHandler
    End Class
    ''' <summary>
    ''' EventArgs for reparaturauftrag rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class reparaturauftragRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As reparaturauftragRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores both values unchecked.
        ''' </summary>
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
    ''' Handler type for reparaturauftrag events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub reparaturauftragRowChangeEventHandler(ByVal sender As Object, ByVal e As reparaturauftragRowChangeEvent)
    ''' <summary>
    ''' EventArgs for reparaturstart rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class reparaturstartRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As reparaturstartRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' No validation of the arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As reparaturstartRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As reparaturstartRow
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
    ''' Handler signature for reparaturstart events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub reparaturstartRowChangeEventHandler(ByVal sender As Object, ByVal e As reparaturstartRowChangeEvent)
    ''' <summary>
    ''' EventArgs for rgnr rows. rgnr here is a row type, separate from the rgnr columns of the
    ''' number tables.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class rgnrRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As rgnrRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores both arguments as given.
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
    ''' Handler type for rgnr row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub rgnrRowChangeEventHandler(ByVal sender As Object, ByVal e As rgnrRowChangeEvent)
    Partial Public Class woerterbuchDataTable
        ''' <summary>
        ''' Copies settings, not columns, from a table that must belong to a DataSet. The column
        ''' fields stay Nothing until InitVars binds them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source overrides its DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name before copying.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' woerterbuchDataTable's accessors each return a cached field. Every column except id
        ''' holds text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        ''' <summary>
        ''' RechnungColumn through MahnungColumn return eight separate text columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RechnungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRechnung
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AngebotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAngebot
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AuftragsbestaetigungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuftragsbestaetigung
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LieferscheinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLieferschein
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GutschriftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGutschrift
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BestellungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBestellung
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KostenvoranschlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKostenvoranschlag
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MahnungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMahnung
            End Get
        End Property
        ''' <summary>
        ''' NrColumn through USTIDColumn return further text columns, one per name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNr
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
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBank
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIC
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIBAN
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KontoinhaberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoinhaber
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SteuernummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuernummer
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property USTIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSTID
            End Get
        End Property
        ''' <summary>
        ''' SeiteColumn through GesamtColumn complete the accessors. Each returns a String column,
        ''' including MengeColumn and PreisColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeite
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KdNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKdNr
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAT
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjektnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjektnr
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOS
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MengeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenge
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MwStColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMwSt
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PreisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreis
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GesamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGesamt
            End Get
        End Property
        ''' <summary>
        ''' Re-binds all 35 fields by name, from id to Datum. Any name that is absent leaves Nothing
        ''' in its field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnRechnung = MyBase.Columns("Rechnung")
            Me.columnAngebot = MyBase.Columns("Angebot")
            Me.columnAuftragsbestaetigung = MyBase.Columns("Auftragsbestaetigung")
            Me.columnLieferschein = MyBase.Columns("Lieferschein")
            Me.columnGutschrift = MyBase.Columns("Gutschrift")
            Me.columnBestellung = MyBase.Columns("Bestellung")
            Me.columnKostenvoranschlag = MyBase.Columns("Kostenvoranschlag")
            Me.columnMahnung = MyBase.Columns("Mahnung")
            Me.columnNr = MyBase.Columns("Nr")
            Me.columnTelefon = MyBase.Columns("Telefon")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columneMail = MyBase.Columns("eMail")
            Me.columnInternet = MyBase.Columns("Internet")
            Me.columnBank = MyBase.Columns("Bank")
            Me.columnBIC = MyBase.Columns("BIC")
            Me.columnIBAN = MyBase.Columns("IBAN")
            Me.columnKontoinhaber = MyBase.Columns("Kontoinhaber")
            Me.columnSteuernummer = MyBase.Columns("Steuernummer")
            Me.columnUSTID = MyBase.Columns("USTID")
            Me.columnSeite = MyBase.Columns("Seite")
            Me.columnKdNr = MyBase.Columns("KdNr")
            Me.columnVAT = MyBase.Columns("VAT")
            Me.columnProjektnr = MyBase.Columns("Projektnr")
            Me.columnPOS = MyBase.Columns("POS")
            Me.columnMenge = MyBase.Columns("Menge")
            Me.columnText = MyBase.Columns("Text")
            Me.columnMwSt = MyBase.Columns("MwSt")
            Me.columnPreis = MyBase.Columns("Preis")
            Me.columnGesamt = MyBase.Columns("Gesamt")
            ' gesamtNetto, zzgl, Gesamtbetrag, Rabatt and Datum are bound here just like the
            ' columns above them.
            Me.columngesamtNetto = MyBase.Columns("gesamtNetto")
            Me.columnzzgl = MyBase.Columns("zzgl")
            Me.columnGesamtbetrag = MyBase.Columns("Gesamtbetrag")
            Me.columnRabatt = MyBase.Columns("Rabatt")
            Me.columnDatum = MyBase.Columns("Datum")
        End Sub
        ''' <summary>
        ''' Creates the 35 columns in a fixed order, so id is ordinal 0, Nr is 9, IBAN is 16 and
        ''' Datum is 34. Positional access such as row(34) depends on this order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' id is the only Long column in this table.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            ' Every column from Rechnung to Datum is created as String.
            Me.columnRechnung = New Global.System.Data.DataColumn("Rechnung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRechnung)
            Me.columnAngebot = New Global.System.Data.DataColumn("Angebot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAngebot)
            Me.columnAuftragsbestaetigung = New Global.System.Data.DataColumn("Auftragsbestaetigung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuftragsbestaetigung)
            Me.columnLieferschein = New Global.System.Data.DataColumn("Lieferschein", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLieferschein)
            Me.columnGutschrift = New Global.System.Data.DataColumn("Gutschrift", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGutschrift)
            Me.columnBestellung = New Global.System.Data.DataColumn("Bestellung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBestellung)
            Me.columnKostenvoranschlag = New Global.System.Data.DataColumn("Kostenvoranschlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKostenvoranschlag)
            Me.columnMahnung = New Global.System.Data.DataColumn("Mahnung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMahnung)
            Me.columnNr = New Global.System.Data.DataColumn("Nr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNr)
            Me.columnTelefon = New Global.System.Data.DataColumn("Telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columneMail = New Global.System.Data.DataColumn("eMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMail)
            Me.columnInternet = New Global.System.Data.DataColumn("Internet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternet)
            Me.columnBank = New Global.System.Data.DataColumn("Bank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBank)
            Me.columnBIC = New Global.System.Data.DataColumn("BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIC)
            Me.columnIBAN = New Global.System.Data.DataColumn("IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIBAN)
            Me.columnKontoinhaber = New Global.System.Data.DataColumn("Kontoinhaber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoinhaber)
            Me.columnSteuernummer = New Global.System.Data.DataColumn("Steuernummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuernummer)
            Me.columnUSTID = New Global.System.Data.DataColumn("USTID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSTID)
            Me.columnSeite = New Global.System.Data.DataColumn("Seite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeite)
            Me.columnKdNr = New Global.System.Data.DataColumn("KdNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdNr)
            Me.columnVAT = New Global.System.Data.DataColumn("VAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVAT)
            Me.columnProjektnr = New Global.System.Data.DataColumn("Projektnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjektnr)
            Me.columnPOS = New Global.System.Data.DataColumn("POS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOS)
            Me.columnMenge = New Global.System.Data.DataColumn("Menge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenge)
            Me.columnText = New Global.System.Data.DataColumn("Text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText)
            Me.columnMwSt = New Global.System.Data.DataColumn("MwSt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMwSt)
            Me.columnPreis = New Global.System.Data.DataColumn("Preis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreis)
            Me.columnGesamt = New Global.System.Data.DataColumn("Gesamt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGesamt)
            Me.columngesamtNetto = New Global.System.Data.DataColumn("gesamtNetto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngesamtNetto)
            Me.columnzzgl = New Global.System.Data.DataColumn("zzgl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzzgl)
            Me.columnGesamtbetrag = New Global.System.Data.DataColumn("Gesamtbetrag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGesamtbetrag)
            Me.columnRabatt = New Global.System.Data.DataColumn("Rabatt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRabatt)
            ' Datum is a String column here, unlike the Date-typed datum in reparaturDataTable, so
            ' no date conversion applies when a value is assigned.
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            ' id is filled in automatically for new rows.
            Me.columnid.AutoIncrement = true
            ' It starts at -1.
            Me.columnid.AutoIncrementSeed = -1
            ' It decreases by one per row: -1, -2, -3.
            Me.columnid.AutoIncrementStep = -1
            ' id is never null.
            Me.columnid.AllowDBNull = false
            ' id cannot be changed after the row has been added.
            Me.columnid.ReadOnly = true
            ' All 34 String columns get the 4000-character limit. A value of 4001 characters in
            ' any of them raises an exception when it is assigned.
            Me.columnRechnung.MaxLength = 4000
            Me.columnAngebot.MaxLength = 4000
            Me.columnAuftragsbestaetigung.MaxLength = 4000
            Me.columnLieferschein.MaxLength = 4000
            Me.columnGutschrift.MaxLength = 4000
            Me.columnBestellung.MaxLength = 4000
            Me.columnKostenvoranschlag.MaxLength = 4000
            Me.columnMahnung.MaxLength = 4000
            Me.columnNr.MaxLength = 4000
            Me.columnTelefon.MaxLength = 4000
            Me.columnFax.MaxLength = 4000
            Me.columneMail.MaxLength = 4000
            Me.columnInternet.MaxLength = 4000
            Me.columnBank.MaxLength = 4000
            Me.columnBIC.MaxLength = 4000
            Me.columnIBAN.MaxLength = 4000
            Me.columnKontoinhaber.MaxLength = 4000
            Me.columnSteuernummer.MaxLength = 4000
            Me.columnUSTID.MaxLength = 4000
            Me.columnSeite.MaxLength = 4000
            Me.columnKdNr.MaxLength = 4000
            Me.columnVAT.MaxLength = 4000
            Me.columnProjektnr.MaxLength = 4000
            Me.columnPOS.MaxLength = 4000
            Me.columnMenge.MaxLength = 4000
            Me.columnText.MaxLength = 4000
            Me.columnMwSt.MaxLength = 4000
            Me.columnPreis.MaxLength = 4000
            Me.columnGesamt.MaxLength = 4000
            Me.columngesamtNetto.MaxLength = 4000
            Me.columnzzgl.MaxLength = 4000
            Me.columnGesamtbetrag.MaxLength = 4000
            Me.columnRabatt.MaxLength = 4000
            Me.columnDatum.MaxLength = 4000
        End Sub
    End Class
    ''' <summary>
    ''' EventArgs for woerterbuch rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class woerterbuchRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As woerterbuchRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores both arguments unchecked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As woerterbuchRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As woerterbuchRow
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
    ''' Handler type for woerterbuch row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub woerterbuchRowChangeEventHandler(ByVal sender As Object, ByVal e As woerterbuchRowChangeEvent)
    Partial Public Class zahlungsbedingungenRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owner reference of a zahlungsbedingungen row.
        ''' </summary>
        Private tablezahlungsbedingungen As zahlungsbedingungenDataTable
        ''' <summary>
        ''' Friend row constructor for zahlungsbedingungen rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Attaches the row through the builder.
            MyBase.New(rb)
            ' Casts the owner to zahlungsbedingungenDataTable; an owner of any other class causes
            ' an InvalidCastException.
            Me.tablezahlungsbedingungen = CType(Me.Table,zahlungsbedingungenDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' EventArgs for zahlungsbedingungen rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class zahlungsbedingungenRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As zahlungsbedingungenRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' No checks on the arguments.
        ''' </summary>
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
    ''' Handler signature for zahlungsbedingungen events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub zahlungsbedingungenRowChangeEventHandler(ByVal sender As Object, ByVal e As zahlungsbedingungenRowChangeEvent)
    Partial Public Class kassenbuch1Row
        ''' <summary>
        ''' Friend row constructor for kassenbuch1 rows, a separate row class from the kassenbuch
        ''' table's rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Attaches the row before Me.Table is read.
            MyBase.New(rb)
            ' Caches the owner as kassenbuch1DataTable; an owner of any other class causes an
            ' InvalidCastException.
            Me.tablekassenbuch1 = CType(Me.Table,kassenbuch1DataTable)
        End Sub
    End Class
    ''' <summary>
    ''' EventArgs for kassenbuch1 rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class kassenbuch1RowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Live row reference.
        ''' </summary>
        Private eventRow As kassenbuch1Row
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Stores both values as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As kassenbuch1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As kassenbuch1Row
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
    ''' Handler type for kassenbuch1 row events.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub kassenbuch1RowChangeEventHandler(ByVal sender As Object, ByVal e As kassenbuch1RowChangeEvent)
End Class
