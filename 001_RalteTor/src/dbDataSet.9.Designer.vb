Option Strict Off
Option Explicit On

Partial Public Class dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class kunden1DataTable
        Inherits Global.System.Data.TypedTableBase(Of kunden1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property iColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnr
            End Get
        End Property
        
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
        Public ReadOnly Property namezweiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnamezwei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property namedreiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnamedrei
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
        Public ReadOnly Property telefonzweiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelefonzwei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property handyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhandy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property handyzweiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhandyzwei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property faxzweiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfaxzwei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emailzweiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailzwei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property geburtstagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngeburtstag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kreditrahmenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkreditrahmen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property baustelleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbaustelle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbemerkung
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As kunden1Row
            Get
                Return CType(Me.Rows(index),kunden1Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addkunden1Row(ByVal row As kunden1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addkunden1Row( _
                    ByVal Kundennummer As String,  _
                    ByVal Firma As String,  _
                    ByVal Nachname As String,  _
                    ByVal Vorname As String,  _
                    ByVal Strasse As String,  _
                    ByVal Hausnummer As String,  _
                    ByVal PLZ As String,  _
                    ByVal Stadt As String,  _
                    ByVal Land As String,  _
                    ByVal Zusatz As String,  _
                    ByVal Telefon As String,  _
                    ByVal Fax As String,  _
                    ByVal eMail As String,  _
                    ByVal Internet As String,  _
                    ByVal LAStrasse As String,  _
                    ByVal LAHausnummer As String,  _
                    ByVal LAPLZ As String,  _
                    ByVal LAStadt As String,  _
                    ByVal LALand As String,  _
                    ByVal LAZusatz As String,  _
                    ByVal Preisgruppe As String,  _
                    ByVal Rabatt As String,  _
                    ByVal Zahlungsbedingungen As String,  _
                    ByVal Sonstiges As String,  _
                    ByVal letzterAuftrag As Date,  _
                    ByVal angelegt As Date,  _
                    ByVal Bank As String,  _
                    ByVal BLZ As String,  _
                    ByVal Kontonummer As String,  _
                    ByVal skonto As String,  _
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
                    ByVal namezwei As String,  _
                    ByVal namedrei As String,  _
                    ByVal anrede As String,  _
                    ByVal telefonzwei As String,  _
                    ByVal handy As String,  _
                    ByVal handyzwei As String,  _
                    ByVal faxzwei As String,  _
                    ByVal emailzwei As String,  _
                    ByVal geburtstag As String,  _
                    ByVal nation As String,  _
                    ByVal kreditrahmen As String,  _
                    ByVal baustelle As String,  _
                    ByVal bemerkung As String) As kunden1Row
            Dim row1 As kunden1Row = CType(Me.NewRow,kunden1Row)
            Dim columnValuesArray() As Object = New Object() {Kundennummer, Firma, Nachname, Vorname, Strasse, Hausnummer, PLZ, Stadt, Land, Zusatz, Telefon, Fax, eMail, Internet, LAStrasse, LAHausnummer, LAPLZ, LAStadt, LALand, LAZusatz, Preisgruppe, Rabatt, Zahlungsbedingungen, Sonstiges, letzterAuftrag, angelegt, Bank, BLZ, Kontonummer, skonto, Nothing, vat, a, b, c, d, e, f, g, h, i, j, k, l, m, n, o, p, q, r, s, t, u, v, w, x, y, z, namezwei, namedrei, anrede, telefonzwei, handy, handyzwei, faxzwei, emailzwei, geburtstag, nation, kreditrahmen, baustelle, bemerkung}
            row1.ItemArray = columnValuesArray
            Me.Rows.Add(row1)
            Return row1
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As kunden1DataTable = CType(MyBase.Clone,kunden1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New kunden1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKundennummer = MyBase.Columns("Kundennummer")
            Me.columnFirma = MyBase.Columns("Firma")
            Me.columnNachname = MyBase.Columns("Nachname")
            Me.columnVorname = MyBase.Columns("Vorname")
            Me.columnStrasse = MyBase.Columns("Strasse")
            Me.columnHausnummer = MyBase.Columns("Hausnummer")
            Me.columnPLZ = MyBase.Columns("PLZ")
            Me.columnStadt = MyBase.Columns("Stadt")
            Me.columnLand = MyBase.Columns("Land")
            Me.columnZusatz = MyBase.Columns("Zusatz")
            Me.columnTelefon = MyBase.Columns("Telefon")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columneMail = MyBase.Columns("eMail")
            Me.columnInternet = MyBase.Columns("Internet")
            Me.columnLAStrasse = MyBase.Columns("LAStrasse")
            Me.columnLAHausnummer = MyBase.Columns("LAHausnummer")
            Me.columnLAPLZ = MyBase.Columns("LAPLZ")
            Me.columnLAStadt = MyBase.Columns("LAStadt")
            Me.columnLALand = MyBase.Columns("LALand")
            Me.columnLAZusatz = MyBase.Columns("LAZusatz")
            Me.columnPreisgruppe = MyBase.Columns("Preisgruppe")
            Me.columnRabatt = MyBase.Columns("Rabatt")
            Me.columnZahlungsbedingungen = MyBase.Columns("Zahlungsbedingungen")
            Me.columnSonstiges = MyBase.Columns("Sonstiges")
            Me.columnletzterAuftrag = MyBase.Columns("letzterAuftrag")
            Me.columnangelegt = MyBase.Columns("angelegt")
            Me.columnBank = MyBase.Columns("Bank")
            Me.columnBLZ = MyBase.Columns("BLZ")
            Me.columnKontonummer = MyBase.Columns("Kontonummer")
            Me.columnskonto = MyBase.Columns("skonto")
            Me.columnID = MyBase.Columns("ID")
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
            Me.columnnamezwei = MyBase.Columns("namezwei")
            Me.columnnamedrei = MyBase.Columns("namedrei")
            Me.columnanrede = MyBase.Columns("anrede")
            Me.columntelefonzwei = MyBase.Columns("telefonzwei")
            Me.columnhandy = MyBase.Columns("handy")
            Me.columnhandyzwei = MyBase.Columns("handyzwei")
            Me.columnfaxzwei = MyBase.Columns("faxzwei")
            Me.columnemailzwei = MyBase.Columns("emailzwei")
            Me.columngeburtstag = MyBase.Columns("geburtstag")
            Me.columnnation = MyBase.Columns("nation")
            Me.columnkreditrahmen = MyBase.Columns("kreditrahmen")
            Me.columnbaustelle = MyBase.Columns("baustelle")
            Me.columnbemerkung = MyBase.Columns("bemerkung")
        End Sub
        
    End Class
    
End Class
