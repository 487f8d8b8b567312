<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(true), Global.System.Xml.Serialization.XmlRootAttribute("dbDataSet4"), Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dbDataSet4
    Inherits Global.System.Data.DataSet
    ''' <summary>
    ''' Typed references to the five tables that InitClass creates. Each one mirrors an entry of
    ''' MyBase.Tables and is reassigned by InitVars. After a table is removed from the collection,
    ''' the matching field and public property therefore become Nothing and stop pointing at the
    ''' detached table.
    ''' </summary>
    Private tableartikel As artikelDataTable
    Private tableauftrag2 As auftrag2DataTable
    Private tableauftragzwei As auftragzweiDataTable
    Private tableinventur As inventurDataTable
    Private tablekassenbuch As kassenbuchDataTable
    ''' <summary>
    ''' Builds the schema in a fixed order. InitClass creates and registers the five tables between
    ''' BeginInit and EndInit, and only after that is SchemaChanged attached to the Tables and
    ''' Relations collections. Because the handler is attached after the tables are added, building
    ''' the schema never triggers a rebinding. Later removals from either collection rerun InitVars,
    ''' which keeps the cached table fields in step with MyBase.Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the whole setup. EndInit must come after InitClass so that
        ' the tables added there belong to one initialization.
        Me.BeginInit
        Me.InitClass
        ' One delegate instance is shared by both collections. A removal in either the table list
        ' or the relation list therefore leads to the same InitVars rebinding.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    ''' <summary>
    ''' Returns the cached field without a fresh lookup in MyBase.Tables. The field is set by
    ''' InitClass and reset by InitVars. It is Nothing once the table named "artikel" has been
    ''' removed and that removal has triggered InitVars.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property artikel() As artikelDataTable
        Get
            Return Me.tableartikel
        End Get
    End Property
    ''' <summary>
    ''' Callers get the same instance on each read as long as no removal happens. Code that keeps
    ''' this reference across a removal may still hold a table that no longer belongs to this
    ''' dataset.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property auftrag2() As auftrag2DataTable
        Get
            Return Me.tableauftrag2
        End Get
    End Property
    ''' <summary>
    ''' The table's TableName is "auftragzwei", the same as the lookup key in InitVars, and that
    ''' match is what lets a rebinding find it again.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property auftragzwei() As auftragzweiDataTable
        Get
            Return Me.tableauftragzwei
        End Get
    End Property
    ''' <summary>
    ''' After a removal of the "inventur" table, this returns Nothing. Callers that read it after
    ''' schema changes must allow for that.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property inventur() As inventurDataTable
        Get
            Return Me.tableinventur
        End Get
    End Property
    ''' <summary>
    ''' Reads the field last set by InitClass or InitVars. The property never creates the table on
    ''' demand.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property kassenbuch() As kassenbuchDataTable
        Get
            Return Me.tablekassenbuch
        End Get
    End Property
    ''' <summary>
    ''' Parameterless form that SchemaChanged calls. It always passes True, so every table still
    ''' present also re-resolves its own column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    ''' <summary>
    ''' Rebinds each typed field by looking its table name up in MyBase.Tables and casting the
    ''' result. A missing name gives Nothing, which CType passes through, and the Nothing check then
    ''' skips that table's own InitVars. A table with the right name but a different type makes the
    ''' CType throw InvalidCastException. With initTable False, only these dataset-level fields are
    ''' refreshed, and the column fields inside each table keep their old values.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup string must equal the TableName that the table sets in its constructor, here
        ' "artikel". If one is renamed without the other, the field becomes Nothing at the first
        ' rebinding.
        Me.tableartikel = CType(MyBase.Tables("artikel"),artikelDataTable)
        ' AndAlso short-circuits, so when initTable is False neither the Nothing test nor the call
        ' runs.
        If ((initTable = true) AndAlso (Not (Me.tableartikel) Is Nothing)) Then
            Me.tableartikel.InitVars
        End If
        Me.tableauftrag2 = CType(MyBase.Tables("auftrag2"),auftrag2DataTable)
        If ((initTable = true) AndAlso (Not (Me.tableauftrag2) Is Nothing)) Then
            Me.tableauftrag2.InitVars
        End If
        ' Each block works on its own, so the order of these five lookups does not change the
        ' result.
        Me.tableauftragzwei = CType(MyBase.Tables("auftragzwei"),auftragzweiDataTable)
        If ((initTable = true) AndAlso (Not (Me.tableauftragzwei) Is Nothing)) Then
            Me.tableauftragzwei.InitVars
        End If
        ' Example: if "inventur" has been removed, Tables("inventur") returns Nothing,
        ' tableinventur becomes Nothing, the condition below is False, and the inventur property
        ' returns Nothing from then on.
        Me.tableinventur = CType(MyBase.Tables("inventur"),inventurDataTable)
        If ((initTable = true) AndAlso (Not (Me.tableinventur) Is Nothing)) Then
            Me.tableinventur.InitVars
        End If
        Me.tablekassenbuch = CType(MyBase.Tables("kassenbuch"),kassenbuchDataTable)
        If ((initTable = true) AndAlso (Not (Me.tablekassenbuch) Is Nothing)) Then
            Me.tablekassenbuch.InitVars
        End If
    End Sub
    ''' <summary>
    ''' Sets the dataset-wide options, then creates each typed table with its default constructor
    ''' and adds it to MyBase.Tables. The add order (artikel, auftrag2, auftragzwei, inventur,
    ''' kassenbuch) fixes their index positions 0 to 4 in the collection. This runs only from the
    ''' constructor, before SchemaChanged is attached, so these adds cause no rebinding.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' The same name appears in the XmlRootAttribute on the class. Changing one without the
        ' other makes the dataset name and the XML root name differ.
        Me.DataSetName = "dbDataSet4"
        Me.Prefix = ""
        ' The tables' copy constructors compare against this value. A source table whose Namespace
        ' equals its dataset's Namespace is left to inherit it instead of copying it.
        Me.Namespace = "http://tempuri.org/dbDataSet4.xsd"
        ' With constraints enforced, column rules are checked as rows change. For example,
        ' AllowDBNull = false on the ID columns raises an exception on violation instead of
        ' deferring it.
        Me.EnforceConstraints = true
        ' IncludeSchema writes the table and column definitions together with the data when the
        ' dataset is serialized. A reader can then rebuild the tables from that schema.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table's constructor has already run that table's own InitClass, so the dataset
        ' receives tables that already have their columns.
        Me.tableartikel = New artikelDataTable()
        MyBase.Tables.Add(Me.tableartikel)
        Me.tableauftrag2 = New auftrag2DataTable()
        MyBase.Tables.Add(Me.tableauftrag2)
        Me.tableauftragzwei = New auftragzweiDataTable()
        MyBase.Tables.Add(Me.tableauftragzwei)
        Me.tableinventur = New inventurDataTable()
        MyBase.Tables.Add(Me.tableinventur)
        Me.tablekassenbuch = New kassenbuchDataTable()
        MyBase.Tables.Add(Me.tablekassenbuch)
    End Sub
    ''' <summary>
    ''' Reacts only to CollectionChangeAction.Remove, and ignores Add and Refresh. Adding a table
    ''' later under one of the five names therefore does not update the cached fields until a
    ''' removal occurs or InitVars is called. Example: Tables.Remove("auftrag2") raises Remove,
    ''' InitVars runs with initTable True, tableauftrag2 becomes Nothing, and the other four tables
    ''' re-resolve their columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    Partial Public Class artikelDataTable
        ''' <summary>
        ''' TableName is set before BeginInit so that the name is in place while InitClass runs, and
        ''' so the dataset can later find the table under "artikel". BeginInit and EndInit bracket
        ''' that setup.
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
        ''' Copies only table-level settings from another DataTable, not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only where the source differs from its
        ''' own DataSet, so matching values are left to be inherited from the dataset this table
        ''' joins. table.DataSet is read without a check, so the source must belong to a DataSet; if
        ''' it does not, the comparison throws NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString form, the culture name. A source in "de-DE"
            ' under a dataset in "en-US" copies its locale, while "de-DE" under "de-DE" leaves it
            ' to be inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison, so they always come
            ' from the source table.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class
    Partial Public Class artikelRow
        ''' <summary>
        ''' Each row is built from the DataRowBuilder that its owning table passes in. The
        ''' constructor then casts Me.Table once and stores the typed table, so row members can
        ''' reach the table without casting again. The cast throws InvalidCastException if the
        ''' builder belongs to a table of another type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableartikel = CType(Me.Table,artikelDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' Event argument that pairs the affected artikelRow with the DataRowAction that happened to
    ''' it. Both are fixed in the constructor and exposed read-only, so handlers cannot change them.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class artikelRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As artikelRow
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As artikelRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As artikelRow
            Get
                Return Me.eventRow
            End Get
        End Property
        ''' <summary>
        ''' The DataRowAction value, such as Add, Change or Delete, tells the handler what was done
        ''' to Row. A handler can branch on it instead of comparing row states.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Handlers for artikel row events must have this exact signature, with sender first and the
    ''' typed event second, to be attached with AddHandler.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub artikelRowChangeEventHandler(ByVal sender As Object, ByVal e As artikelRowChangeEvent)
    ''' <summary>
    ''' Same shape as the artikel event argument, but typed to auftrag2Row, so handlers read Row
    ''' without a cast.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class auftrag2RowChangeEvent
        Inherits Global.System.EventArgs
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
        ''' <summary>
        ''' Reports what was done to the auftrag2 row, for example Add for a newly inserted row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    ''' <summary>
    ''' The handler type for auftrag2 row events, matching the typed event argument above.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub auftrag2RowChangeEventHandler(ByVal sender As Object, ByVal e As auftrag2RowChangeEvent)
    <Global.System.Serializable()>  _
    Partial Public Class auftragzweiDataTable
        Inherits Global.System.Data.TypedTableBase(Of auftragzweiRow)
        ''' <summary>
        ''' Cached DataColumn references for the 33 columns. InitClass assigns them as it creates
        ''' each column, and InitVars reassigns them by name lookup. The typed column properties
        ''' below return these fields directly.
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
        Private columngesamtnetto As Global.System.Data.DataColumn
        Private columngesamtsteuer As Global.System.Data.DataColumn
        Private columnrechnungsbetrag As Global.System.Data.DataColumn
        Private columnanzahlung As Global.System.Data.DataColumn
        Private columnforderungsbetrag As Global.System.Data.DataColumn
        ''' <summary>
        ''' rechnungsdatum is the only Date column in this table. Every other column except ID and
        ''' ean holds String.
        ''' </summary>
        Private columnrechnungsdatum As Global.System.Data.DataColumn
        Private columnskonto As Global.System.Data.DataColumn
        Private columnbild As Global.System.Data.DataColumn
        Private columnFeld1 As Global.System.Data.DataColumn
        ''' <summary>
        ''' ID and ean are the two Long columns. ID alone is configured as a read-only, non-null,
        ''' auto-incrementing column.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        Private columnbezahlt As Global.System.Data.DataColumn
        Private columnean As Global.System.Data.DataColumn
        ''' <summary>
        ''' Sets the table name first, then lets InitClass define all columns between BeginInit and
        ''' EndInit. A table created this way is complete before the dataset adds it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "auftragzwei"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies the name, Prefix and MinimumCapacity from the source table. CaseSensitive, Locale
        ''' and Namespace are copied only where the source differs from its DataSet. No columns are
        ''' copied; the column fields stay unset until InitVars runs against columns that the table
        ''' actually holds.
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
        ''' Returns the cached column object, which can index a row or build a filter without a
        ''' string lookup. It reflects the last InitClass or InitVars, and it is Nothing if InitVars
        ''' ran while no column named "rechnungsnummer" existed.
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
        ''' anzahl is held as String, so values read through this column are text. Comparing or
        ''' sorting them is textual: "10" sorts before "9".
        ''' </summary>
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
        ''' <summary>
        ''' Like the other price and amount columns here, npreis is typed String. Any sum built from
        ''' it must parse the text first.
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
        ''' The column is typed Date, so assigning a value that cannot be converted to Date is
        ''' rejected with an exception when the row is set.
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
        Public ReadOnly Property Feld1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeld1
            End Get
        End Property
        ''' <summary>
        ''' The column is read-only and auto-numbered. Callers read its value but cannot assign one
        ''' once the row is in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bezahltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbezahlt
            End Get
        End Property
        ''' <summary>
        ''' Holds ean as Long, so leading zeros in the source text are not kept in the stored value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnean
            End Get
        End Property
        ''' <summary>
        ''' Re-resolves every column field by name from MyBase.Columns. The dataset calls it when it
        ''' rebinds after a removal. A name that is not present yields Nothing for that field and
        ''' raises no error. The strings must match the names given in InitClass, including capitals
        ''' such as "Feld1" and "ID".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnrechnungsnummer = MyBase.Columns("rechnungsnummer")
            Me.columnfirma = MyBase.Columns("firma")
            Me.columnnachname = MyBase.Columns("nachname")
            Me.columnvorname = MyBase.Columns("vorname")
            Me.columnstrasse = MyBase.Columns("strasse")
            Me.columnhausnummer = MyBase.Columns("hausnummer")
            Me.columnplz = MyBase.Columns("plz")
            Me.columnort = MyBase.Columns("ort")
            Me.columnland = MyBase.Columns("land")
            Me.columnartikel = MyBase.Columns("artikel")
            Me.columnbeschreibung = MyBase.Columns("beschreibung")
            Me.columnanzahl = MyBase.Columns("anzahl")
            Me.columnprosteuer = MyBase.Columns("prosteuer")
            Me.columngeldsteuer = MyBase.Columns("geldsteuer")
            Me.columnnpreis = MyBase.Columns("npreis")
            Me.columnbpreis = MyBase.Columns("bpreis")
            Me.columnprorabatt = MyBase.Columns("prorabatt")
            Me.columngeldrabatt = MyBase.Columns("geldrabatt")
            Me.columnzahlungsbedingungen = MyBase.Columns("zahlungsbedingungen")
            Me.columnlieferart = MyBase.Columns("lieferart")
            Me.columnart = MyBase.Columns("art")
            Me.columngesamtnetto = MyBase.Columns("gesamtnetto")
            Me.columngesamtsteuer = MyBase.Columns("gesamtsteuer")
            Me.columnrechnungsbetrag = MyBase.Columns("rechnungsbetrag")
            Me.columnanzahlung = MyBase.Columns("anzahlung")
            Me.columnforderungsbetrag = MyBase.Columns("forderungsbetrag")
            Me.columnrechnungsdatum = MyBase.Columns("rechnungsdatum")
            Me.columnskonto = MyBase.Columns("skonto")
            Me.columnbild = MyBase.Columns("bild")
            Me.columnFeld1 = MyBase.Columns("Feld1")
            Me.columnID = MyBase.Columns("ID")
            Me.columnbezahlt = MyBase.Columns("bezahlt")
            Me.columnean = MyBase.Columns("ean")
        End Sub
        ''' <summary>
        ''' Creates the 33 columns in a fixed order, adding each to MyBase.Columns right after it is
        ''' created, so ordinal positions follow this sequence. rechnungsnummer is ordinal 0,
        ''' rechnungsdatum 26, Feld1 29, ID 30, bezahlt 31 and ean 32. Length limits and the ID
        ''' rules are applied only after all columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' No expression is passed, so each column stores its own values and is not computed.
            ' MappingType.Element writes each value as a child element when the table is
            ' serialized as XML.
            Me.columnrechnungsnummer = New Global.System.Data.DataColumn("rechnungsnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrechnungsnummer)
            Me.columnfirma = New Global.System.Data.DataColumn("firma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirma)
            Me.columnnachname = New Global.System.Data.DataColumn("nachname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnachname)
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
            Me.columnland = New Global.System.Data.DataColumn("land", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnland)
            Me.columnartikel = New Global.System.Data.DataColumn("artikel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnartikel)
            Me.columnbeschreibung = New Global.System.Data.DataColumn("beschreibung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbeschreibung)
            ' From anzahl through forderungsbetrag, quantities, tax, prices, discounts and totals
            ' are all typed String. The table itself does no arithmetic on them and enforces no
            ' numeric format.
            Me.columnanzahl = New Global.System.Data.DataColumn("anzahl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanzahl)
            Me.columnprosteuer = New Global.System.Data.DataColumn("prosteuer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprosteuer)
            Me.columngeldsteuer = New Global.System.Data.DataColumn("geldsteuer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngeldsteuer)
            Me.columnnpreis = New Global.System.Data.DataColumn("npreis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnpreis)
            Me.columnbpreis = New Global.System.Data.DataColumn("bpreis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbpreis)
            Me.columnprorabatt = New Global.System.Data.DataColumn("prorabatt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprorabatt)
            Me.columngeldrabatt = New Global.System.Data.DataColumn("geldrabatt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngeldrabatt)
            Me.columnzahlungsbedingungen = New Global.System.Data.DataColumn("zahlungsbedingungen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzahlungsbedingungen)
            Me.columnlieferart = New Global.System.Data.DataColumn("lieferart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlieferart)
            Me.columnart = New Global.System.Data.DataColumn("art", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnart)
            Me.columngesamtnetto = New Global.System.Data.DataColumn("gesamtnetto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngesamtnetto)
            Me.columngesamtsteuer = New Global.System.Data.DataColumn("gesamtsteuer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngesamtsteuer)
            Me.columnrechnungsbetrag = New Global.System.Data.DataColumn("rechnungsbetrag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrechnungsbetrag)
            Me.columnanzahlung = New Global.System.Data.DataColumn("anzahlung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanzahlung)
            Me.columnforderungsbetrag = New Global.System.Data.DataColumn("forderungsbetrag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforderungsbetrag)
            ' Date column, so the values here are typed dates and compare chronologically rather
            ' than as text.
            Me.columnrechnungsdatum = New Global.System.Data.DataColumn("rechnungsdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrechnungsdatum)
            Me.columnskonto = New Global.System.Data.DataColumn("skonto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskonto)
            Me.columnbild = New Global.System.Data.DataColumn("bild", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbild)
            Me.columnFeld1 = New Global.System.Data.DataColumn("Feld1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld1)
            ' Long column created without a length limit. Its auto-increment and read-only rules
            ' are set further down.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnbezahlt = New Global.System.Data.DataColumn("bezahlt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbezahlt)
            ' ean is the last column added, so it sits at ordinal 32.
            Me.columnean = New Global.System.Data.DataColumn("ean", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnean)
            ' MaxLength 4000 is set on each of the 30 String columns. A longer string assigned to
            ' one of them is refused with an exception. The Date and Long columns get no limit,
            ' and bezahlt's limit comes after the ID block, which does not change the result.
            Me.columnrechnungsnummer.MaxLength = 4000
            Me.columnfirma.MaxLength = 4000
            Me.columnnachname.MaxLength = 4000
            Me.columnvorname.MaxLength = 4000
            Me.columnstrasse.MaxLength = 4000
            Me.columnhausnummer.MaxLength = 4000
            Me.columnplz.MaxLength = 4000
            Me.columnort.MaxLength = 4000
            Me.columnland.MaxLength = 4000
            Me.columnartikel.MaxLength = 4000
            Me.columnbeschreibung.MaxLength = 4000
            Me.columnanzahl.MaxLength = 4000
            Me.columnprosteuer.MaxLength = 4000
            Me.columngeldsteuer.MaxLength = 4000
            Me.columnnpreis.MaxLength = 4000
            Me.columnbpreis.MaxLength = 4000
            Me.columnprorabatt.MaxLength = 4000
            Me.columngeldrabatt.MaxLength = 4000
            Me.columnzahlungsbedingungen.MaxLength = 4000
            Me.columnlieferart.MaxLength = 4000
            Me.columnart.MaxLength = 4000
            Me.columngesamtnetto.MaxLength = 4000
            Me.columngesamtsteuer.MaxLength = 4000
            Me.columnrechnungsbetrag.MaxLength = 4000
            Me.columnanzahlung.MaxLength = 4000
            Me.columnforderungsbetrag.MaxLength = 4000
            Me.columnskonto.MaxLength = 4000
            Me.columnbild.MaxLength = 4000
            Me.columnFeld1.MaxLength = 4000
            ' Seed -1 and step -1 give rows added to this table the IDs -1, -2, -3 and so on.
            ' Auto-increment fills the value while the row is added, so the ReadOnly flag does not
            ' block it, but any later assignment to ID throws. AllowDBNull false means a row can
            ' never hold a null ID.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            ' bezahlt is String-typed like most other columns, so its limit matches theirs.
            Me.columnbezahlt.MaxLength = 4000
        End Sub
        ''' <summary>
        ''' NewRow on this table is routed here, so every row the table creates is an
        ''' auftragzweiRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New auftragzweiRow(builder)
        End Function
        ''' <summary>
        ''' Must name the same type that NewRowFromBuilder creates, so that row arrays built by the
        ''' table use auftragzweiRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(auftragzweiRow)
        End Function
    End Class
    <Global.System.Serializable()>  _
    Partial Public Class inventurDataTable
        Inherits Global.System.Data.TypedTableBase(Of inventurRow)
        ''' <summary>
        ''' Cached DataColumn references for the 12 inventur columns. InitClass assigns them at
        ''' creation, and InitVars reassigns them by name.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        Private columnArtikel As Global.System.Data.DataColumn
        Private columnArtikelnummer As Global.System.Data.DataColumn
        Private columnBeschreibung As Global.System.Data.DataColumn
        Private columnSteuer As Global.System.Data.DataColumn
        Private columnVKPreis As Global.System.Data.DataColumn
        Private columnBild As Global.System.Data.DataColumn
        Private columnEKPreis As Global.System.Data.DataColumn
        Private columnWarenbestand As Global.System.Data.DataColumn
        Private columnJahr As Global.System.Data.DataColumn
        Private columnlieferantennummer As Global.System.Data.DataColumn
        Private columnean As Global.System.Data.DataColumn
        ''' <summary>
        ''' Sets TableName to "inventur" before InitClass runs. That is the key the dataset's
        ''' InitVars uses to find this table again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "inventur"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Follows the same copy rules as the other tables: only differing CaseSensitive, Locale
        ''' and Namespace values are copied, and the source must belong to a DataSet. The new table
        ''' starts without the source's columns or rows.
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
        ''' The lookup names here start with capitals ("Artikel", "Beschreibung", "Bild"), unlike
        ''' the lowercase names in auftragzwei. Each table resolves against its own names, so these
        ''' strings cannot be swapped between tables.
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
            Me.columnJahr = MyBase.Columns("Jahr")
            Me.columnlieferantennummer = MyBase.Columns("lieferantennummer")
            Me.columnean = MyBase.Columns("ean")
        End Sub
        ''' <summary>
        ''' Creates 12 columns with ID first at ordinal 0, where auftragzwei places ID at 30. Code
        ''' that reads either table by ordinal must use that table's own order. The ID rules are set
        ''' before the length limits here, and the outcome is the same either way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ID is created first so that it holds ordinal 0, with Artikel at 1 and ean last at
            ' 11.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnArtikel = New Global.System.Data.DataColumn("Artikel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtikel)
            Me.columnArtikelnummer = New Global.System.Data.DataColumn("Artikelnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtikelnummer)
            Me.columnBeschreibung = New Global.System.Data.DataColumn("Beschreibung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeschreibung)
            ' Steuer, VKPreis, EKPreis, Warenbestand and Jahr are all stored as text. Sorting
            ' Warenbestand values "5" and "12" puts "12" first, because the comparison is done
            ' character by character.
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
            ' ean is a Long column here too, matching the ean column of auftragzwei, and it gets
            ' no length limit.
            Me.columnean = New Global.System.Data.DataColumn("ean", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnean)
            ' Same ID rules as auftragzwei. New local rows are numbered -1, -2, -3, the value may
            ' not be null, and it cannot be reassigned after the row is added.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            ' The limit of 4000 covers all 10 String columns. ID and ean, being Long, are left
            ' out.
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
        ''' Makes NewRow on this table return inventurRow instances, whose constructor casts and
        ''' stores the typed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New inventurRow(builder)
        End Function
        ''' <summary>
        ''' Reports inventurRow as the row type, agreeing with NewRowFromBuilder above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(inventurRow)
        End Function
    End Class
    Partial Public Class inventurRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table, stored in typed form. It is set once in the constructor from Me.Table
        ''' and is not reassigned afterwards.
        ''' </summary>
        Private tableinventur As inventurDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableinventur = CType(Me.Table,inventurDataTable)
        End Sub
    End Class
    Partial Public Class kassenbuchDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "kassenbuch"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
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
    Partial Public Class kassenbuchRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The typed owning table, stored once by the constructor so that row code does not need to
        ''' cast Me.Table again.
        ''' </summary>
        Private tablekassenbuch As kassenbuchDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekassenbuch = CType(Me.Table,kassenbuchDataTable)
        End Sub
    End Class
    ''' <summary>
    ''' Carries one kassenbuchRow and the DataRowAction applied to it. Both are fixed at
    ''' construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class kassenbuchRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As kassenbuchRow
        Private eventAction As Global.System.Data.DataRowAction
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
    ''' Signature required for handlers of kassenbuch row events. The second argument carries the
    ''' typed row and its action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub kassenbuchRowChangeEventHandler(ByVal sender As Object, ByVal e As kassenbuchRowChangeEvent)
End Class
