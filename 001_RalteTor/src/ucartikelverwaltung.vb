' Declares the controls and data components of a Windows Forms user control: text boxes, combo
' boxes, check boxes, buttons, labels, panels, a picture box, a file dialog and a grid, plus typed
' dataset, binding source and table adapter components. Alongside these, it keeps public
' provider-neutral database objects (connections, commands, readers and data adapters) and a few
' string and integer fields that any code of the class can share. The constructor runs
' InitializeComponent. Dispose releases the components container and then hands off to the
' UserControl base.
Imports System.ComponentModel
Imports System.Data.Common

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucartikelverwaltung
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class subscribe to these controls' events with Handles
    ''' clauses, and assigning a new object to such a field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ArtikelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ArtikelnummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BeschreibungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SteuergruppeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BildLabel1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite its name, this field is a TextBox, so code using it works with Text and has no Items
    ''' or SelectedValue.
    ''' </summary>
    Friend WithEvents PreisgruppeComboBox As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents EinkaufspreisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WarenbestandTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' DbDataSet and ArtikelTableAdapter come from the dbDataSet types, while DbDataSet4 and
    ''' ArtikelTableAdapter1 below are separate generated types, so a row or adapter of one cannot
    ''' be passed where the other's type is expected.
    ''' </summary>
    Friend WithEvents DbDataSet As RalteTor.dbDataSet
    Friend WithEvents ArtikelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ArtikelTableAdapter As RalteTor.dbDataSetTableAdapters.artikelTableAdapter
    Friend WithEvents TableAdapterManager As RalteTor.dbDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents cbeinheit As System.Windows.Forms.ComboBox
    Friend WithEvents tbean As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Three binding sources are declared, and each tracks its own current position, so moving one
    ''' does not move the others.
    ''' </summary>
    Friend WithEvents ArtikelBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ArtikelBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DbDataSet4 As RalteTor.dbDataSet4
    Friend WithEvents ArtikelTableAdapter1 As RalteTor.dbDataSet4TableAdapters.artikelTableAdapter
    Friend WithEvents cbkat As System.Windows.Forms.ComboBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kategorie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ean As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblean As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents tbmeldebestand As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents cbkeinwarenbestandabziehen As System.Windows.Forms.CheckBox
    Friend WithEvents lblbruttowert As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite its name, this field is a ComboBox, so besides Text it offers Items and
    ''' SelectedIndex.
    ''' </summary>
    Friend WithEvents LieferantennummerTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents lblokakt As System.Windows.Forms.Label
    Friend WithEvents lblok As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents platzhalter1 As System.Windows.Forms.Label
    Friend WithEvents lblartikelanzahl As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents cbrunden As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' These public fields are shared by every method of the control and reachable from outside it,
    ''' so a command or reader assigned in one place stays live until it is replaced or closed.
    ''' </summary>
    Public parameters As DbParameter
    Public cmd As DbCommand
    ''' <summary>
    ''' In ADO.NET an open DbDataReader keeps its connection busy until it is closed. The separate
    ''' con2/cmd2/reader2 and con3/cmd3/reader3 sets below allow several readers to be open at once,
    ''' one per connection.
    ''' </summary>
    Public reader As DbDataReader
    ''' <summary>
    ''' Both strings start as "x" rather than empty, so a check for an empty or Nothing value will
    ''' not show that they are still unassigned.
    ''' </summary>
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
    Public con As DbConnection
    Public myOleDbSelectCommand2 As DbCommand
    Public myOleDbDataAdapter2 As DbDataAdapter
    Public myOleDbSelectCommand As DbCommand
    Public myOleDbDataAdapter As DbDataAdapter
    Public myOleDbSelectCommand3 As DbCommand
    Public myOleDbDataAdapter3 As DbDataAdapter
    Public con2 As DbConnection
    Public reader2 As DbDataReader
    Public cmd2 As DbCommand
    Public con3 As DbConnection
    Public reader3 As DbDataReader
    Public cmd3 As DbCommand
    Public search As Integer = 0

    ''' <summary>
    ''' Controls declared above stay Nothing until something assigns them, so any setup added here
    ''' belongs after the InitializeComponent call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base UserControl cleanup runs even if disposing the
        ' container throws.
        Try
            ' disposing is False when called from the finalizer, where other managed objects must
            ' not be touched, and components may be Nothing, so both are checked first.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Only the components container is released by this method, and the public connection,
            ' command and reader fields are not closed here.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
