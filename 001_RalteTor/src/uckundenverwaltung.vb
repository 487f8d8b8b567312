' Declares a Windows Forms user control for customer management as a partial class. It holds the
' child controls, the typed data components and a set of public ADO.NET objects. The constructor
' calls InitializeComponent. The Dispose override releases the components container and then hands
' off to the base class. The text boxes, combo boxes, date pickers, buttons and grid columns are
' Friend WithEvents fields, so code in the same assembly can reach them and handler methods can
' attach with Handles clauses. The connection, command, reader and adapter fields at the end use
' the provider-neutral types from System.Data.Common and start as Nothing.
Imports System.Data.SqlClient
Imports System.Data.Common
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class uckundenverwaltung
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' InitializeComponent runs first, so any WithEvents field read before this call is still
    ''' Nothing and raises a null reference if used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base UserControl cleanup run even if disposing the container
        ' throws.
        Try
            ' The container is disposed only on an explicit Dispose call (disposing True), not
            ' during finalization, when the objects it holds may already be gone. The Nothing
            ' check covers a control whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing the same disposing flag keeps the base class cleanup in step with this
            ' override.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the field is declared WithEvents, methods with a Handles clause on it receive its
    ''' events. Assigning a different object to the field moves those handlers to the new object and
    ''' detaches them from the old one.
    ''' </summary>
    Friend WithEvents LAStrasseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LAStrasseTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A BindingSource tracks a current position in its list and raises change notifications.
    ''' Controls bound to the same BindingSource therefore show the same record and see each other's
    ''' edits.
    ''' </summary>
    Friend WithEvents KundenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DbDataSet As RalteTor.dbDataSet
    Friend WithEvents LAHausnummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LAPLZTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InternetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LAStadtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LALandTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EMailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NachnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LAZusatzTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VornameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RabattTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StrasseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SonstigesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LetzterAuftragDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ZusatzTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HausnummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AngelegtDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents LandTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PLZTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Typed table adapters move rows between the database and the typed dataset. A
    ''' TableAdapterManager coordinates saving across several adapters so that related tables are
    ''' updated in a workable order.
    ''' </summary>
    Friend WithEvents KundenTableAdapter As RalteTor.dbDataSetTableAdapters.kundenTableAdapter
    Friend WithEvents TableAdapterManager As RalteTor.dbDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PreisgruppeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ZahlungsbedingungenComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents btnkundenspeichern As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents KontonummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BLZTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BankTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents KundennummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbskonto As System.Windows.Forms.TextBox
    Friend WithEvents tbvat As System.Windows.Forms.TextBox
    Friend WithEvents AuftragTableAdapter As RalteTor.dbDataSetTableAdapters.auftragTableAdapter
    ''' <summary>
    ''' Each DataGridViewTextBoxColumn shows its cell value as text and edits it through a text box.
    ''' Changing a column's DataPropertyName changes which data field fills it.
    ''' </summary>
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KundennummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirmaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NachnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VornameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StrasseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HausnummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PLZDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StadtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LandDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZusatzDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelefonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InternetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LAHausnummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LAPLZDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LAStadtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LALandDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LAZusatzDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreisgruppeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RabattDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZahlungsbedingungenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SonstigesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LetzterAuftragDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AngelegtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BankDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BLZDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KontonummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SkontoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AngelegtDateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents tbnation As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tbgeburtstag As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents tbbaustelle As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tbansprechpartner As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tbbemerkung As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tbfax2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tbkreditrahmen As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tbemail2 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tbhandy2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tbhandy As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tbtelefon2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tbname3 As System.Windows.Forms.TextBox
    Friend WithEvents tbname2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' tbanrede is a ComboBox despite its tb prefix. Code that treats it as a TextBox will not
    ''' compile, and its value may come from the selected item as well as the typed text.
    ''' </summary>
    Friend WithEvents tbanrede As System.Windows.Forms.ComboBox
    Friend WithEvents tbanredewq As System.Windows.Forms.TextBox
    Friend WithEvents btnkdnrneu As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents globalekundensuche As System.Windows.Forms.TextBox
    ''' <summary>
    ''' StadtTextBox is a ComboBox despite its name, so the same care applies as with tbanrede.
    ''' </summary>
    Friend WithEvents StadtTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents lblanzahlkunden As System.Windows.Forms.Label

    ''' <summary>
    ''' These ADO.NET fields are Public, so any code holding a reference to the control can read or
    ''' replace them. They are typed as the abstract Db* bases, so objects from SqlClient, OleDb or
    ''' another provider all fit. Each stays Nothing until assigned.
    ''' </summary>
    Public parameters As DbParameter
    Public cmd As DbCommand
    Public reader As DbDataReader

    ''' <summary>
    ''' The numbered sets (cmd5/reader5/con5 and con2/reader2/cmd2) are separate objects. A reader
    ''' left open on one connection keeps that connection busy, and a provider without multiple
    ''' active result sets refuses a second reader on it, but a command on another connection can
    ''' still run.
    ''' </summary>
    Public cmd5 As DbCommand
    Public reader5 As DbDataReader

    Public con5 As DbConnection

    ''' <summary>
    ''' Both strings start as "x" rather than Nothing or empty. Code that reads them before they are
    ''' assigned gets a one-character string instead of a null reference, so a missing assignment
    ''' surfaces later, for example as a wrong path.
    ''' </summary>
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
    Public con As DbConnection

    ''' <summary>
    ''' A DbDataAdapter fills a DataTable through its SelectCommand and can write changes back with
    ''' its update commands. Keeping a separate command and adapter per numbered pair lets each
    ''' query keep its own command text and parameters without one overwriting another.
    ''' </summary>
    Public myOleDbSelectCommand2 As DbCommand
    Public myOleDbDataAdapter2 As DbDataAdapter
    Public myOleDbSelectCommand As DbCommand
    Public myOleDbDataAdapter As DbDataAdapter

    ''' <summary>
    ''' The third adapter pair follows the same pattern. Reusing one pair for a different query
    ''' replaces its SelectCommand for every later Fill on that adapter.
    ''' </summary>
    Public myOleDbSelectCommand3 As DbCommand
    Public myOleDbDataAdapter3 As DbDataAdapter

    ''' <summary>
    ''' con2 is independent of con and con5. Opening or closing one connection has no effect on
    ''' readers or commands that belong to the others, so each connection must be closed on its own.
    ''' </summary>
    Public con2 As DbConnection
    Public reader2 As DbDataReader
    Public cmd2 As DbCommand
End Class
