' A Windows Forms user control whose fields hold its screen controls: list views, data grids, text
' boxes, an on-screen digit pad and discount combo boxes. Beside them it keeps public
' System.Data.Common connections, commands, adapters and readers, plus a few public state fields,
' so any code holding the control can share them. The constructor's only step is the designer's
' InitializeComponent call.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucPOS
    Inherits System.Windows.Forms.UserControl

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls with Handles clauses, and Friend makes each
    ''' control reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tbgeld As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbbeschreibung As System.Windows.Forms.TextBox
    Friend WithEvents tbartikel As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbanzahl As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblartikelnummer As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblmwst As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite the lbl prefix, these five fields are TextBox controls, so their values are read and
    ''' written through TextBox.Text.
    ''' </summary>
    Friend WithEvents lblbrutto As System.Windows.Forms.TextBox
    Friend WithEvents lblsteuer1 As System.Windows.Forms.TextBox
    Friend WithEvents lblsteuer2 As System.Windows.Forms.TextBox
    Friend WithEvents lblsteuer3 As System.Windows.Forms.TextBox
    Friend WithEvents lblnetto As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents pntastatur As System.Windows.Forms.Panel
    ''' <summary>
    ''' The digit buttons, btnkomma and btnpm each raise their own Click event, so every key needs
    ''' its own handler or a shared Handles list.
    ''' </summary>
    Friend WithEvents btnkomma As System.Windows.Forms.Button
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents btnpm As System.Windows.Forms.Button
    Friend WithEvents dgv2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents cbrabatt As System.Windows.Forms.ComboBox
    Friend WithEvents cbrabattmanuell As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' The same ten column names appear twice, once with a 1 suffix, because one DataGridViewColumn
    ''' instance can belong to only one grid at a time, and each grid needs its own copy.
    ''' </summary>
    Friend WithEvents IDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArtikelDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArtikelnummerDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BeschreibungDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SteuergruppeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreisgruppeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LieferantennummerDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BildDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EKPreisDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WarenbestandDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArtikelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArtikelnummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BeschreibungDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SteuergruppeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreisgruppeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LieferantennummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BildDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EKPreisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WarenbestandDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These columns are kept as separate fields so code can reach a cell by its column object, for
    ''' example row.Cells(steuer.Index), and keep working if the columns are reordered.
    ''' </summary>
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This is a button column, so a click in one of its cells raises the grid's CellClick and
    ''' CellContentClick events, not a Button Click, and the handler must check e.ColumnIndex
    ''' against btn.Index.
    ''' </summary>
    Friend WithEvents btn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents steuer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents artikelid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents steuergesamt1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents steuergesamt2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents steuergesamt3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents beschreibung As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rabatt As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' These are the provider-neutral base types from System.Data.Common, so any ADO.NET provider's
    ''' objects can be assigned to them whatever their names say. None is created here, so each
    ''' stays Nothing until some code assigns it.
    ''' </summary>
    Public parameters As Common.DbParameter
    Public para2 As Common.DbParameter
    Public cmd As Common.DbCommand
    Public cmd3 As Common.DbCommand
    Public reader As Common.DbDataReader
    ''' <summary>
    ''' Both strings start as "x", not Nothing, so a read before assignment yields "x" and no
    ''' NullReferenceException.
    ''' </summary>
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
    Public con As Common.DbConnection
    Public myOleDbSelectCommand2 As Common.DbCommand
    Public myOleDbDataAdapter2 As Common.DbDataAdapter
    Public myOleDbSelectCommand As Common.DbCommand
    Public myOleDbDataAdapter As Common.DbDataAdapter
    Public myOleDbSelectCommand3 As Common.DbCommand
    Public myOleDbDataAdapter3 As Common.DbDataAdapter
    ''' <summary>
    ''' A second connection, con2, and a second reader, reader2, allow a second query to run while
    ''' the first reader is still open on con.
    ''' </summary>
    Public con2 As Common.DbConnection
    Public reader2 As Common.DbDataReader


    Public cmd2 As Common.DbCommand
    ''' <summary>
    ''' Declared with Dim at class level, tastatur is Private, unlike the public fields around it.
    ''' It starts as an empty string, so appending to it never meets Nothing.
    ''' </summary>
    Dim tastatur As String = ""
    ''' <summary>
    ''' Starts as False, so it stays False unless some code sets it.
    ''' </summary>
    Public touch As Boolean = False
    ''' <summary>
    ''' Starts as an empty string, not Nothing, so string comparisons on it never fail on null.
    ''' </summary>
    Public lokaleid As String = ""

    ''' <summary>
    ''' Public and parameterless, so the Windows Forms designer and any form can create the control
    ''' directly.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
