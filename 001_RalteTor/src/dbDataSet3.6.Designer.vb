Partial Public Class dbDataSet3
    Inherits Global.System.Data.DataSet
    
    Partial Public Class einstellungenDataTable
        Inherits Global.System.Data.TypedTableBase(Of einstellungenRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnfirma As Global.System.Data.DataColumn
        
        Private columnnachname As Global.System.Data.DataColumn
        
        Private columnvorname As Global.System.Data.DataColumn
        
        Private columnstrasse As Global.System.Data.DataColumn
        
        Private columnhausnummer As Global.System.Data.DataColumn
        
        Private columnplz As Global.System.Data.DataColumn
        
        Private columnstadt As Global.System.Data.DataColumn
        
        Private columnland As Global.System.Data.DataColumn
        
        Private columnansprechpartner As Global.System.Data.DataColumn
        
        Private columnustid As Global.System.Data.DataColumn
        
        Private columnsteuernummer As Global.System.Data.DataColumn
        
        Private columnbank As Global.System.Data.DataColumn
        
        Private columnblz As Global.System.Data.DataColumn
        
        Private columnkontonummer As Global.System.Data.DataColumn
        
        Private columntelefon As Global.System.Data.DataColumn
        
        Private columnfax As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columninternet As Global.System.Data.DataColumn
        
        Private columnlogo As Global.System.Data.DataColumn
        
        Private columnkdnrstart As Global.System.Data.DataColumn
        
        Private columnrgnrstart As Global.System.Data.DataColumn
        
        Private columngutschriftstart As Global.System.Data.DataColumn
        
        Private columnAngebotstart As Global.System.Data.DataColumn
        
        Private columnlieferscheinstart As Global.System.Data.DataColumn
        
        Private columnFeld1 As Global.System.Data.DataColumn
        
        Private columnabstand As Global.System.Data.DataColumn
        
        Private columnFeld2 As Global.System.Data.DataColumn
        
        Private columnauftragsbestaetigungsstart As Global.System.Data.DataColumn
        
        Private columngespendet As Global.System.Data.DataColumn
        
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
        
        Private columnbestellung As Global.System.Data.DataColumn
        
        Private columnkostenvoranschlag As Global.System.Data.DataColumn
        
        Private columnauftragspraefix As Global.System.Data.DataColumn
        
        Private columnfensterx As Global.System.Data.DataColumn
        
        Private columnfenstery As Global.System.Data.DataColumn
        
        Private columncomboboxauftragsart As Global.System.Data.DataColumn
        
        Private columndebug As Global.System.Data.DataColumn
        
        Private columnsmsbenutzer As Global.System.Data.DataColumn
        
        Private columnsmspasswort As Global.System.Data.DataColumn
        
        Private columnsmsnummer As Global.System.Data.DataColumn
        
        Private columnemailbenutzer As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property bestellungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbestellung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kostenvoranschlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkostenvoranschlag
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
        Public ReadOnly Property fensterxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfensterx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fensteryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfenstery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property comboboxauftragsartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomboboxauftragsart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property debugColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndebug
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property smsbenutzerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmsbenutzer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property smspasswortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmspasswort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property smsnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmsnummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emailbenutzerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailbenutzer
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As einstellungenRow
            Get
                Return CType(Me.Rows(index),einstellungenRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event einstellungenRowChanging As einstellungenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event einstellungenRowChanged As einstellungenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event einstellungenRowDeleting As einstellungenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event einstellungenRowDeleted As einstellungenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddeinstellungenRow(ByVal row As einstellungenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddeinstellungenRow( _
                    ByVal ID As String,  _
                    ByVal firma As String,  _
                    ByVal nachname As String,  _
                    ByVal vorname As String,  _
                    ByVal strasse As String,  _
                    ByVal hausnummer As String,  _
                    ByVal plz As String,  _
                    ByVal stadt As String,  _
                    ByVal land As String,  _
                    ByVal ansprechpartner As String,  _
                    ByVal ustid As String,  _
                    ByVal steuernummer As String,  _
                    ByVal bank As String,  _
                    ByVal blz As String,  _
                    ByVal kontonummer As String,  _
                    ByVal telefon As String,  _
                    ByVal fax As String,  _
                    ByVal email As String,  _
                    ByVal internet As String,  _
                    ByVal logo As String,  _
                    ByVal kdnrstart As String,  _
                    ByVal rgnrstart As String,  _
                    ByVal gutschriftstart As String,  _
                    ByVal Angebotstart As String,  _
                    ByVal lieferscheinstart As String,  _
                    ByVal Feld1 As String,  _
                    ByVal abstand As String,  _
                    ByVal Feld2 As String,  _
                    ByVal auftragsbestaetigungsstart As String,  _
                    ByVal gespendet As String,  _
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
                    ByVal bestellung As String,  _
                    ByVal kostenvoranschlag As String,  _
                    ByVal auftragspraefix As String,  _
                    ByVal fensterx As String,  _
                    ByVal fenstery As String,  _
                    ByVal comboboxauftragsart As String,  _
                    ByVal debug As String,  _
                    ByVal smsbenutzer As String,  _
                    ByVal smspasswort As String,  _
                    ByVal smsnummer As String,  _
                    ByVal emailbenutzer As String,  _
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
                    ByVal bemerkung As String) As einstellungenRow
            Dim einstellungenRowTemp As einstellungenRow = CType(Me.NewRow,einstellungenRow)
            Dim columnValuesArray() As Object = New Object() {ID, firma, nachname, vorname, strasse, hausnummer, plz, stadt, land, ansprechpartner, ustid, steuernummer, bank, blz, kontonummer, telefon, fax, email, internet, logo, kdnrstart, rgnrstart, gutschriftstart, Angebotstart, lieferscheinstart, Feld1, abstand, Feld2, auftragsbestaetigungsstart, gespendet, a, b, c, d, e, f, g, h, i, j, k, l, m, n, o, p, q, r, s, t, u, v, w, x, y, z, bestellung, kostenvoranschlag, auftragspraefix, fensterx, fenstery, comboboxauftragsart, debug, smsbenutzer, smspasswort, smsnummer, emailbenutzer, namezwei, namedrei, anrede, telefonzwei, handy, handyzwei, faxzwei, emailzwei, geburtstag, nation, kreditrahmen, baustelle, bemerkung}
            einstellungenRowTemp.ItemArray = columnValuesArray
            Me.Rows.Add(einstellungenRowTemp)
            Return einstellungenRowTemp
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As einstellungenDataTable = CType(MyBase.Clone,einstellungenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New einstellungenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnfirma = MyBase.Columns("firma")
            Me.columnnachname = MyBase.Columns("nachname")
            Me.columnvorname = MyBase.Columns("vorname")
            Me.columnstrasse = MyBase.Columns("strasse")
            Me.columnhausnummer = MyBase.Columns("hausnummer")
            Me.columnplz = MyBase.Columns("plz")
            Me.columnstadt = MyBase.Columns("stadt")
            Me.columnland = MyBase.Columns("land")
            Me.columnansprechpartner = MyBase.Columns("ansprechpartner")
            Me.columnustid = MyBase.Columns("ustid")
            Me.columnsteuernummer = MyBase.Columns("steuernummer")
            Me.columnbank = MyBase.Columns("bank")
            Me.columnblz = MyBase.Columns("blz")
            Me.columnkontonummer = MyBase.Columns("kontonummer")
            Me.columntelefon = MyBase.Columns("telefon")
            Me.columnfax = MyBase.Columns("fax")
            Me.columnemail = MyBase.Columns("email")
            Me.columninternet = MyBase.Columns("internet")
            Me.columnlogo = MyBase.Columns("logo")
            Me.columnkdnrstart = MyBase.Columns("kdnrstart")
            Me.columnrgnrstart = MyBase.Columns("rgnrstart")
            Me.columngutschriftstart = MyBase.Columns("gutschriftstart")
            Me.columnAngebotstart = MyBase.Columns("Angebotstart")
            Me.columnlieferscheinstart = MyBase.Columns("lieferscheinstart")
            Me.columnFeld1 = MyBase.Columns("Feld1")
            Me.columnabstand = MyBase.Columns("abstand")
            Me.columnFeld2 = MyBase.Columns("Feld2")
            Me.columnauftragsbestaetigungsstart = MyBase.Columns("auftragsbestaetigungsstart")
            Me.columngespendet = MyBase.Columns("gespendet")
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
            Me.columnbestellung = MyBase.Columns("bestellung")
            Me.columnkostenvoranschlag = MyBase.Columns("kostenvoranschlag")
            Me.columnauftragspraefix = MyBase.Columns("auftragspraefix")
            Me.columnfensterx = MyBase.Columns("fensterx")
            Me.columnfenstery = MyBase.Columns("fenstery")
            Me.columncomboboxauftragsart = MyBase.Columns("comboboxauftragsart")
            Me.columndebug = MyBase.Columns("debug")
            Me.columnsmsbenutzer = MyBase.Columns("smsbenutzer")
            Me.columnsmspasswort = MyBase.Columns("smspasswort")
            Me.columnsmsnummer = MyBase.Columns("smsnummer")
            Me.columnemailbenutzer = MyBase.Columns("emailbenutzer")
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
