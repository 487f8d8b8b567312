' A typed DataSet whose tables expose their rows and columns through typed members instead of
' lookups by string name. auftrag3DataTable builds its schema in InitClass: a negative
' auto-increment Long ID, a Date column rechnungsdatum, a Long column ean, and String columns
' capped at 4000 characters. It produces auftrag3Row objects through NewRowFromBuilder, which
' NewRow and Newauftrag3Row both rely on. Row change and delete notifications from the base
' DataTable are raised again as typed events that carry the auftrag3Row and its action, and the
' table's XML schema callback adds the dataset schema to the caller's schema set unless a
' byte-identical copy is already there. auftrag21DataTable can be created empty, take its settings
' from another DataTable, or be restored from serialization data, and it hands out its columns
' through read-only DataColumn properties.
Partial Public Class dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class auftrag3DataTable
        Inherits Global.System.Data.TypedTableBase(Of auftrag3Row)
        
        ''' <summary>
        ''' Builds the table's schema. Each column is created with its name and .NET type, added to
        ''' the base Columns collection and kept in a field that the typed accessors read, and the
        ''' key and length constraints are applied only after every column exists. The order of the
        ''' Add calls fixes each column's ordinal, so inserting or moving a line here shifts the
        ''' index of every later column for any code that reads columns by position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ID is one of only three columns that are not String; the others are rechnungsdatum
            ' (Date) and ean (Long). Columns such as anzahl, npreis and gesamtnetto hold text, so
            ' their values must be parsed before any arithmetic, and they sort as text, which puts
            ' "10" before "9".
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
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
            ' rechnungsdatum holds Date values, so it gets no MaxLength in the block below,
            ' because that limit applies only to String columns.
            Me.columnrechnungsdatum = New Global.System.Data.DataColumn("rechnungsdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrechnungsdatum)
            Me.columnskonto = New Global.System.Data.DataColumn("skonto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskonto)
            Me.columnbild = New Global.System.Data.DataColumn("bild", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbild)
            Me.columnartikelnummer = New Global.System.Data.DataColumn("artikelnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnartikelnummer)
            Me.columnkundennummer = New Global.System.Data.DataColumn("kundennummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkundennummer)
            Me.columnvat = New Global.System.Data.DataColumn("vat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat)
            ' Columns a through z are plain String columns with no constraint beyond the shared
            ' 4000-character limit, and they are added in alphabetical order, so their ordinals
            ' run consecutively.
            Me.columna = New Global.System.Data.DataColumn("a", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna)
            Me.columnb = New Global.System.Data.DataColumn("b", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb)
            Me.columnc = New Global.System.Data.DataColumn("c", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc)
            Me.columnd = New Global.System.Data.DataColumn("d", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd)
            Me.columne = New Global.System.Data.DataColumn("e", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne)
            Me.columnf = New Global.System.Data.DataColumn("f", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf)
            Me.columng = New Global.System.Data.DataColumn("g", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columng)
            Me.columnh = New Global.System.Data.DataColumn("h", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh)
            Me.columni = New Global.System.Data.DataColumn("i", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni)
            Me.columnj = New Global.System.Data.DataColumn("j", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnj)
            Me.columnk = New Global.System.Data.DataColumn("k", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk)
            Me.columnl = New Global.System.Data.DataColumn("l", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl)
            Me.columnm = New Global.System.Data.DataColumn("m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm)
            Me.columnn = New Global.System.Data.DataColumn("n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn)
            Me.columno = New Global.System.Data.DataColumn("o", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columno)
            Me.columnp = New Global.System.Data.DataColumn("p", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp)
            Me.columnq = New Global.System.Data.DataColumn("q", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnq)
            Me.columnr = New Global.System.Data.DataColumn("r", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr)
            ' The field for column s is named _columns rather than following the column-plus-name
            ' pattern, because Visual Basic identifiers are case-insensitive and a field called
            ' columns would clash with the inherited Columns property.
            Me._columns = New Global.System.Data.DataColumn("s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' These two extended properties store the mapping between the field name _columns and
            ' the user column name s in the column's own metadata; they do not change how the
            ' column holds values.
            Me._columns.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columns")
            Me._columns.ExtendedProperties.Add("Generator_UserColumnName", "s")
            MyBase.Columns.Add(Me._columns)
            Me.columnt = New Global.System.Data.DataColumn("t", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt)
            Me.columnu = New Global.System.Data.DataColumn("u", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnu)
            Me.columnv = New Global.System.Data.DataColumn("v", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv)
            Me.columnw = New Global.System.Data.DataColumn("w", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnw)
            Me.columnx = New Global.System.Data.DataColumn("x", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx)
            Me.columny = New Global.System.Data.DataColumn("y", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columny)
            Me.columnz = New Global.System.Data.DataColumn("z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnz)
            Me.columnauftragspraefix = New Global.System.Data.DataColumn("auftragspraefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauftragspraefix)
            Me.columnprojektnummer = New Global.System.Data.DataColumn("projektnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprojektnummer)
            Me.columncbprojektnummer = New Global.System.Data.DataColumn("cbprojektnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncbprojektnummer)
            Me.columntbzusatztext = New Global.System.Data.DataColumn("tbzusatztext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbzusatztext)
            Me.columncbauftragszusammenfassung = New Global.System.Data.DataColumn("cbauftragszusammenfassung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncbauftragszusammenfassung)
            Me.columntbschlusstext = New Global.System.Data.DataColumn("tbschlusstext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbschlusstext)
            Me.columnsg1 = New Global.System.Data.DataColumn("sg1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsg1)
            Me.columnsg2 = New Global.System.Data.DataColumn("sg2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsg2)
            Me.columnleeresextratextfeld = New Global.System.Data.DataColumn("leeresextratextfeld", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnleeresextratextfeld)
            Me.columnanrede = New Global.System.Data.DataColumn("anrede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanrede)
            Me.columneinheit = New Global.System.Data.DataColumn("einheit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneinheit)
            ' ean is the last column added, so its ordinal is the highest. Like ID it is a Long,
            ' so it gets no MaxLength.
            Me.columnean = New Global.System.Data.DataColumn("ean", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnean)
            ' ID counts down from a seed of -1 in steps of -1, so three rows created in memory
            ' receive -1, -2 and -3. Because locally assigned keys stay negative, they remain
            ' distinct from any positive ID values loaded into the table.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' AllowDBNull false makes DBNull an invalid ID. With ReadOnly set as well, the value
            ' cannot be changed through the row once the row is in the table; trying to do so
            ' throws a ReadOnlyException.
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            ' Every String column gets a MaxLength of 4000. Assigning a longer string to a row
            ' throws an ArgumentException rather than truncating the text, so input over 4000
            ' characters must be shortened or rejected before it reaches the row.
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
            Me.columnartikelnummer.MaxLength = 4000
            Me.columnkundennummer.MaxLength = 4000
            Me.columnvat.MaxLength = 4000
            Me.columna.MaxLength = 4000
            Me.columnb.MaxLength = 4000
            Me.columnc.MaxLength = 4000
            Me.columnd.MaxLength = 4000
            Me.columne.MaxLength = 4000
            Me.columnf.MaxLength = 4000
            Me.columng.MaxLength = 4000
            Me.columnh.MaxLength = 4000
            Me.columni.MaxLength = 4000
            Me.columnj.MaxLength = 4000
            Me.columnk.MaxLength = 4000
            Me.columnl.MaxLength = 4000
            Me.columnm.MaxLength = 4000
            Me.columnn.MaxLength = 4000
            Me.columno.MaxLength = 4000
            Me.columnp.MaxLength = 4000
            Me.columnq.MaxLength = 4000
            Me.columnr.MaxLength = 4000
            Me._columns.MaxLength = 4000
            Me.columnt.MaxLength = 4000
            Me.columnu.MaxLength = 4000
            Me.columnv.MaxLength = 4000
            Me.columnw.MaxLength = 4000
            Me.columnx.MaxLength = 4000
            Me.columny.MaxLength = 4000
            Me.columnz.MaxLength = 4000
            Me.columnauftragspraefix.MaxLength = 4000
            Me.columnprojektnummer.MaxLength = 4000
            Me.columncbprojektnummer.MaxLength = 4000
            Me.columntbzusatztext.MaxLength = 4000
            Me.columncbauftragszusammenfassung.MaxLength = 4000
            Me.columntbschlusstext.MaxLength = 4000
            Me.columnsg1.MaxLength = 4000
            Me.columnsg2.MaxLength = 4000
            Me.columnleeresextratextfeld.MaxLength = 4000
            Me.columnanrede.MaxLength = 4000
            ' einheit is the last String column. ID, rechnungsdatum and ean are left without a
            ' limit because none of them is a String column.
            Me.columneinheit.MaxLength = 4000
        End Sub
        
        ''' <summary>
        ''' Returns a new, detached auftrag3Row whose ID already holds the next negative value. The
        ''' row belongs to no collection until it is added to Rows, and the typed RowChanged
        ''' handlers below see it only after that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newauftrag3Row() As auftrag3Row
            ' The cast cannot fail, because NewRow builds its row through NewRowFromBuilder, which
            ' always returns an auftrag3Row.
            Return CType(Me.NewRow,auftrag3Row)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this factory whenever it needs a row object, including for
        ''' NewRow, so every row in this table is an auftrag3Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New auftrag3Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class this table uses, so that arrays of rows it creates
        ''' for this table hold auftrag3Row elements.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(auftrag3Row)
        End Function
        
        ''' <summary>
        ''' The four handlers below follow one pattern. The base method runs first, so the ordinary
        ''' DataTable event fires; then the typed event is raised with the row cast to auftrag3Row
        ''' and the same action, for example Add or Change. Checking the event's backing field first
        ''' avoids creating an auftrag3RowChangeEvent when nobody has subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.auftrag3RowChangedEvent) Is Nothing) Then
                RaiseEvent auftrag3RowChanged(Me, New auftrag3RowChangeEvent(CType(e.Row,auftrag3Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Changing fires before a change is applied and Changed fires after it; each event wraps
        ''' the same row object in a new auftrag3RowChangeEvent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.auftrag3RowChangingEvent) Is Nothing) Then
                RaiseEvent auftrag3RowChanging(Me, New auftrag3RowChangeEvent(CType(e.Row,auftrag3Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleted fires after the row has been marked deleted. Reading its current column values
        ''' in a handler then throws a DeletedRowInaccessibleException, so the Original version must
        ''' be read if the old data is needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.auftrag3RowDeletedEvent) Is Nothing) Then
                RaiseEvent auftrag3RowDeleted(Me, New auftrag3RowChangeEvent(CType(e.Row,auftrag3Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleting fires before the deletion takes effect, so the row's current values can still
        ''' be read here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.auftrag3RowDeletingEvent) Is Nothing) Then
                RaiseEvent auftrag3RowDeleting(Me, New auftrag3RowChangeEvent(CType(e.Row,auftrag3Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection outright instead of marking it deleted, so no
        ''' pending deletion is left behind. Use the row's Delete method when the removal must stay
        ''' on record as a pending change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeauftrag3Row(ByVal row As auftrag3Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema callback for XML serialization. It returns a complex type that allows any XML
        ''' Schema content followed by a diffgram, tagged with the dataset namespace and the table
        ''' class name, and it makes sure the full dataset schema is in xs without adding a
        ''' duplicate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dbDataSet = New dbDataSet()
            ' any1 admits zero or more schema elements, with MaxOccurs set to Decimal.MaxValue to
            ' stand for unbounded. Lax processing validates them only where a matching declaration
            ' is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' any2 requires at least one diffgram element: MinOccurs is 1 and MaxOccurs keeps its
            ' default of 1, so the data follows the inline schema in diffgram form.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes carry fixed values. tableTypeName is the literal text
            ' auftrag3DataTable, so it has to be kept in step by hand if the class is renamed.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' ds is a freshly created dbDataSet, so the value used here is the namespace every
            ' instance starts with, not the namespace of whatever dataset is being serialized.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "auftrag3DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema added to xs describes the whole dbDataSet, taken from the fresh instance,
            ' so the definitions of all its tables are included together with this one.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' xs may already hold one or more schemas for this target namespace, and adding a
            ' second copy would declare the same types twice, so the code looks for an identical
            ' one first.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both streams are closed in the Finally block on every exit path, including the
                ' early Return inside the loop.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written into s1 only once, and each candidate is then
                    ' compared against these bytes.
                    dsSchema.Write(s1)
                    ' Schemas for one namespace can return several entries, and each one is tried
                    ' in turn until a match is found.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before each write, so a longer earlier candidate
                        ' leaves no trailing bytes behind.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first is a cheap filter, and only serializations of
                        ' equal length are compared byte by byte. For example, with s1 at 2,048
                        ' bytes, a 1,990-byte candidate is skipped at once. A 2,048-byte candidate
                        ' that differs at byte index 100 stops the loop with s1.Position at 101
                        ' rather than 2,048, so it does not count as a match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each ReadByte call advances its own stream, so the two streams move
                            ' in step. The loop ends at the first differing byte or when s1 runs
                            ' out, and because the lengths are equal, s2 runs out at the same
                            ' point.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already in xs and the type is returned without adding anything.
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
            ' This line is reached when xs has no schema for the namespace, or when none of the
            ' existing ones is byte-identical; the dataset schema is then added.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class auftrag21DataTable
        Inherits Global.System.Data.TypedTableBase(Of auftrag21Row)
        
        ''' <summary>
        ''' Creates an empty auftrag21 table. InitClass runs between BeginInit and EndInit, so the
        ''' table stays in initialization mode while InitClass runs and leaves it when EndInit is
        ''' called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' This is the name the table goes by in a DataSet's Tables collection and in its XML;
            ' it is set before InitClass runs.
            Me.TableName = "auftrag21"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another DataTable but none of its columns or rows.
        ''' TableName, Prefix and MinimumCapacity are always taken over. CaseSensitive, Locale and
        ''' Namespace are copied only when the source table's value differs from its DataSet's;
        ''' otherwise they are left unset here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. For example, a source table set to de-DE
            ' inside a DataSet set to en-US has its de-DE locale copied, while equal names leave
            ' Locale untouched.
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
        ''' Deserialization constructor. The base constructor restores the table from info first,
        ''' and InitVars is called only afterwards, so whatever it reads from the restored table is
        ''' already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These properties return the DataColumn objects themselves, for code that needs a column
        ''' as an object, such as indexing a row with row(table.IDColumn). Each property returns its
        ''' backing field as it currently stands, without any lookup by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rechnungsnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrechnungsnummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property firmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nachnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnachname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vornameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvorname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property strasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrasse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hausnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhausnummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property plzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property landColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnland
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property artikelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnartikel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property beschreibungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbeschreibung
            End Get
        End Property
        
        ''' <summary>
        ''' DataColumn is a class, so the property hands out the live column. Changing its MaxLength
        ''' or ReadOnly through the returned object changes this table's schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property anzahlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanzahl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property prosteuerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprosteuer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property geldsteuerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngeldsteuer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property npreisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnpreis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bpreisColumn() As Global.System.Data.DataColumn
            Get
                ' A column returned here belongs only to this table instance. Another
                ' auftrag21DataTable has its own column objects, so using a column from one table
                ' to index a row of another throws an ArgumentException.
                Return Me.columnbpreis
            End Get
        End Property
        
    End Class
    
End Class
