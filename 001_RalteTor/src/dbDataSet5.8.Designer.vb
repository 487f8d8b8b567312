Partial Public Class dbDataSet5
    Inherits Global.System.Data.DataSet
    
    Partial Public Class einstellungenDataTable
        Inherits Global.System.Data.TypedTableBase(Of einstellungenRow)
        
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
            Me.columnagb = MyBase.Columns("agb")
            Me.columnreparatur = MyBase.Columns("reparatur")
            Me.columnmahnungstart = MyBase.Columns("mahnungstart")
            Me.columnkurzbezeichnung = MyBase.Columns("kurzbezeichnung")
            Me.columnreparaturstart = MyBase.Columns("reparaturstart")
            Me.columnwaehrung = MyBase.Columns("waehrung")
            Me.columnsteuersatz1 = MyBase.Columns("steuersatz1")
            Me.columnsteuersatz2 = MyBase.Columns("steuersatz2")
            Me.columnsteuersatz3 = MyBase.Columns("steuersatz3")
            Me.columnlandesformat = MyBase.Columns("landesformat")
            Me.columnsqlauswahl = MyBase.Columns("sqlauswahl")
            Me.columnsqlserver = MyBase.Columns("sqlserver")
            Me.columnsqluid = MyBase.Columns("sqluid")
            Me.columnsqlpasswort = MyBase.Columns("sqlpasswort")
            Me.columnsqlport = MyBase.Columns("sqlport")
            Me.columnsqlsslmode = MyBase.Columns("sqlsslmode")
            Me.columnsqldb = MyBase.Columns("sqldb")
            Me.columnsqlprotocol = MyBase.Columns("sqlprotocol")
            Me.columnsqltimeout = MyBase.Columns("sqltimeout")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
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
            Me.columnstadt = New Global.System.Data.DataColumn("stadt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstadt)
            Me.columnland = New Global.System.Data.DataColumn("land", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnland)
            Me.columnansprechpartner = New Global.System.Data.DataColumn("ansprechpartner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnansprechpartner)
            Me.columnustid = New Global.System.Data.DataColumn("ustid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnustid)
            Me.columnsteuernummer = New Global.System.Data.DataColumn("steuernummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsteuernummer)
            Me.columnbank = New Global.System.Data.DataColumn("bank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbank)
            Me.columnblz = New Global.System.Data.DataColumn("blz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblz)
            Me.columnkontonummer = New Global.System.Data.DataColumn("kontonummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkontonummer)
            Me.columntelefon = New Global.System.Data.DataColumn("telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelefon)
            Me.columnfax = New Global.System.Data.DataColumn("fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfax)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columninternet = New Global.System.Data.DataColumn("internet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninternet)
            Me.columnlogo = New Global.System.Data.DataColumn("logo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlogo)
            Me.columnkdnrstart = New Global.System.Data.DataColumn("kdnrstart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkdnrstart)
            Me.columnrgnrstart = New Global.System.Data.DataColumn("rgnrstart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrgnrstart)
            Me.columngutschriftstart = New Global.System.Data.DataColumn("gutschriftstart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngutschriftstart)
            Me.columnAngebotstart = New Global.System.Data.DataColumn("Angebotstart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAngebotstart)
            Me.columnlieferscheinstart = New Global.System.Data.DataColumn("lieferscheinstart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlieferscheinstart)
            Me.columnFeld1 = New Global.System.Data.DataColumn("Feld1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld1)
            Me.columnabstand = New Global.System.Data.DataColumn("abstand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabstand)
            Me.columnFeld2 = New Global.System.Data.DataColumn("Feld2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeld2)
            Me.columnauftragsbestaetigungsstart = New Global.System.Data.DataColumn("auftragsbestaetigungsstart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauftragsbestaetigungsstart)
            Me.columngespendet = New Global.System.Data.DataColumn("gespendet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngespendet)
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
            Me.columnbestellung = New Global.System.Data.DataColumn("bestellung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbestellung)
            Me.columnkostenvoranschlag = New Global.System.Data.DataColumn("kostenvoranschlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkostenvoranschlag)
            Me.columnauftragspraefix = New Global.System.Data.DataColumn("auftragspraefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauftragspraefix)
            Me.columnfensterx = New Global.System.Data.DataColumn("fensterx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfensterx)
            Me.columnfenstery = New Global.System.Data.DataColumn("fenstery", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfenstery)
            Me.columncomboboxauftragsart = New Global.System.Data.DataColumn("comboboxauftragsart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomboboxauftragsart)
            Me.columndebug = New Global.System.Data.DataColumn("debug", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndebug)
            Me.columnsmsbenutzer = New Global.System.Data.DataColumn("smsbenutzer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmsbenutzer)
            Me.columnsmspasswort = New Global.System.Data.DataColumn("smspasswort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmspasswort)
            Me.columnsmsnummer = New Global.System.Data.DataColumn("smsnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmsnummer)
            Me.columnemailbenutzer = New Global.System.Data.DataColumn("emailbenutzer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemailbenutzer)
            Me.columnnamezwei = New Global.System.Data.DataColumn("namezwei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnamezwei)
            Me.columnnamedrei = New Global.System.Data.DataColumn("namedrei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnamedrei)
            Me.columnanrede = New Global.System.Data.DataColumn("anrede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanrede)
            Me.columntelefonzwei = New Global.System.Data.DataColumn("telefonzwei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelefonzwei)
            Me.columnhandy = New Global.System.Data.DataColumn("handy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhandy)
            Me.columnhandyzwei = New Global.System.Data.DataColumn("handyzwei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhandyzwei)
            Me.columnfaxzwei = New Global.System.Data.DataColumn("faxzwei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfaxzwei)
            Me.columnemailzwei = New Global.System.Data.DataColumn("emailzwei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemailzwei)
            Me.columngeburtstag = New Global.System.Data.DataColumn("geburtstag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngeburtstag)
            Me.columnnation = New Global.System.Data.DataColumn("nation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnation)
            Me.columnkreditrahmen = New Global.System.Data.DataColumn("kreditrahmen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkreditrahmen)
            Me.columnbaustelle = New Global.System.Data.DataColumn("baustelle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbaustelle)
            Me.columnbemerkung = New Global.System.Data.DataColumn("bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbemerkung)
            Me.columnagb = New Global.System.Data.DataColumn("agb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagb)
            Me.columnreparatur = New Global.System.Data.DataColumn("reparatur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreparatur)
            Me.columnmahnungstart = New Global.System.Data.DataColumn("mahnungstart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmahnungstart)
            Me.columnkurzbezeichnung = New Global.System.Data.DataColumn("kurzbezeichnung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkurzbezeichnung)
            Me.columnreparaturstart = New Global.System.Data.DataColumn("reparaturstart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreparaturstart)
            Me.columnwaehrung = New Global.System.Data.DataColumn("waehrung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwaehrung)
            Me.columnsteuersatz1 = New Global.System.Data.DataColumn("steuersatz1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsteuersatz1)
            Me.columnsteuersatz2 = New Global.System.Data.DataColumn("steuersatz2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsteuersatz2)
            Me.columnsteuersatz3 = New Global.System.Data.DataColumn("steuersatz3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsteuersatz3)
            Me.columnlandesformat = New Global.System.Data.DataColumn("landesformat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlandesformat)
            Me.columnsqlauswahl = New Global.System.Data.DataColumn("sqlauswahl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsqlauswahl)
            Me.columnsqlserver = New Global.System.Data.DataColumn("sqlserver", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsqlserver)
            Me.columnsqluid = New Global.System.Data.DataColumn("sqluid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsqluid)
            Me.columnsqlpasswort = New Global.System.Data.DataColumn("sqlpasswort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsqlpasswort)
            Me.columnsqlport = New Global.System.Data.DataColumn("sqlport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsqlport)
            Me.columnsqlsslmode = New Global.System.Data.DataColumn("sqlsslmode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsqlsslmode)
            Me.columnsqldb = New Global.System.Data.DataColumn("sqldb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsqldb)
            Me.columnsqlprotocol = New Global.System.Data.DataColumn("sqlprotocol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsqlprotocol)
            Me.columnsqltimeout = New Global.System.Data.DataColumn("sqltimeout", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsqltimeout)
            Me.columnID.MaxLength = 4000
            Me.columnfirma.MaxLength = 4000
            Me.columnnachname.MaxLength = 4000
            Me.columnvorname.MaxLength = 4000
            Me.columnstrasse.MaxLength = 4000
            Me.columnhausnummer.MaxLength = 4000
            Me.columnplz.MaxLength = 4000
            Me.columnstadt.MaxLength = 4000
            Me.columnland.MaxLength = 4000
            Me.columnansprechpartner.MaxLength = 4000
            Me.columnustid.MaxLength = 4000
            Me.columnsteuernummer.MaxLength = 4000
            Me.columnbank.MaxLength = 4000
            Me.columnblz.MaxLength = 4000
            Me.columnkontonummer.MaxLength = 4000
            Me.columntelefon.MaxLength = 4000
            Me.columnfax.MaxLength = 4000
            Me.columnemail.MaxLength = 4000
            Me.columninternet.MaxLength = 4000
            Me.columnlogo.MaxLength = 4000
            Me.columnkdnrstart.MaxLength = 4000
            Me.columnrgnrstart.MaxLength = 4000
            Me.columngutschriftstart.MaxLength = 4000
            Me.columnAngebotstart.MaxLength = 4000
            Me.columnlieferscheinstart.MaxLength = 4000
            Me.columnFeld1.MaxLength = 4000
            Me.columnabstand.MaxLength = 4000
            Me.columnFeld2.MaxLength = 4000
            Me.columnauftragsbestaetigungsstart.MaxLength = 4000
            Me.columngespendet.MaxLength = 100
            Me.columna.MaxLength = 100
            Me.columnb.MaxLength = 100
            Me.columnc.MaxLength = 100
            Me.columnd.MaxLength = 100
            Me.columne.MaxLength = 100
            Me.columnf.MaxLength = 100
            Me.columng.MaxLength = 100
            Me.columnh.MaxLength = 100
            Me.columni.MaxLength = 100
            Me.columnj.MaxLength = 100
            Me.columnk.MaxLength = 100
            Me.columnl.MaxLength = 100
            Me.columnm.MaxLength = 100
            Me.columnn.MaxLength = 100
            Me.columno.MaxLength = 100
            Me.columnp.MaxLength = 100
            Me.columnq.MaxLength = 100
            Me.columnr.MaxLength = 100
            Me._columns.MaxLength = 100
            Me.columnt.MaxLength = 100
            Me.columnu.MaxLength = 100
            Me.columnv.MaxLength = 100
            Me.columnw.MaxLength = 100
            Me.columnx.MaxLength = 100
            Me.columny.MaxLength = 100
            Me.columnz.MaxLength = 100
            Me.columnbestellung.MaxLength = 4000
            Me.columnkostenvoranschlag.MaxLength = 4000
            Me.columnauftragspraefix.MaxLength = 4000
            Me.columnfensterx.MaxLength = 4000
            Me.columnfenstery.MaxLength = 4000
            Me.columncomboboxauftragsart.MaxLength = 4000
            Me.columndebug.MaxLength = 4000
            Me.columnsmsbenutzer.MaxLength = 4000
            Me.columnsmspasswort.MaxLength = 4000
            Me.columnsmsnummer.MaxLength = 4000
            Me.columnemailbenutzer.MaxLength = 4000
            Me.columnnamezwei.MaxLength = 4000
            Me.columnnamedrei.MaxLength = 4000
            Me.columnanrede.MaxLength = 4000
            Me.columntelefonzwei.MaxLength = 4000
            Me.columnhandy.MaxLength = 4000
            Me.columnhandyzwei.MaxLength = 4000
            Me.columnfaxzwei.MaxLength = 4000
            Me.columnemailzwei.MaxLength = 4000
            Me.columngeburtstag.MaxLength = 4000
            Me.columnnation.MaxLength = 4000
            Me.columnkreditrahmen.MaxLength = 4000
            Me.columnbaustelle.MaxLength = 4000
            Me.columnbemerkung.MaxLength = 4000
            Me.columnagb.MaxLength = 4000
            Me.columnreparatur.MaxLength = 4000
            Me.columnmahnungstart.MaxLength = 4000
            Me.columnkurzbezeichnung.MaxLength = 4000
            Me.columnreparaturstart.MaxLength = 4000
            Me.columnwaehrung.MaxLength = 4000
            Me.columnsteuersatz1.MaxLength = 4000
            Me.columnsteuersatz2.MaxLength = 4000
            Me.columnsteuersatz3.MaxLength = 4000
            Me.columnlandesformat.MaxLength = 4000
            Me.columnsqlauswahl.MaxLength = 4000
            Me.columnsqlserver.MaxLength = 4000
            Me.columnsqluid.MaxLength = 4000
            Me.columnsqlpasswort.MaxLength = 4000
            Me.columnsqlport.MaxLength = 4000
            Me.columnsqlsslmode.MaxLength = 4000
            Me.columnsqldb.MaxLength = 4000
            Me.columnsqlprotocol.MaxLength = 4000
            Me.columnsqltimeout.MaxLength = 4000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NeweinstellungenRow() As einstellungenRow
            Return CType(Me.NewRow,einstellungenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New einstellungenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(einstellungenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.einstellungenRowChangedEvent) Is Nothing) Then
                RaiseEvent einstellungenRowChanged(Me, New einstellungenRowChangeEvent(CType(e.Row,einstellungenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.einstellungenRowChangingEvent) Is Nothing) Then
                RaiseEvent einstellungenRowChanging(Me, New einstellungenRowChangeEvent(CType(e.Row,einstellungenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.einstellungenRowDeletedEvent) Is Nothing) Then
                RaiseEvent einstellungenRowDeleted(Me, New einstellungenRowChangeEvent(CType(e.Row,einstellungenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.einstellungenRowDeletingEvent) Is Nothing) Then
                RaiseEvent einstellungenRowDeleting(Me, New einstellungenRowChangeEvent(CType(e.Row,einstellungenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveeinstellungenRow(ByVal row As einstellungenRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
