' Declares part of a designer-generated user control: grid columns, labels, buttons, input boxes
' and a VPE document control, plus public database-access fields. The fields use the
' provider-neutral System.Data.Common base types, so each can hold objects from either imported
' provider, MySQL or SQL Server. None are initialised here, so each stays Nothing until other code
' assigns it.
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient
Imports System.Data.Common
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucreparatur
    Inherits System.Windows.Forms.UserControl

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in this partial class bind to events of these
    ''' columns and controls; renaming one breaks those bindings.
    ''' </summary>
    Friend WithEvents Nettogesamt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Brutto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prorabatt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rabatt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bild As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Einheit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    ''' <summary>
    ''' Typed from the IDEALSoftware.VpeStandard library rather than System.Windows.Forms.
    ''' </summary>
    Friend WithEvents Doc As IDEALSoftware.VpeStandard.VpeControl
    Friend WithEvents lblrepauftragsnummer As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents globalerartikelfilter As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents globalekundensuche As System.Windows.Forms.TextBox
    Friend WithEvents tbmobil As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents tbangenommen As System.Windows.Forms.ComboBox
    Friend WithEvents cbrepbon As System.Windows.Forms.CheckBox
    Friend WithEvents cbzubehoerliste As System.Windows.Forms.CheckBox
    Friend WithEvents tbort As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' In VB.NET a comma list before one As clause gives every name that type, so all six are
    ''' DbParameter.
    ''' </summary>
    Public parameters, reppara, reppara2, reppara3, reppara4, reppara5 As DbParameter
    Public cmd As DbCommand
    Public reader As DbDataReader
    Public sAppPath As String
    Public dbfile As String
    ''' <summary>
    ''' Public, so any code holding the control can read or replace these shared connections.
    ''' </summary>
    Public con, con2, con5 As DbConnection
    Public myOleDbSelectCommand2 As DbCommand
    Public myOleDbDataAdapter2 As DbDataAdapter
    Public myOleDbSelectCommand, myOleDbSelectCommand3 As DbCommand
    Public myOleDbDataAdapter, myOleDbDataAdapter3 As DbDataAdapter
    Public reader2, reader5 As DbDataReader
    Public cmd2, cmd5 As DbCommand
    ''' <summary>
    ''' A String field, Nothing until assigned.
    ''' </summary>
    Public lokaleid As String

End Class
