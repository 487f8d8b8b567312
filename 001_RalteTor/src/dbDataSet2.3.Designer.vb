Option Strict Off
Option Explicit On

Partial Public Class dbDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class auftragDataTable
        Inherits Global.System.Data.TypedTableBase(Of auftragRow)
        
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
                    ByVal einheit As String) As auftragRow
            Dim auftragRow As auftragRow = CType(Me.NewRow,auftragRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, rechnungsnummer, firma, nachname, vorname, strasse, hausnummer, plz, ort, land, artikel, beschreibung, anzahl, prosteuer, geldsteuer, npreis, bpreis, prorabatt, geldrabatt, zahlungsbedingungen, lieferart, art, gesamtnetto, gesamtsteuer, rechnungsbetrag, anzahlung, forderungsbetrag, rechnungsdatum, skonto, bild, artikelnummer, kundennummer, vat, a, b, c, d, e, f, g, h, i, j, k, l, m, n, o, p, q, r, s, t, u, v, w, x, y, z, auftragspraefix, projektnummer, cbprojektnummer, tbzusatztext, cbauftragszusammenfassung, tbschlusstext, sg1, sg2, leeresextratextfeld, anrede, einheit}
            auftragRow.ItemArray = columnValuesArray
            Me.Rows.Add(auftragRow)
            Return auftragRow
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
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
            Me._columns = New Global.System.Data.DataColumn("s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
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
            Me.columneinheit.MaxLength = 4000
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
            If (Not (Me.auftragRowChangedEvent) Is Nothing) Then
                RaiseEvent auftragRowChanged(Me, New auftragRowChangeEvent(CType(e.Row,auftragRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.auftragRowChangingEvent) Is Nothing) Then
                RaiseEvent auftragRowChanging(Me, New auftragRowChangeEvent(CType(e.Row,auftragRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.auftragRowDeletedEvent) Is Nothing) Then
                RaiseEvent auftragRowDeleted(Me, New auftragRowChangeEvent(CType(e.Row,auftragRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.auftragRowDeletingEvent) Is Nothing) Then
                RaiseEvent auftragRowDeleting(Me, New auftragRowChangeEvent(CType(e.Row,auftragRow), e.Action))
            End If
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
            Dim ds As dbDataSet2 = New dbDataSet2()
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
