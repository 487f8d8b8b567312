Option Strict Off
Option Explicit On

Partial Public Class dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class einstellungen1Row
        Inherits Global.System.Data.DataRow
        
        Private tableeinstellungen1 As einstellungen1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property blz() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.blzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte blz in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.blzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kontonummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.kontonummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kontonummer in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.kontonummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property telefon() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.telefonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte telefon in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.telefonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte fax in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte email in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property internet() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.internetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte internet in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.internetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property logo() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.logoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte logo in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.logoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kdnrstart() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.kdnrstartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kdnrstart in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.kdnrstartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rgnrstart() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.rgnrstartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte rgnrstart in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.rgnrstartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gutschriftstart() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.gutschriftstartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gutschriftstart in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.gutschriftstartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Angebotstart() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.AngebotstartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Angebotstart in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.AngebotstartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lieferscheinstart() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.lieferscheinstartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lieferscheinstart in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.lieferscheinstartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feld1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.Feld1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Feld1 in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.Feld1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property abstand() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.abstandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte abstand in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.abstandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feld2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.Feld2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Feld2 in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.Feld2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property auftragsbestaetigungsstart() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.auftragsbestaetigungsstartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte auftragsbestaetigungsstart in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.auftragsbestaetigungsstartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gespendet() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.gespendetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gespendet in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.gespendetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property a() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.aColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte a in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property b() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.bColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte b in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte c in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property d() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.dColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte d in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property e() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.eColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte e in Tabelle einstellungen1 ist DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.eColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property f() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.fColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte f in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.fColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property g() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.gColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte g in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.gColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property h() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.hColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte h in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.hColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.iColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte i in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property j() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.jColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte j in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.jColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property k() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.kColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte k in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.kColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property l() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.lColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte l in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.lColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte m in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte n in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property o() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.oColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte o in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.pColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property q() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.qColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte q in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.qColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property r() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.rColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte r in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte s in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.tColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte t in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.tColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property u() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen1.uColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte u in Tabelle einstellungen1 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen1.uColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
