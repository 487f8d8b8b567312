Option Strict Off
Option Explicit On

Partial Public Class dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class auftragDataTable
        Inherits Global.System.Data.TypedTableBase(Of auftragRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnrechnungsnummer As Global.System.Data.DataColumn
        
        Private columnfirma As Global.System.Data.DataColumn
        
        Private columnnachname As Global.System.Data.DataColumn
        
        Private columnvorname As Global.System.Data.DataColumn
        
        Private columnstrasse As Global.System.Data.DataColumn
        
        Private columnplz As Global.System.Data.DataColumn
        
        Private columnort As Global.System.Data.DataColumn
        
        Private columnartikel As Global.System.Data.DataColumn
        
        Private columnanzahl As Global.System.Data.DataColumn
        
        Private columnzahlungsbedingungen As Global.System.Data.DataColumn
        
        Private columnart As Global.System.Data.DataColumn
        
        Private columnhausnummer As Global.System.Data.DataColumn
        
        Private columnprosteuer As Global.System.Data.DataColumn
        
        Private columngeldsteuer As Global.System.Data.DataColumn
        
        Private columnnpreis As Global.System.Data.DataColumn
        
        Private columnbpreis As Global.System.Data.DataColumn
        
        Private columnprorabatt As Global.System.Data.DataColumn
        
        Private columngeldrabatt As Global.System.Data.DataColumn
        
        Private columnlieferart As Global.System.Data.DataColumn
        
        Private columngesamtnetto As Global.System.Data.DataColumn
        
        Private columngesamtsteuer As Global.System.Data.DataColumn
        
        Private columnrechnungsbetrag As Global.System.Data.DataColumn
        
        Private columnanzahlung As Global.System.Data.DataColumn
        
        Private columnforderungsbetrag As Global.System.Data.DataColumn
        
        Private columnrechnungsdatum As Global.System.Data.DataColumn
        
        Private columnskonto As Global.System.Data.DataColumn
        
        Private columnbild As Global.System.Data.DataColumn
        
        Private columnland As Global.System.Data.DataColumn
        
        Private columnbeschreibung As Global.System.Data.DataColumn
        
        Private columnartikelnummer As Global.System.Data.DataColumn
        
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
                Return Me.columnbpreis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property prorabattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprorabatt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property geldrabattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngeldrabatt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lieferartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlieferart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gesamtnettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngesamtnetto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gesamtsteuerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngesamtsteuer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rechnungsbetragColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrechnungsbetrag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property anzahlungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanzahlung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property forderungsbetragColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforderungsbetrag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rechnungsdatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrechnungsdatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property skontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskonto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbild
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
        Public ReadOnly Property beschreibungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbeschreibung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property artikelnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnartikelnummer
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As auftragRow
            Get
                Return CType(Me.Rows(index),auftragRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event auftragRowChanging As auftragRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event auftragRowChanged As auftragRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event auftragRowDeleting As auftragRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event auftragRowDeleted As auftragRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddauftragRow(ByVal row As auftragRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddauftragRow( _
                    ByVal rechnungsnummer As String,  _
                    ByVal firma As String,  _
                    ByVal nachname As String,  _
                    ByVal vorname As String,  _
                    ByVal strasse As String,  _
                    ByVal plz As String,  _
                    ByVal ort As String,  _
                    ByVal artikel As String,  _
                    ByVal anzahl As String,  _
                    ByVal zahlungsbedingungen As String,  _
                    ByVal art As String,  _
                    ByVal hausnummer As String,  _
                    ByVal prosteuer As String,  _
                    ByVal geldsteuer As String,  _
                    ByVal npreis As String,  _
                    ByVal bpreis As String,  _
                    ByVal prorabatt As String,  _
                    ByVal geldrabatt As String,  _
                    ByVal lieferart As String,  _
                    ByVal gesamtnetto As String,  _
                    ByVal gesamtsteuer As String,  _
                    ByVal rechnungsbetrag As String,  _
                    ByVal anzahlung As String,  _
                    ByVal forderungsbetrag As String,  _
                    ByVal rechnungsdatum As Date,  _
                    ByVal skonto As String,  _
                    ByVal bild As String,  _
                    ByVal land As String,  _
                    ByVal beschreibung As String,  _
                    ByVal artikelnummer As String) As auftragRow
            Dim rowauftragRow As auftragRow = CType(Me.NewRow,auftragRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, rechnungsnummer, firma, nachname, vorname, strasse, plz, ort, artikel, anzahl, zahlungsbedingungen, art, hausnummer, prosteuer, geldsteuer, npreis, bpreis, prorabatt, geldrabatt, lieferart, gesamtnetto, gesamtsteuer, rechnungsbetrag, anzahlung, forderungsbetrag, rechnungsdatum, skonto, bild, land, beschreibung, artikelnummer}
            rowauftragRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowauftragRow)
            Return rowauftragRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As auftragRow
            Return CType(Me.Rows.Find(New Object() {ID}),auftragRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As auftragDataTable = CType(MyBase.Clone,auftragDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New auftragDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnrechnungsnummer = MyBase.Columns("rechnungsnummer")
            Me.columnfirma = MyBase.Columns("firma")
            Me.columnnachname = MyBase.Columns("nachname")
            Me.columnvorname = MyBase.Columns("vorname")
            Me.columnstrasse = MyBase.Columns("strasse")
            Me.columnplz = MyBase.Columns("plz")
            Me.columnort = MyBase.Columns("ort")
            Me.columnartikel = MyBase.Columns("artikel")
            Me.columnanzahl = MyBase.Columns("anzahl")
            Me.columnzahlungsbedingungen = MyBase.Columns("zahlungsbedingungen")
            Me.columnart = MyBase.Columns("art")
            Me.columnhausnummer = MyBase.Columns("hausnummer")
            Me.columnprosteuer = MyBase.Columns("prosteuer")
            Me.columngeldsteuer = MyBase.Columns("geldsteuer")
            Me.columnnpreis = MyBase.Columns("npreis")
            Me.columnbpreis = MyBase.Columns("bpreis")
            Me.columnprorabatt = MyBase.Columns("prorabatt")
            Me.columngeldrabatt = MyBase.Columns("geldrabatt")
            Me.columnlieferart = MyBase.Columns("lieferart")
            Me.columngesamtnetto = MyBase.Columns("gesamtnetto")
            Me.columngesamtsteuer = MyBase.Columns("gesamtsteuer")
            Me.columnrechnungsbetrag = MyBase.Columns("rechnungsbetrag")
            Me.columnanzahlung = MyBase.Columns("anzahlung")
            Me.columnforderungsbetrag = MyBase.Columns("forderungsbetrag")
            Me.columnrechnungsdatum = MyBase.Columns("rechnungsdatum")
            Me.columnskonto = MyBase.Columns("skonto")
            Me.columnbild = MyBase.Columns("bild")
            Me.columnland = MyBase.Columns("land")
            Me.columnbeschreibung = MyBase.Columns("beschreibung")
            Me.columnartikelnummer = MyBase.Columns("artikelnummer")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnplz = New Global.System.Data.DataColumn("plz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplz)
            Me.columnort = New Global.System.Data.DataColumn("ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnort)
            Me.columnartikel = New Global.System.Data.DataColumn("artikel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnartikel)
            Me.columnanzahl = New Global.System.Data.DataColumn("anzahl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanzahl)
            Me.columnzahlungsbedingungen = New Global.System.Data.DataColumn("zahlungsbedingungen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzahlungsbedingungen)
            Me.columnart = New Global.System.Data.DataColumn("art", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnart)
            Me.columnhausnummer = New Global.System.Data.DataColumn("hausnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhausnummer)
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
            Me.columnlieferart = New Global.System.Data.DataColumn("lieferart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlieferart)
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
            Me.columnrechnungsdatum = New Global.System.Data.DataColumn("rechnungsdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrechnungsdatum)
            Me.columnskonto = New Global.System.Data.DataColumn("skonto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskonto)
            Me.columnbild = New Global.System.Data.DataColumn("bild", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbild)
            Me.columnland = New Global.System.Data.DataColumn("land", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnland)
            Me.columnbeschreibung = New Global.System.Data.DataColumn("beschreibung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbeschreibung)
            Me.columnartikelnummer = New Global.System.Data.DataColumn("artikelnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnartikelnummer)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnrechnungsnummer.MaxLength = 255
            Me.columnfirma.MaxLength = 255
            Me.columnnachname.MaxLength = 255
            Me.columnvorname.MaxLength = 255
            Me.columnstrasse.MaxLength = 255
            Me.columnplz.MaxLength = 255
            Me.columnort.MaxLength = 255
            Me.columnartikel.MaxLength = 255
            Me.columnanzahl.MaxLength = 255
            Me.columnzahlungsbedingungen.MaxLength = 255
            Me.columnart.MaxLength = 255
            Me.columnhausnummer.MaxLength = 536870910
            Me.columnprosteuer.MaxLength = 255
            Me.columngeldsteuer.MaxLength = 255
            Me.columnnpreis.MaxLength = 536870910
            Me.columnbpreis.MaxLength = 255
            Me.columnprorabatt.MaxLength = 255
            Me.columngeldrabatt.MaxLength = 255
            Me.columnlieferart.MaxLength = 255
            Me.columngesamtnetto.MaxLength = 255
            Me.columngesamtsteuer.MaxLength = 255
            Me.columnrechnungsbetrag.MaxLength = 255
            Me.columnanzahlung.MaxLength = 255
            Me.columnforderungsbetrag.MaxLength = 255
            Me.columnskonto.MaxLength = 255
            Me.columnbild.MaxLength = 255
            Me.columnland.MaxLength = 255
            Me.columnbeschreibung.MaxLength = 255
            Me.columnartikelnummer.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewauftragRow() As auftragRow
            Return CType(Me.NewRow,auftragRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New auftragRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(auftragRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent auftragRowChanged(Me, New auftragRowChangeEvent(CType(e.Row,auftragRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent auftragRowChanging(Me, New auftragRowChangeEvent(CType(e.Row,auftragRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent auftragRowDeleted(Me, New auftragRowChangeEvent(CType(e.Row,auftragRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent auftragRowDeleting(Me, New auftragRowChangeEvent(CType(e.Row,auftragRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveauftragRow(ByVal row As auftragRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dbDataSet = New dbDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "auftragDataTable"
            type.Attributes.Add(attribute2)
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
    
End Class
