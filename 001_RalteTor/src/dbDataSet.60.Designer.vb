Option Strict Off
Option Explicit On

Partial Public Class dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class einstellungen2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property w() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.wColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte w in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.wColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property x() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.xColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte x in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property y() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.yColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte y in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property z() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.zColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte z in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.zColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bestellung() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.bestellungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte bestellung in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.bestellungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kostenvoranschlag() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.kostenvoranschlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kostenvoranschlag in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.kostenvoranschlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property auftragspraefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.auftragspraefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte auftragspraefix in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.auftragspraefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fensterx() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.fensterxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte fensterx in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.fensterxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fenstery() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.fensteryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte fenstery in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.fensteryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property comboboxauftragsart() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.comboboxauftragsartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte comboboxauftragsart in Tabelle einstellungen2 ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.comboboxauftragsartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property debug() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.debugColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte debug in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.debugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property smsbenutzer() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.smsbenutzerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte smsbenutzer in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.smsbenutzerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property smspasswort() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.smspasswortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte smspasswort in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.smspasswortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property smsnummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.smsnummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte smsnummer in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.smsnummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property emailbenutzer() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.emailbenutzerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte emailbenutzer in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.emailbenutzerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property namezwei() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.namezweiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte namezwei in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.namezweiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property namedrei() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.namedreiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte namedrei in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.namedreiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property anrede() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.anredeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte anrede in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.anredeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property telefonzwei() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.telefonzweiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte telefonzwei in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.telefonzweiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property handy() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.handyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte handy in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.handyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property handyzwei() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.handyzweiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte handyzwei in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.handyzweiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property faxzwei() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.faxzweiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte faxzwei in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.faxzweiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property emailzwei() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.emailzweiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte emailzwei in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.emailzweiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property geburtstag() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.geburtstagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte geburtstag in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.geburtstagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nation() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.nationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte nation in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.nationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kreditrahmen() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.kreditrahmenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kreditrahmen in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.kreditrahmenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property baustelle() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.baustelleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte baustelle in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.baustelleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.bemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte bemerkung in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.bemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agb() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.agbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte agb in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.agbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property reparatur() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.reparaturColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte reparatur in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.reparaturColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mahnungstart() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.mahnungstartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mahnungstart in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.mahnungstartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kurzbezeichnung() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.kurzbezeichnungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kurzbezeichnung in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.kurzbezeichnungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property reparaturstart() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.reparaturstartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte reparaturstart in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.reparaturstartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property waehrung() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.waehrungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte waehrung in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.waehrungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property steuersatz1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.steuersatz1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte steuersatz1 in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.steuersatz1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property steuersatz2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.steuersatz2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte steuersatz2 in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.steuersatz2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property steuersatz3() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.steuersatz3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte steuersatz3 in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.steuersatz3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
