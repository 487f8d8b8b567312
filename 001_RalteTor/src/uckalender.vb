' Designer-side part of a user control that lays out a calendar, a month view, view-choice check
' boxes, labels, two timers, a rich text box, a button and print components, and releases designer
' components on disposal. It also holds public provider-neutral database connection, command,
' adapter and reader fields, plus public strings for an item's text, start and end. The
' constructor only builds the controls, so every field starts at its declared initializer.
Imports System.Data.OleDb    'OleDbConnection, OleDbCommand, OleDbDataReader, OleDbDataAdapter
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Data.Common

Imports System.Windows.Forms.Calendar

Imports ComponentFactory.Krypton.Toolkit

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class uckalender
    Inherits System.Windows.Forms.UserControl

    'UserControl1 überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the designer components throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed component
            ' container is left alone; it may also be Nothing when no designer components were
            ' registered.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these items' events; reassigning a field moves
    ''' those handlers to the new object.
    ''' </summary>
    Friend WithEvents StundenVorherToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StundenVorherToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StundenVorherToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TageVorherToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TageVorherToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TageVorherToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TageVorherToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TageVorherToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TageVorherToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErinnerungEntfernenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TerminLöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbfrei As System.Windows.Forms.CheckBox
    Friend WithEvents cbtag As System.Windows.Forms.CheckBox
    Friend WithEvents cbarbeitswoche As System.Windows.Forms.CheckBox
    Friend WithEvents cbwoche As System.Windows.Forms.CheckBox
    Friend WithEvents cbmonat As System.Windows.Forms.CheckBox
    Friend WithEvents lbltstart As System.Windows.Forms.Label
    Friend WithEvents lbltend As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FarbeEntfernenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MonthView1 As System.Windows.Forms.Calendar.MonthView
    Friend WithEvents Calendar1 As System.Windows.Forms.Calendar.Calendar
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog

    ''' <summary>
    ''' Starts as Nothing, so any code reading it must allow for no item.
    ''' </summary>
    Private contextItem As CalendarItem = Nothing
    Public itemtext As String = ""
    Public itemstart As String = ""
    Public itemende As String = ""
    Public threadid As Integer = 0
    Public ansichtneu As Integer = 0
    ''' <summary>
    ''' 60 * 24 gives 1440 minutes in a day.
    ''' </summary>
    Private Const MINUTES_BY_DAY As Integer = 60 * 24
    Public toffset As Integer = 0
    ''' <summary>
    ''' The System.Data.Common base types let either an OleDb or a SqlClient provider object be
    ''' assigned to these fields.
    ''' </summary>
    Public parameters As DbParameter
    Public cmd As DbCommand
    Public reader As DbDataReader
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
    Public con As DbConnection
    Public myOleDbSelectCommand2 As DbCommand
    Public myOleDbDataAdapter2 As DbDataAdapter
    Public myOleDbSelectCommand As DbCommand
    Public myOleDbDataAdapter As DbDataAdapter
    Public myOleDbSelectCommand3 As DbCommand
    Public myOleDbDataAdapter3 As DbDataAdapter
    ''' <summary>
    ''' A second connection with its own command and reader, so two result sets can be open without
    ''' sharing one connection.
    ''' </summary>
    Public con2 As DbConnection
    Public reader2 As DbDataReader
    Public cmd2 As DbCommand
    ''' <summary>
    ''' Created with the instance, so the list is empty but never Nothing when the control starts.
    ''' </summary>
    Private _items As New List(Of CalendarItem)()

    ''' <summary>
    ''' Field initializers run before this body, so InitializeComponent already sees them set.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
