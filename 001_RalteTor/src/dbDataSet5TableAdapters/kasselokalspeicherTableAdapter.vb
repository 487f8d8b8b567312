' Loads, inserts, updates and deletes rows of the kasselokalspeicher table in a SQL Server Compact
' database, moving them between the database and the typed kasselokalspeicherDataTable of
' dbDataSet5. The connection, the adapter with its write commands, and the one-element SELECT
' command array are each built lazily on first access. The Connection and Transaction setters push
' their value onto every command already built, so all commands share one connection and
' transaction. Fill and GetData run the SELECT; the table, data set and row Update overloads let
' the adapter choose INSERT, UPDATE or DELETE per row, while Insert, Update and Delete with column
' arguments run one command directly.
Imports System.Data.SqlServerCe
Imports System.ComponentModel

Namespace dbDataSet5TableAdapters
    
    ''' <summary>
    ''' Inherits Component so instances can be placed on a designer surface; the attributes mark the
    ''' class and its Fill, GetData, Insert, Update and Delete methods as a data object for
    ''' data-binding tools.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class kasselokalspeicherTableAdapter
        Inherits Component
        
        ''' <summary>
        ''' Holds the table mapping and the DELETE, INSERT and UPDATE commands; its SelectCommand is
        ''' not set in InitAdapter but assigned from CommandCollection(0) at each Fill or GetData
        ''' call.
        ''' </summary>
        Private WithEvents _adapter As SqlCeDataAdapter
        
        ''' <summary>
        ''' One connection shared by every command; stays Nothing until Connection is first read or
        ''' set.
        ''' </summary>
        Private _connection As SqlCeConnection
        
        ''' <summary>
        ''' Stays Nothing unless the Transaction setter is called; nothing here creates or commits a
        ''' transaction.
        ''' </summary>
        Private _transaction As SqlCeTransaction
        
        ''' <summary>
        ''' Index 0 holds the SELECT used by Fill and GetData; built by InitCommandCollection.
        ''' </summary>
        Private _commandCollection() As SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Defaulting to True makes Fill empty the table first, so repeated calls replace its
            ' contents; when False, rows already in the table are kept and the selected rows are
            ' loaded on top of them.
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As SqlCeDataAdapter
            Get
                ' The first read builds the adapter, and InitAdapter reads Connection, so touching
                ' Adapter can create the connection as well.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As SqlCeConnection
            Get
                ' The connection is created from the application setting but not opened; the
                ' methods below open it only when they need it.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' _connection is stored before Adapter or CommandCollection is touched, so if
                ' either is built lazily here, its Init routine reads Connection and picks up this
                ' new value rather than creating one from settings.
                Me._connection = value
                ' Only the three write commands are repointed; the adapter's SelectCommand needs
                ' no update because Fill and GetData reassign it from CommandCollection(0), which
                ' the loop below repoints.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Walks every slot of the command array, skipping empty ones, so each query
                ' command uses the new connection.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As SqlCeTransaction
            Get
                ' No lazy creation here: the getter returns Nothing until a transaction has been
                ' set.
                Return Me._transaction
            End Get
            Set
                ' Enlists each query command and then each existing write command, so statements
                ' run by Fill, the Update overloads, Insert and Delete all join this transaction;
                ' setting Nothing detaches them all again.
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Adapter builds it if needed, so the adapter's write commands receive the
                ' transaction even if it is set before any data call.
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As SqlCeCommand()
            Get
                ' Built on first use; InitCommandCollection reads Connection, which may create the
                ' connection as a side effect.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            ' Builds a fresh adapter each time it runs, with the column mapping and the three
            ' write commands, each bound to the current Connection.
            Me._adapter = New SqlCeDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            ' "Table" is the default source name DbDataAdapter.Fill gives the first result set, so
            ' this mapping routes the SELECT's rows into the kasselokalspeicher DataTable, each
            ' column to the one of the same name.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "kasselokalspeicher"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("kassierer", "kassierer")
            tableMapping.ColumnMappings.Add("kasseauf", "kasseauf")
            tableMapping.ColumnMappings.Add("kasseaufdate", "kasseaufdate")
            tableMapping.ColumnMappings.Add("kassezu", "kassezu")
            tableMapping.ColumnMappings.Add("kassezudate", "kassezudate")
            tableMapping.ColumnMappings.Add("kassenbonnummer", "kassenbonnummer")
            tableMapping.ColumnMappings.Add("bondrucker", "bondrucker")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' The DELETE matches on id alone, so a row is removed whatever its other columns
            ' currently hold.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [kasselokalspeicher] WHERE (([id] = @Original_id))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            ' Bound to the Original version of id, so a row whose id was edited in memory is still
            ' found by the key it had when loaded.
            Me._adapter.DeleteCommand.Parameters.Add(New SqlCeParameter("@Original_id", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "id", System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.InsertCommand = New SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' id is not in the column list, so the inserted row gets whatever id the database
            ' assigns; the command has no follow-up SELECT, so that id is not read back into the
            ' DataRow.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [kasselokalspeicher] ([kassierer], [kasseauf], [kasseaufdate], [kass"& _ 
                "ezu], [kassezudate], [kassenbonnummer], [bondrucker]) VALUES (@kassierer, @kasse"& _ 
                "auf, @kasseaufdate, @kassezu, @kassezudate, @kassenbonnummer, @bondrucker)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            ' Parameters 0 to 6 follow the column order of the INSERT; Insert(...) fills them by
            ' index, so reordering them would send values into the wrong columns.
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@kassierer", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "kassierer", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@kasseauf", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "kasseauf", System.Data.DataRowVersion.Current, Nothing))
            ' The two date columns are DateTime parameters; the text columns are NVarChar with
            ' size 0, leaving the length to the value passed.
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@kasseaufdate", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "kasseaufdate", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@kassezu", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "kassezu", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@kassezudate", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "kassezudate", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@kassenbonnummer", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "kassenbonnummer", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New SqlCeParameter("@bondrucker", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "bondrucker", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand = New SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Every non-key column is overwritten, and the WHERE clause compares only the original
            ' id, so the stored values of the other columns never affect whether the row matches.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [kasselokalspeicher] SET [kassierer] = @kassierer, [kasseauf] = @kasseauf,"& _ 
                " [kasseaufdate] = @kasseaufdate, [kassezu] = @kassezu, [kassezudate] = @kassezuda"& _ 
                "te, [kassenbonnummer] = @kassenbonnummer, [bondrucker] = @bondrucker WHERE (([id]"& _ 
                " = @Original_id))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            ' The Current version supplies the new values, so edits made to a DataRow since
            ' loading are what get written.
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@kassierer", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "kassierer", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@kasseauf", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "kasseauf", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@kasseaufdate", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "kasseaufdate", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@kassezu", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "kassezu", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@kassezudate", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "kassezudate", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@kassenbonnummer", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "kassenbonnummer", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@bondrucker", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "bondrucker", System.Data.DataRowVersion.Current, Nothing))
            ' Original_id sits last at index 7, after the seven SET values; the column-argument
            ' Update fills it from its last argument.
            Me._adapter.UpdateCommand.Parameters.Add(New SqlCeParameter("@Original_id", System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "id", System.Data.DataRowVersion.Original, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New SqlCeConnection()
            ' The connection string comes from the dbConnectionString application setting;
            ' changing the database means changing that setting or assigning Connection.
            Me._connection.ConnectionString = Global.RalteTor.My.MySettings.Default.dbConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' Upper bound 0 gives an array of exactly one command, so index 0 is the only valid
            ' slot.
            Me._commandCollection = New SqlCeCommand(0) {}
            Me._commandCollection(0) = New SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' No WHERE clause, so Fill and GetData always load every row of the table.
            Me._commandCollection(0).CommandText = "SELECT [id], [kassierer], [kasseauf], [kasseaufdate], [kassezu], [kassezudate], ["& _ 
                "kassenbonnummer], [bondrucker] FROM [kasselokalspeicher]"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dbDataSet5.kasselokalspeicherDataTable) As Integer
            ' Reassigned on every call so the SELECT in use always carries the latest Connection
            ' and Transaction set through the properties.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' DbDataAdapter.Fill opens a closed connection itself and closes it again, so no
            ' open/close handling is needed here; the result is the number of rows added or
            ' refreshed, e.g. 12 for a 12-row table.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dbDataSet5.kasselokalspeicherDataTable
            ' ClearBeforeFill plays no part here, because the rows always go into a newly created
            ' table.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dbDataSet5.kasselokalspeicherDataTable = New dbDataSet5.kasselokalspeicherDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dbDataSet5.kasselokalspeicherDataTable) As Integer
            ' The adapter visits each changed row: Added rows run the INSERT, Modified the UPDATE,
            ' Deleted the DELETE, and Unchanged rows are skipped; with 2 added, 1 modified and 1
            ' deleted row, four statements run and 4 is returned if all succeed.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dbDataSet5) As Integer
            ' Only the data set's kasselokalspeicher table is written; other tables in the data
            ' set are left alone.
            Return Me.Adapter.Update(dataSet, "kasselokalspeicher")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array so it follows the same path as the
            ' row-array overload.
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            ' The rows are expected to have the kasselokalspeicher columns, since the write
            ' commands read their parameter values from those column names.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_id As Long) As Integer
            ' Sets the sole parameter directly, bypassing any DataRow, so the row is removed by
            ' key alone.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_id,Long)
            ' The state is captured before opening so the Finally block can restore it, leaving a
            ' connection the caller opened, for example for a transaction, open afterwards.
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' The And mask tests only the Open flag, so any state without that flag leads to an
            ' Open call.
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery returns the rows affected: 1 when a row with that id exists, 0
                ' when none does, which callers can use to detect a missing row.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Runs even when the command throws, so a connection this method opened is never
                ' left open; one that was already open stays open.
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal kassierer As String, ByVal kasseauf As String, ByVal kasseaufdate As System.Nullable(Of Date), ByVal kassezu As String, ByVal kassezudate As System.Nullable(Of Date), ByVal kassenbonnummer As String, ByVal bondrucker As String) As Integer
            ' Each Nothing string becomes DBNull so the column is stored as SQL NULL; the Nullable
            ' Date arguments below do the same when they have no value.
            If (kassierer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(kassierer,String)
            End If
            If (kasseauf Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(kasseauf,String)
            End If
            If (kasseaufdate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(kasseaufdate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (kassezu Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(kassezu,String)
            End If
            If (kassezudate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(kassezudate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (kassenbonnummer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(kassenbonnummer,String)
            End If
            If (bondrucker Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(bondrucker,String)
            End If
            ' Same open-if-needed and restore-afterwards pattern as Delete, so Insert can be
            ' called with the connection either open or closed.
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' Returns the rows affected by the INSERT, normally 1.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal kassierer As String, ByVal kasseauf As String, ByVal kasseaufdate As System.Nullable(Of Date), ByVal kassezu As String, ByVal kassezudate As System.Nullable(Of Date), ByVal kassenbonnummer As String, ByVal bondrucker As String, ByVal Original_id As Long) As Integer
            ' Mirrors Insert for parameters 0 to 6, then adds the key at index 7; unlike the
            ' row-based Update, it writes the given values whatever a DataTable holds.
            If (kassierer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(kassierer,String)
            End If
            If (kasseauf Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(kasseauf,String)
            End If
            If (kasseaufdate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(kasseaufdate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (kassezu Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(kassezu,String)
            End If
            If (kassezudate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(kassezudate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (kassenbonnummer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(kassenbonnummer,String)
            End If
            If (bondrucker Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(bondrucker,String)
            End If
            ' The key picks the row; if no row has this id, nothing changes and the method returns
            ' 0.
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_id,Long)
            ' The connection is opened only if needed and restored in Finally, exactly as in
            ' Insert and Delete.
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' Returns the rows affected: 1 when the id matched a row, 0 otherwise.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
