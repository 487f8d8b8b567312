' Defines a typed DataSet with two strongly typed tables: a repair-order table with customer,
' device, article and total columns, and a small table with an id and a single text value. Each
' table keeps one private DataColumn field per column. InitClass creates the columns and sets
' their constraints, and InitVars binds the same fields again by column name when the columns
' already exist, as after cloning or deserialization. The table overrides hand out the typed row
' class when the base DataTable builds rows, and they raise typed events after the base events.
' GetTypedTableSchema adds the dataset's XML schema to a schema set once.
Partial Public Class dbDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class reparaturauftrag1DataTable
        Inherits Global.System.Data.TypedTableBase(Of reparaturauftrag1Row)

        ''' <summary>
        ''' Each field caches the DataColumn of the same name so typed code needs no lookup by
        ''' string. The fields are set in InitClass when the table is built and in InitVars when the
        ''' columns already exist, so a new column needs a field, an entry in both methods and the
        ''' same name string in each.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        Private columnauftragsnummer As Global.System.Data.DataColumn
        Private columnartikelnummer As Global.System.Data.DataColumn
        Private columnartikel As Global.System.Data.DataColumn
        Private columneinheit As Global.System.Data.DataColumn
        Private columnbeschreibung As Global.System.Data.DataColumn
        Private columnartikelbild As Global.System.Data.DataColumn
        ''' <summary>
        ''' Price, quantity, tax, discount and the totals further down are all declared as String
        ''' columns in InitClass, so callers must parse them before doing any arithmetic.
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
        Private columnangenommenvon As Global.System.Data.DataColumn
        Private columngeraet As Global.System.Data.DataColumn
        Private columnseriennummer As Global.System.Data.DataColumn
        Private columnbemerkung As Global.System.Data.DataColumn
        Private columnzubehoer As Global.System.Data.DataColumn
        Private columnpasswort As Global.System.Data.DataColumn
        Private columnreparaturmax As Global.System.Data.DataColumn
        Private columncbausgeliefertam As Global.System.Data.DataColumn
        Private columnschadensbeschreibung As Global.System.Data.DataColumn
        Private columngesamtnetto As Global.System.Data.DataColumn
        Private columngesamtsteuer As Global.System.Data.DataColumn
        Private columngesamtbrutto As Global.System.Data.DataColumn
        ''' <summary>
        ''' These three are the only Date columns; id and auftragsnummer are Long and every other
        ''' column is String.
        ''' </summary>
        Private columndatum As Global.System.Data.DataColumn
        Private columnlieferdatum As Global.System.Data.DataColumn
        Private columnauslieferdatum As Global.System.Data.DataColumn
        Private columnanrede As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub InitVars()
            Me.columnid = Me.Columns("id")
            Me.columnauftragsnummer = Me.Columns("auftragsnummer")
            Me.columnartikelnummer = Me.Columns("artikelnummer")
            Me.columnartikel = Me.Columns("artikel")
            Me.columneinheit = Me.Columns("einheit")
            Me.columnbeschreibung = Me.Columns("beschreibung")
            Me.columnartikelbild = Me.Columns("artikelbild")
            Me.columnpreis = Me.Columns("preis")
            Me.columnanzahl = Me.Columns("anzahl")
            Me.columnsteuer = Me.Columns("steuer")
            Me.columnprabatt = Me.Columns("prabatt")
            Me.columnrabatt = Me.Columns("rabatt")
            Me.columnkundennummer = Me.Columns("kundennummer")
            Me.columnfirma = Me.Columns("firma")
            Me.columnname = Me.Columns("name")
            Me.columnvorname = Me.Columns("vorname")
            Me.columnstrasse = Me.Columns("strasse")
            Me.columnhausnummer = Me.Columns("hausnummer")
            Me.columnplz = Me.Columns("plz")
            Me.columnort = Me.Columns("ort")
            Me.columntelefon = Me.Columns("telefon")
            Me.columnemail = Me.Columns("email")
            Me.columnangenommenvon = Me.Columns("angenommenvon")
            Me.columngeraet = Me.Columns("geraet")
            Me.columnseriennummer = Me.Columns("seriennummer")
            Me.columnbemerkung = Me.Columns("bemerkung")
            Me.columnzubehoer = Me.Columns("zubehoer")
            Me.columnpasswort = Me.Columns("passwort")
            Me.columnreparaturmax = Me.Columns("reparaturmax")
            Me.columncbausgeliefertam = Me.Columns("cbausgeliefertam")
            Me.columnschadensbeschreibung = Me.Columns("schadensbeschreibung")
            Me.columngesamtnetto = Me.Columns("gesamtnetto")
            Me.columngesamtsteuer = Me.Columns("gesamtsteuer")
            Me.columngesamtbrutto = Me.Columns("gesamtbrutto")
            Me.columndatum = Me.Columns("datum")
            Me.columnlieferdatum = Me.Columns("lieferdatum")
            Me.columnauslieferdatum = Me.Columns("auslieferdatum")
            Me.columnanrede = Me.Columns("anrede")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Private Sub InitClass()
            ' The id is a 64-bit integer and is further set up as an auto-increment key after all
            ' columns are added.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnid)
            ' The order number is a Long but carries no constraint here, so it can be DBNull and
            ' can repeat.
            Me.columnauftragsnummer = New Global.System.Data.DataColumn("auftragsnummer", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnauftragsnummer)
            Me.columnartikelnummer = New Global.System.Data.DataColumn("artikelnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnartikelnummer)
            Me.columnartikel = New Global.System.Data.DataColumn("artikel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnartikel)
            Me.columneinheit = New Global.System.Data.DataColumn("einheit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columneinheit)
            Me.columnbeschreibung = New Global.System.Data.DataColumn("beschreibung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbeschreibung)
            ' The article picture is held as text up to 4000 characters, not as binary data.
            Me.columnartikelbild = New Global.System.Data.DataColumn("artikelbild", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnartikelbild)
            Me.columnpreis = New Global.System.Data.DataColumn("preis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnpreis)
            Me.columnanzahl = New Global.System.Data.DataColumn("anzahl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnanzahl)
            Me.columnsteuer = New Global.System.Data.DataColumn("steuer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsteuer)
            Me.columnprabatt = New Global.System.Data.DataColumn("prabatt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnprabatt)
            Me.columnrabatt = New Global.System.Data.DataColumn("rabatt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnrabatt)
            Me.columnkundennummer = New Global.System.Data.DataColumn("kundennummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnkundennummer)
            Me.columnfirma = New Global.System.Data.DataColumn("firma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnfirma)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnname)
            Me.columnvorname = New Global.System.Data.DataColumn("vorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnvorname)
            Me.columnstrasse = New Global.System.Data.DataColumn("strasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnstrasse)
            Me.columnhausnummer = New Global.System.Data.DataColumn("hausnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnhausnummer)
            Me.columnplz = New Global.System.Data.DataColumn("plz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnplz)
            Me.columnort = New Global.System.Data.DataColumn("ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnort)
            Me.columntelefon = New Global.System.Data.DataColumn("telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntelefon)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnemail)
            Me.columnangenommenvon = New Global.System.Data.DataColumn("angenommenvon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnangenommenvon)
            Me.columngeraet = New Global.System.Data.DataColumn("geraet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columngeraet)
            Me.columnseriennummer = New Global.System.Data.DataColumn("seriennummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnseriennummer)
            Me.columnbemerkung = New Global.System.Data.DataColumn("bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbemerkung)
            Me.columnzubehoer = New Global.System.Data.DataColumn("zubehoer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnzubehoer)
            Me.columnpasswort = New Global.System.Data.DataColumn("passwort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnpasswort)
            Me.columnreparaturmax = New Global.System.Data.DataColumn("reparaturmax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnreparaturmax)
            Me.columncbausgeliefertam = New Global.System.Data.DataColumn("cbausgeliefertam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncbausgeliefertam)
            Me.columnschadensbeschreibung = New Global.System.Data.DataColumn("schadensbeschreibung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnschadensbeschreibung)
            Me.columngesamtnetto = New Global.System.Data.DataColumn("gesamtnetto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columngesamtnetto)
            Me.columngesamtsteuer = New Global.System.Data.DataColumn("gesamtsteuer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columngesamtsteuer)
            Me.columngesamtbrutto = New Global.System.Data.DataColumn("gesamtbrutto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columngesamtbrutto)
            ' Only the three date columns receive no MaxLength below, because that property
            ' applies to string columns.
            Me.columndatum = New Global.System.Data.DataColumn("datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndatum)
            Me.columnlieferdatum = New Global.System.Data.DataColumn("lieferdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlieferdatum)
            Me.columnauslieferdatum = New Global.System.Data.DataColumn("auslieferdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnauslieferdatum)
            Me.columnanrede = New Global.System.Data.DataColumn("anrede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnanrede)
            ' A seed of -1 with a step of -1 numbers new local rows downward. For example, three
            ' rows added in a row get the ids -1, -2 and -3, which keeps them apart from any
            ' positive ids already loaded.
            Me.columnid.AutoIncrement = True
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            ' The id can never be DBNull. Because the column is ReadOnly, once a row is in the
            ' table its id cannot be assigned by code, only produced by the auto-increment or
            ' supplied while loading.
            Me.columnid.AllowDBNull = False
            Me.columnid.ReadOnly = True
            ' Each String column is capped at 4000 characters. Assigning a longer string to any of
            ' these columns makes the DataRow throw an ArgumentException instead of truncating.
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
            Me.columngesamtnetto.MaxLength = 4000
            Me.columngesamtsteuer.MaxLength = 4000
            Me.columngesamtbrutto.MaxLength = 4000
            Me.columnanrede.MaxLength = 4000
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function Newreparaturauftrag1Row() As reparaturauftrag1Row
            Return CType(Me.NewRow, reparaturauftrag1Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New reparaturauftrag1Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(reparaturauftrag1Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent reparaturauftrag1RowChanged(Me, New reparaturauftrag1RowChangeEvent(CType(e.Row, reparaturauftrag1Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent reparaturauftrag1RowChanging(Me, New reparaturauftrag1RowChangeEvent(CType(e.Row, reparaturauftrag1Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent reparaturauftrag1RowDeleted(Me, New reparaturauftrag1RowChangeEvent(CType(e.Row, reparaturauftrag1Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent reparaturauftrag1RowDeleting(Me, New reparaturauftrag1RowChangeEvent(CType(e.Row, reparaturauftrag1Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub Removereparaturauftrag1Row(ByVal row As reparaturauftrag1Row)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim tableType As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A temporary dataset is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As dbDataSet = New dbDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The schema wildcard may appear zero or more times; Decimal.MaxValue stands for an
            ' unbounded occurrence count.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram wildcard is required exactly once, since MaxOccurs keeps its default of
            ' 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            tableType.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "reparaturauftrag1DataTable"
            tableType.Attributes.Add(attribute2)
            tableType.Particle = sequence
            ' This schema is the one that is either found already in xs or added to it at the end.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable()
            ' A byte-by-byte comparison happens only when xs already has schemas under the same
            ' target namespace; in every other case the code goes straight to adding the schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    ' The dataset schema is written to s1 once, and each candidate schema already
                    ' in xs is written to s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator()
                    Do While schemas.MoveNext()
                        Dim schema As Global.System.Xml.Schema.XmlSchema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' Clears s2 so that each candidate's bytes replace the previous
                        ' candidate's bytes instead of being appended to them.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so only candidates of equal
                        ' size are compared byte by byte.
                        If s1.Length = s2.Length Then
                            s1.Position = 0
                            s2.Position = 0
                            ' Reads both streams in step and stops at the end of s1 or at the
                            ' first unequal byte. For example, with two 120-byte streams that
                            ' first differ at byte 40, the loop stops with Position 40, which is
                            ' below 120, so the next candidate is tried.
                            Do While s1.Position <> s1.Length AndAlso s1.ReadByte() = s2.ReadByte()
                            Loop
                            ' s1 was read to its end, so the schemas are treated as equal. The
                            ' existing schema is kept, and the table type is returned without
                            ' adding a duplicate.
                            If s1.Position = s1.Length Then
                                Return tableType
                            End If
                        End If
                    Loop
                Finally
                    ' The Finally block also runs on the early return above, so both memory
                    ' streams are closed on every path out of the Try.
                    If s1 IsNot Nothing Then
                        s1.Close()
                    End If
                    If s2 IsNot Nothing Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace or when no candidate matched, so
            ' this schema is added before the table type is returned.
            xs.Add(dsSchema)
            Return tableType
        End Function
    End Class

    <Global.System.Serializable(),
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class reparaturstartDataTable
        Inherits Global.System.Data.TypedTableBase(Of reparaturstartRow)

        ''' <summary>
        ''' Sets the table name, then wraps InitClass in BeginInit and EndInit so the table applies
        ''' the column setup as one initialization step once every column exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "reparaturstart"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString() <> table.DataSet.Locale.ToString() Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property reparaturstartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreparaturstart
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Default Public ReadOnly Property Item(ByVal index As Integer) As reparaturstartRow
            Get
                Return CType(Me.Rows(index), reparaturstartRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Sub AddreparaturstartRow(ByVal row As reparaturstartRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Function AddreparaturstartRow(ByVal reparaturstart As String) As reparaturstartRow
            Dim rowreparaturstartRow As reparaturstartRow = CType(Me.NewRow, reparaturstartRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, reparaturstart}
            rowreparaturstartRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowreparaturstartRow)
            Return rowreparaturstartRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function FindByid(ByVal id As Long) As reparaturstartRow
            Return CType(Me.Rows.Find(New Object() {id}), reparaturstartRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As reparaturstartDataTable = CType(MyBase.Clone, reparaturstartDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New reparaturstartDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub InitVars()
            Me.columnid = Me.Columns("id")
            Me.columnreparaturstart = Me.Columns("reparaturstart")
        End Sub
    End Class

End Class
