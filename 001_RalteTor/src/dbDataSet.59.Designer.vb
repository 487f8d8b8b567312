Option Strict Off
Option Explicit On

Partial Public Class dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class einstellungen2Row
        Inherits Global.System.Data.DataRow
        
        Private tableeinstellungen2 As einstellungen2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kontonummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.kontonummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kontonummer in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.kontonummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property telefon() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.telefonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte telefon in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.telefonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte fax in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte email in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property internet() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.internetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte internet in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.internetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property logo() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.logoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte logo in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.logoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kdnrstart() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.kdnrstartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kdnrstart in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.kdnrstartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rgnrstart() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.rgnrstartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte rgnrstart in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.rgnrstartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gutschriftstart() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.gutschriftstartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gutschriftstart in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.gutschriftstartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Angebotstart() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.AngebotstartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Angebotstart in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.AngebotstartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lieferscheinstart() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.lieferscheinstartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lieferscheinstart in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.lieferscheinstartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feld1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.Feld1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Feld1 in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.Feld1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property abstand() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.abstandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte abstand in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.abstandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feld2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.Feld2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Feld2 in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.Feld2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property auftragsbestaetigungsstart() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.auftragsbestaetigungsstartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte auftragsbestaetigungsstart in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.auftragsbestaetigungsstartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gespendet() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.gespendetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gespendet in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.gespendetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property a() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.aColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte a in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property b() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.bColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte b in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte c in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property d() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.dColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte d in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property e() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.eColumn),String)
                Catch ex As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte e in Tabelle einstellungen2 ist DBNull.", ex)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.eColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property f() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.fColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte f in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.fColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property g() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.gColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte g in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.gColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property h() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.hColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte h in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.hColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property i() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.iColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte i in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property j() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.jColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte j in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.jColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property k() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.kColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte k in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.kColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property l() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.lColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte l in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.lColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte m in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte n in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property o() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.oColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte o in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.pColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte p in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property q() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.qColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte q in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.qColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property r() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.rColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte r in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte s in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.tColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte t in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.tColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property u() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.uColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte u in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.uColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property v() As String
            Get
                Try 
                    Return CType(Me(Me.tableeinstellungen2.vColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte v in Tabelle einstellungen2 ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableeinstellungen2.vColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
