Option Strict Off
Option Explicit On

Partial Public Class dbDataSet5
    Inherits Global.System.Data.DataSet
    
    Partial Public Class einstellungenRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fenstery() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.fensteryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte fenstery in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.fensteryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property comboboxauftragsart() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.comboboxauftragsartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte comboboxauftragsart in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.comboboxauftragsartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property debug() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.debugColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte debug in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.debugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property smsbenutzer() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.smsbenutzerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte smsbenutzer in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.smsbenutzerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property smspasswort() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.smspasswortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte smspasswort in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.smspasswortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property smsnummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.smsnummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte smsnummer in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.smsnummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property emailbenutzer() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.emailbenutzerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte emailbenutzer in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.emailbenutzerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property namezwei() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.namezweiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte namezwei in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.namezweiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property namedrei() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.namedreiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte namedrei in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.namedreiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property anrede() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.anredeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte anrede in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.anredeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property telefonzwei() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.telefonzweiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte telefonzwei in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.telefonzweiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property handy() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.handyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte handy in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.handyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property handyzwei() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.handyzweiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte handyzwei in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.handyzweiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property faxzwei() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.faxzweiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte faxzwei in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.faxzweiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property emailzwei() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.emailzweiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte emailzwei in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.emailzweiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property geburtstag() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.geburtstagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte geburtstag in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.geburtstagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nation() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.nationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte nation in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.nationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kreditrahmen() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.kreditrahmenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kreditrahmen in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.kreditrahmenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property baustelle() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.baustelleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte baustelle in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.baustelleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.bemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte bemerkung in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.bemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agb() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.agbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte agb in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.agbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property reparatur() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.reparaturColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte reparatur in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.reparaturColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mahnungstart() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.mahnungstartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte mahnungstart in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.mahnungstartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kurzbezeichnung() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.kurzbezeichnungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kurzbezeichnung in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.kurzbezeichnungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property reparaturstart() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.reparaturstartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte reparaturstart in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.reparaturstartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property waehrung() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.waehrungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte waehrung in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.waehrungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property steuersatz1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.steuersatz1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte steuersatz1 in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.steuersatz1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property steuersatz2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.steuersatz2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte steuersatz2 in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.steuersatz2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property steuersatz3() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.steuersatz3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte steuersatz3 in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.steuersatz3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property landesformat() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.landesformatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte landesformat in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.landesformatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sqlauswahl() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.sqlauswahlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sqlauswahl in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.sqlauswahlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sqlserver() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.sqlserverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sqlserver in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.sqlserverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sqluid() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.sqluidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sqluid in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.sqluidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sqlpasswort() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.sqlpasswortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sqlpasswort in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.sqlpasswortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sqlport() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.sqlportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sqlport in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.sqlportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sqlsslmode() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.sqlsslmodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sqlsslmode in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.sqlsslmodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sqldb() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.sqldbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sqldb in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.sqldbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sqlprotocol() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen.sqlprotocolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte sqlprotocol in Tabelle einstellungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen.sqlprotocolColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
