Partial Public Class dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class auftrag3DataTable
        Inherits Global.System.Data.TypedTableBase(Of auftrag3Row)
        
        Private columnID As Global.System.Data.DataColumn
        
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
        
        Private columnrechnungsdatum As Global.System.Data.DataColumn
        
        Private columnskonto As Global.System.Data.DataColumn
        
        Private columnbild As Global.System.Data.DataColumn
        
        Private columnartikelnummer As Global.System.Data.DataColumn
        
        Private columnkundennummer As Global.System.Data.DataColumn
        
        Private columnvat As Global.System.Data.DataColumn
        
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
        
        Private _columns As Global.System.Data.DataColumn
        
        Private columnt As Global.System.Data.DataColumn
        
        Private columnu As Global.System.Data.DataColumn
        
        Private columnv As Global.System.Data.DataColumn
        
        Private columnw As Global.System.Data.DataColumn
        
        Private columnx As Global.System.Data.DataColumn
        
        Private columny As Global.System.Data.DataColumn
        
        Private columnz As Global.System.Data.DataColumn
        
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
        
        Private columnean As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columns
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property uColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property wColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columny
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property zColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property auftragspraefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauftragspraefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property projektnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprojektnummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cbprojektnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncbprojektnummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbzusatztextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbzusatztext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cbauftragszusammenfassungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncbauftragszusammenfassung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbschlusstextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbschlusstext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sg1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsg1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sg2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsg2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property leeresextratextfeldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnleeresextratextfeld
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property anredeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanrede
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property einheitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneinheit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnean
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As auftrag3Row
            Get
                Return CType(Me.Rows(index),auftrag3Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event auftrag3RowChanging As auftrag3RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event auftrag3RowChanged As auftrag3RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event auftrag3RowDeleting As auftrag3RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event auftrag3RowDeleted As auftrag3RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addauftrag3Row(ByVal row As auftrag3Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addauftrag3Row( _
                    ByVal rechnungsnummer As String,  _
                    ByVal firma As String,  _
                    ByVal nachname As String,  _
                    ByVal vorname As String,  _
                    ByVal strasse As String,  _
                    ByVal hausnummer As String,  _
                    ByVal plz As String,  _
                    ByVal ort As String,  _
                    ByVal land As String,  _
                    ByVal artikel As String,  _
                    ByVal beschreibung As String,  _
                    ByVal anzahl As String,  _
                    ByVal prosteuer As String,  _
                    ByVal geldsteuer As String,  _
                    ByVal npreis As String,  _
                    ByVal bpreis As String,  _
                    ByVal prorabatt As String,  _
                    ByVal geldrabatt As String,  _
                    ByVal zahlungsbedingungen As String,  _
                    ByVal lieferart As String,  _
                    ByVal art As String,  _
                    ByVal gesamtnetto As String,  _
                    ByVal gesamtsteuer As String,  _
                    ByVal rechnungsbetrag As String,  _
                    ByVal anzahlung As String,  _
                    ByVal forderungsbetrag As String,  _
                    ByVal rechnungsdatum As Date,  _
                    ByVal skonto As String,  _
                    ByVal bild As String,  _
                    ByVal artikelnummer As String,  _
                    ByVal kundennummer As String,  _
                    ByVal vat As String,  _
                    ByVal a As String,  _
                    ByVal b As String,  _
                    ByVal c As String,  _
                    ByVal d As String,  _
                    ByVal e As String,  _
                    ByVal f As String,  _
                    ByVal g As String,  _
                    ByVal h As String,  _
                    ByVal i As String,  _
                    ByVal j As String,  _
                    ByVal k As String,  _
                    ByVal l As String,  _
                    ByVal m As String,  _
                    ByVal n As String,  _
                    ByVal o As String,  _
                    ByVal p As String,  _
                    ByVal q As String,  _
                    ByVal r As String,  _
                    ByVal s As String,  _
                    ByVal t As String,  _
                    ByVal u As String,  _
                    ByVal v As String,  _
                    ByVal w As String,  _
                    ByVal x As String,  _
                    ByVal y As String,  _
                    ByVal z As String,  _
                    ByVal auftragspraefix As String,  _
                    ByVal projektnummer As String,  _
                    ByVal cbprojektnummer As String,  _
                    ByVal tbzusatztext As String,  _
                    ByVal cbauftragszusammenfassung As String,  _
                    ByVal tbschlusstext As String,  _
                    ByVal sg1 As String,  _
                    ByVal sg2 As String,  _
                    ByVal leeresextratextfeld As String,  _
                    ByVal anrede As String,  _
                    ByVal einheit As String,  _
                    ByVal ean As Long) As auftrag3Row
            Dim rowauftrag3Row As auftrag3Row = CType(Me.NewRow,auftrag3Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, rechnungsnummer, firma, nachname, vorname, strasse, hausnummer, plz, ort, land, artikel, beschreibung, anzahl, prosteuer, geldsteuer, npreis, bpreis, prorabatt, geldrabatt, zahlungsbedingungen, lieferart, art, gesamtnetto, gesamtsteuer, rechnungsbetrag, anzahlung, forderungsbetrag, rechnungsdatum, skonto, bild, artikelnummer, kundennummer, vat, a, b, c, d, e, f, g, h, i, j, k, l, m, n, o, p, q, r, s, t, u, v, w, x, y, z, auftragspraefix, projektnummer, cbprojektnummer, tbzusatztext, cbauftragszusammenfassung, tbschlusstext, sg1, sg2, leeresextratextfeld, anrede, einheit, ean}
            rowauftrag3Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowauftrag3Row)
            Return rowauftrag3Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As auftrag3DataTable = CType(MyBase.Clone,auftrag3DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New auftrag3DataTable()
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
            Me.columnartikelnummer = MyBase.Columns("artikelnummer")
            Me.columnkundennummer = MyBase.Columns("kundennummer")
            Me.columnvat = MyBase.Columns("vat")
            Me.columna = MyBase.Columns("a")
            Me.columnb = MyBase.Columns("b")
            Me.columnc = MyBase.Columns("c")
            Me.columnd = MyBase.Columns("d")
            Me.columne = MyBase.Columns("e")
            Me.columnf = MyBase.Columns("f")
            Me.columng = MyBase.Columns("g")
            Me.columnh = MyBase.Columns("h")
            Me.columni = MyBase.Columns("i")
            Me.columnj = MyBase.Columns("j")
            Me.columnk = MyBase.Columns("k")
            Me.columnl = MyBase.Columns("l")
            Me.columnm = MyBase.Columns("m")
            Me.columnn = MyBase.Columns("n")
            Me.columno = MyBase.Columns("o")
            Me.columnp = MyBase.Columns("p")
            Me.columnq = MyBase.Columns("q")
            Me.columnr = MyBase.Columns("r")
            Me._columns = MyBase.Columns("s")
            Me.columnt = MyBase.Columns("t")
            Me.columnu = MyBase.Columns("u")
            Me.columnv = MyBase.Columns("v")
            Me.columnw = MyBase.Columns("w")
            Me.columnx = MyBase.Columns("x")
            Me.columny = MyBase.Columns("y")
            Me.columnz = MyBase.Columns("z")
            Me.columnauftragspraefix = MyBase.Columns("auftragspraefix")
            Me.columnprojektnummer = MyBase.Columns("projektnummer")
            Me.columncbprojektnummer = MyBase.Columns("cbprojektnummer")
            Me.columntbzusatztext = MyBase.Columns("tbzusatztext")
            Me.columncbauftragszusammenfassung = MyBase.Columns("cbauftragszusammenfassung")
            Me.columntbschlusstext = MyBase.Columns("tbschlusstext")
            Me.columnsg1 = MyBase.Columns("sg1")
            Me.columnsg2 = MyBase.Columns("sg2")
            Me.columnleeresextratextfeld = MyBase.Columns("leeresextratextfeld")
            Me.columnanrede = MyBase.Columns("anrede")
            Me.columneinheit = MyBase.Columns("einheit")
            Me.columnean = MyBase.Columns("ean")
        End Sub
        
    End Class
    
End Class
