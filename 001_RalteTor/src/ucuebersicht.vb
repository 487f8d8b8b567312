' Holds the designer-managed declarations of a Windows Forms user control: the grid columns,
' buttons, checkboxes, combo boxes, text boxes, labels, menu items, a VPE document control and a
' table adapter it hosts, plus public ADO.NET objects that the rest of the control's code shares
' for database work. The constructor runs InitializeComponent, and Dispose releases the component
' container before letting the base class clean up. Because the data-access fields use the
' provider-neutral base types, the same fields can hold either MySQL or OLE DB connections,
' commands and readers.
Imports IDEALSoftware.VpeStandard

Imports System.Data.Common

Imports MySql.Data.MySqlClient
Imports Zen.Barcode
Imports SpreadsheetLight
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucuebersicht
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base UserControl is disposed even if disposing the
        ' component container throws.
        Try
            ' Components are released only on an explicit Dispose call and only when a container
            ' was created; during finalization (disposing False) managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the class attach event handlers to each of
    ''' these controls.
    ''' </summary>
    Friend WithEvents cbezahltper As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cbrgbezahlt As System.Windows.Forms.CheckBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    ''' <summary>
    ''' This typed table adapter belongs to the project's generated dataset and fills or updates its
    ''' auftragzwei1 table.
    ''' </summary>
    Friend WithEvents Auftragzwei1TableAdapter As RalteTor.dbDataSetTableAdapters.auftragzwei1TableAdapter
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents InEinenNeuenAuftragKopierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbsammel As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This VPE control is the document object that the imported VpeStandard library works through.
    ''' </summary>
    Friend WithEvents Doc1 As IDEALSoftware.VpeStandard.VpeControl
    ''' <summary>
    ''' These column fields define the layout of the control's data grid, one field per visible
    ''' column.
    ''' </summary>
    Friend WithEvents bezahlt As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gesamtnetto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gesamtsteuer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents projektnummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cbinfo As System.Windows.Forms.CheckBox
    Friend WithEvents tbrgbetragnetto As System.Windows.Forms.TextBox
    Friend WithEvents tbrgbetragmwst As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents tbrgbetrag As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents XRechnungErzeugenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' These parameter, command and reader fields are public and shared, so any method that reuses
    ''' one replaces what another method left there; readers should be closed before their command
    ''' or connection is reused.
    ''' </summary>
    Public parameters, para2, para33, para3 As DbParameter
    Public cmd As DbCommand
    Public reader As DbDataReader
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
    ''' <summary>
    ''' Declaring the connections as DbConnection lets a MySqlConnection or an OleDbConnection be
    ''' assigned to them interchangeably.
    ''' </summary>
    Public con, con3 As DbConnection
    Public myOleDbSelectCommand2 As DbCommand
    ''' <summary>
    ''' Each adapter is paired with the select command of the same suffix, and the two are used
    ''' together to fill tables.
    ''' </summary>
    Public myOleDbDataAdapter2 As DbDataAdapter
    Public myOleDbSelectCommand As DbCommand
    Public myOleDbDataAdapter As DbDataAdapter
    Public myOleDbSelectCommand3 As DbCommand
    Public myOleDbDataAdapter3 As DbDataAdapter
    Public con2 As DbConnection
    Public reader2 As DbDataReader
    Public cmd2 As DbCommand
    Public lokaleid As String = ""
    Public cmdl As DbCommand
    Public readerl As DbDataReader
    Public conl As DbConnection
    Public cellid As Integer = 0
    Public con7 As DbConnection
    Public reader7 As DbDataReader
    Public cmd7 As DbCommand
    Public con8 As DbConnection
    Public reader8 As DbDataReader
    Public cmd8 As DbCommand

    ''' <summary>
    ''' InitializeComponent must run first so every control above exists before any event or other
    ''' code touches it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
